Imports System.Drawing.Imaging
Imports System.IO
Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses

''' <summary>
''' Makes a sample database in the folder named on the command line: one software with its drawn
''' logo and splash image and an icon file written beside the database, one banner, and two field
''' records.
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: MakeSampleDatabase <folder>")
            Return 2
        End If
        Dim folder As String = args(0)
        Directory.CreateDirectory(folder)
        If Not Database.CreateDatabase(folder) Then Return 1

        Dim software As New SoftwareEntity()
        software.Softwarename = "SolnoBex Sample"
        software.Softwareskin = "Office 2007 Blue"
        software.Mainwebsite = "http://localhost/"
        software.Logoimage = Picture(32, 32, Color.SteelBlue, "S")
        software.Splashimage = Picture(400, 240, Color.MidnightBlue, "SolnoBex Sample")
        software.Iconname = "SolnoBex.ico"
        Using bitmap As New Bitmap(New MemoryStream(software.Logoimage)), icon As Icon = Icon.FromHandle(bitmap.GetHicon()), file As New FileStream(Path.Combine(folder, software.Iconname), FileMode.Create)
            icon.Save(file)
        End Using

        Dim banner As New BannerEntity()
        banner.Bannerimage = Picture(200, 60, Color.DarkOrange, "Click me")
        banner.Bannerurl = "http://localhost/"
        software.Banner.Add(banner)

        For i As Integer = 1 To 2
            Dim record As New SoftwarefieldEntity()
            record.Softwareid = software.Softwareid
            record.Text1 = "Record " & i
            record.Number1 = i
            record.Currency1 = 9.99 * i
            record.Date1 = New DateTime(2026, 1, i)
            record.Memo1 = "Notes for record " & i
            software.Softwarefield.Add(record)
        Next

        If Not Database.SaveEntity(software, folder) Then Return 1
        Console.WriteLine("Sample database written in " & folder)
        Return 0
    End Function

    ''' <summary>A PNG of the given size and colour with the text drawn on it.</summary>
    Private Function Picture(ByVal width As Integer, ByVal height As Integer, ByVal back As Color, ByVal text As String) As Byte()
        Using bitmap As New Bitmap(width, height), canvas As Graphics = Graphics.FromImage(bitmap), stream As New MemoryStream()
            canvas.Clear(back)
            canvas.DrawString(text, SystemFonts.DefaultFont, Brushes.White, 2, 2)
            bitmap.Save(stream, ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

End Module
