Imports SolnoBex.Data

Partial Public Class uiSoftwareLayout
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private SoftwareLayout As LayoutBuilder
    Private Fields As New Data.HelperClasses.EntityCollection(Of EntityClasses.SoftwarefieldEntity)
    Private FieldsTracker As New Data.HelperClasses.EntityCollection(Of EntityClasses.SoftwarefieldEntity)
    Dim uow As New SD.LLBLGen.Pro.ORMSupportClasses.UnitOfWork2

    ''' <summary>
    ''' Creates the control and sets up the layout fields
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SoftwareLayout = New LayoutBuilder(LayoutControl1)
        ' SetFields must run before BindData, which binds only the editors that SetFields put in
        ' Controls.
        SoftwareLayout.SetFields()
    End Sub

    ''' <summary>
    ''' Gets or set whether or not the dev user can customize
    ''' </summary>
    Public Property Customization() As Boolean
        Get
            Return LayoutControl1.AllowCustomizationMenu
        End Get
        Set(ByVal value As Boolean)
            LayoutControl1.AllowCustomizationMenu = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the entire Field collection
    ''' </summary>
    Public Property FieldCollection() As Data.HelperClasses.EntityCollection(Of EntityClasses.SoftwarefieldEntity)
        Get
            Return Fields
        End Get
        Set(ByVal value As Data.HelperClasses.EntityCollection(Of EntityClasses.SoftwarefieldEntity))
            Fields = value
            ' Entities removed from Fields are collected here, so Save can delete them. The
            ' tracker object is kept when a new collection is assigned.
            Fields.RemovedEntitiesTracker = FieldsTracker
            BindingSource1.DataSource = Fields
            BindData()
        End Set
    End Property

    ''' <summary>
    ''' Returns the design layout
    ''' </summary>
    Public Function GetLayout() As Byte()
        Dim MS As New IO.MemoryStream
        LayoutControl1.SaveLayoutToStream(MS)
        Return MS.ToArray
    End Function

    ''' <summary>
    ''' Loads a design layout
    ''' </summary>
    ''' <param name="layout"></param>
    Public Sub LoadLayout(ByVal layout As Byte())
        ' An empty array means no layout was stored, so the designer layout stays in place.
        If layout.Length = 0 Then Exit Sub
        Dim MS As New IO.MemoryStream(layout)
        LayoutControl1.RestoreLayoutFromStream(MS)
    End Sub

    ''' <summary>
    ''' Get the layout Control
    ''' </summary>
    Public Function GetLayoutCntrl() As DevExpress.XtraLayout.LayoutControl
        Return LayoutControl1
    End Function

    ''' <summary>
    ''' Opens the layout customization form
    ''' </summary>
    Public Sub OpenCustomization()
        LayoutControl1.ShowCustomizationForm()
    End Sub

    ''' <summary>
    ''' Closes the layout customization form
    ''' </summary>
    Public Sub CloseCustomization()
        LayoutControl1.HideCustomizationForm()
    End Sub

    ''' <summary>
    ''' Bind data
    ''' </summary>
    Public Sub BindData()
        With SoftwareLayout
            Dim Cntrl As Control
            Dim Dic As DictionaryEntry
            For Each Dic In .Controls
                Cntrl = Dic.Value
                ' Each dictionary key must name a property of SoftwarefieldEntity, because the
                ' editor's EditValue is bound to that property.
                Cntrl.DataBindings.Clear()
                Cntrl.DataBindings.Add("EditValue", BindingSource1, Dic.Key.ToString, True)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Adds new record
    ''' </summary>
    Public Sub AddNew()
        Dim Item As New EntityClasses.SoftwarefieldEntity
        ' The new entity is added at the end of Fields, so the navigator is moved to the end.
        Fields.Add(Item)
        Item = Nothing
        BindingSource1.DataSource = Fields
        DataNavigator1.Position = Fields.Count()
    End Sub

    ''' <summary>
    ''' Removes a record
    ''' </summary>
    Public Sub Remove()
        If DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure you want to delete the current item?", "Delete Confirmation", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            ' The record leaves Fields and goes to the tracker. The database row is deleted only
            ' on the next Save.
            BindingSource1.RemoveCurrent()
        End If
    End Sub

    ''' <summary>
    ''' Shows a print preview of the layout
    ''' </summary>
    Public Sub Print()
        LayoutControl1.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' Clears the tracker
    ''' </summary>
    Public Sub ClearTracker()
        FieldsTracker.Clear()
    End Sub
    ''' <summary>
    ''' Saves any changes
    ''' </summary>
    Public Sub Save()
        If Fields.DirtyEntities.Count > 0 Then
            For Each item As EntityClasses.SoftwarefieldEntity In Fields
                If item.IsDirty Then
                    ' True asks for the entity to be refetched after it is saved.
                    uow.AddForSave(item, Nothing, True)
                End If
            Next
        End If
        If FieldsTracker.Count > 0 Then
            uow.AddCollectionForDelete(FieldsTracker)
        End If
        Try
            If Not Database.CommitUnitOfWork(uow) Then Throw New ApplicationException("The commit failed")
            ' The tracker is emptied only after the commit succeeds, so a failed save keeps the
            ' pending deletes.
            ClearTracker()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("A Error Occurred When Saving Your Changes", "Save Error")
        End Try
    End Sub

End Class
