Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Layout

''' <summary>
''' Designs the field layout that the client restores. Its one argument is the folder of a
''' database; the window shows that database's field records in a uiSoftwareLayout with the
''' first software row's stored layout, customization on and the customization form open.
''' Closing the window stores the design in that software row.
''' </summary>
Module DesignLayout

    <STAThread()>
    Sub Main(ByVal args As String())
        If args.Length <> 1 Then
            Console.Error.WriteLine("Usage: DesignLayout <folder of " & Database.DatabaseName & ">")
            Environment.Exit(1)
        End If
        Database.DataPath = args(0) & "\" & Database.DatabaseName

        Dim fields As New EntityCollection(Of SoftwarefieldEntity)
        Database.GetCollection(fields)
        Dim softwares As New EntityCollection(Of SoftwareEntity)
        Database.GetCollection(softwares)
        Dim software As SoftwareEntity = softwares(0)

        Dim window As New Form()
        window.Text = "Design Layout - " & software.Softwarename
        window.Size = New Size(800, 600)
        Dim layout As New uiSoftwareLayout()
        layout.Dock = DockStyle.Fill
        window.Controls.Add(layout)
        layout.FieldCollection = fields
        layout.LoadLayout(software.Softwarelayout)
        layout.Customization = True
        AddHandler window.Shown, Sub(sender, e) layout.OpenCustomization()
        AddHandler window.FormClosing, Sub(sender, e)
                                           layout.CloseCustomization()
                                           software.Softwarelayout = layout.GetLayout()
                                           Database.SaveEntity(software)
                                       End Sub
        Application.Run(window)
    End Sub

End Module
