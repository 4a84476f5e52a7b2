Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports SolnoBex.Brander
Imports SolnoBex.Client
Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.HelperClasses

Public Class FieldDisplayComparerTests

    ''' <summary>
    ''' Descriptors of FieldDisplay's properties, looked up by name to build the comparers and sort
    ''' descriptions below.
    ''' </summary>
    Private Shared ReadOnly Properties As PropertyDescriptorCollection = TypeDescriptor.GetProperties(GetType(FieldDisplay))

    Private Shared Function Display(ByVal name As String, ByVal columnName As String) As FieldDisplay
        Dim field As New FieldDisplay()
        field.Name = name
        field.ColumnName = columnName
        Return field
    End Function

    ''' <summary>
    ''' The array is sorted in place, then each field becomes its Name followed by its ColumnName,
    ''' such as "b1", so an order can be checked as plain strings.
    ''' </summary>
    Private Shared Function Sorted(ByVal comparer As IComparer, ByVal ParamArray fields As FieldDisplay()) As String()
        Array.Sort(fields, comparer)
        Return fields.Select(Function(f) f.Name & f.ColumnName).ToArray()
    End Function

    <Fact>
    Public Sub SortsByOnePropertyAscendingOrDescending()
        Dim ascending As New FieldDisplayComparer(Properties("Name"), ListSortDirection.Ascending)
        Dim descending As New FieldDisplayComparer(Properties("Name"), ListSortDirection.Descending)
        Assert.Equal(New String() {"a1", "b1", "c1"}, Sorted(ascending, Display("b", "1"), Display("c", "1"), Display("a", "1")))
        Assert.Equal(New String() {"c1", "b1", "a1"}, Sorted(descending, Display("b", "1"), Display("c", "1"), Display("a", "1")))
    End Sub

    <Fact>
    Public Sub ALaterPropertyOfTheListDecidesATie()
        Dim sortList As New ListSortDescriptionCollection(New ListSortDescription() {
            New ListSortDescription(Properties("Name"), ListSortDirection.Ascending),
            New ListSortDescription(Properties("ColumnName"), ListSortDirection.Descending)})
        ' By Name ascending, "a1" and "a2" tie ahead of "b3". ColumnName descending then puts "2"
        ' before "1", giving a2, a1, b3.
        Assert.Equal(New String() {"a2", "a1", "b3"}, Sorted(New FieldDisplayComparer(sortList), Display("a", "1"), Display("b", "3"), Display("a", "2")))
    End Sub

    <Fact>
    Public Sub AnArgumentThatIsNoFieldDisplayThrows()
        Dim comparer As IComparer = New FieldDisplayComparer(Properties("Name"), ListSortDirection.Ascending)
        ' ParamName is "x" when the first argument is not a FieldDisplay and "y" for the second;
        ' Nothing counts as not a FieldDisplay.
        Assert.Equal("x", Assert.Throws(Of ArgumentException)(Sub() comparer.Compare("text", Display("a", "1"))).ParamName)
        Assert.Equal("y", Assert.Throws(Of ArgumentException)(Sub() comparer.Compare(Display("a", "1"), Nothing)).ParamName)
    End Sub

End Class

''' <summary>frmSoftwareMain as the program starts it, over the branding database and two field records.</summary>
Public Class SoftwareMainTests
    Implements IClassFixture(Of BrandingDatabase), IDisposable

    Private ReadOnly Branding As BrandingDatabase
    Private ReadOnly Main As frmSoftwareMain

    Public Sub New(ByVal branding As BrandingDatabase)
        Me.Branding = branding
        XtraMessageBox.TestAnswer = DialogResult.OK
        XtraMessageBox.Shown.Clear()
        ' Each test gets a new database holding two field records, which replaces DataPath after
        ' the fixture has already read Brand.
        TestDatabase.Create()
        For Each text As String In {"First", "Second"}
            Dim record As New SoftwarefieldEntity()
            record.Text1 = text
            Assert.True(Database.SaveEntity(record))
        Next
        Main = New frmSoftwareMain()
        Main.Show()
        ' Letting pending messages run allows the work started when the form is shown, such as the
        ' splash, to happen before any assertion.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed after every test, because the constructor builds a new one each
        ' time.
        Main.Dispose()
    End Sub

    Private ReadOnly Property Layout As LayoutControl
        Get
            Return Main.UiLayout1.GetLayoutCntrl()
        End Get
    End Property

    Private Function Text1() As BaseEdit
        ' The field is found by its layout item caption, and its editor is returned so tests can
        ' read or type the bound value.
        Return CType(Layout.Items.First(Function(i) i.Text = "Text1 Field").Control, BaseEdit)
    End Function

    Private Shared Function StoredTexts() As String()
        Dim stored As New EntityCollection(Of SoftwarefieldEntity)
        Database.GetCollection(stored)
        ' Sorted texts make the comparison independent of the order in which the database returns
        ' rows.
        Return stored.Select(Function(f) f.Text1).OrderBy(Function(t) t).ToArray()
    End Function

    Private Function InFront(ByVal panelChild As Control) As Boolean
        ' In a WinForms control collection, child index 0 is the front of the z-order.
        Return Main.ClientPanel.Controls.GetChildIndex(panelChild) = 0
    End Function

    <Fact>
    Public Sub Start_ShowsTheBrandingTheNewsPageTheBannerTheLockedLayoutAndTheRecords()
        Dim current As Brand = Brand.GetCurrentBranding()
        Assert.Equal("Tiger Contacts", Main.Text)
        Assert.Same(current.SoftwareIcon, Main.Icon)
        Assert.Same(current.SoftwareLogo, Main.RibbonControl.ApplicationIcon)
        Assert.Equal("Blue", Main.DefaultLookAndFeel1.LookAndFeel.SkinName)
        ' The splash is found among all open forms by a PictureBox whose image is the very
        ' Splashlogo object.
        Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.Controls.OfType(Of PictureBox)().Any(Function(p) p.Image Is current.Splashlogo))
        Assert.Same(Main.rbpNews, Main.RibbonControl.SelectedPage)
        Assert.True(InFront(Main.UiWebsite1))
        Assert.Equal(Branding.BannerImage, CType(Main.itmBanner.EditValue, Byte()))
        ' Only the field placed in the fixture's design is visible, and the missing context menu
        ' shows that customization is not offered.
        Assert.Equal({"Text1 Field"}, Layout.VisibleItems.Select(Function(i) i.Text).ToArray())
        Assert.Null(Layout.ContextMenuStrip)
        Assert.Equal(2, Main.UiLayout1.FieldCollection.Count)
    End Sub

    <Fact>
    Public Sub SelectingARibbonPage_BringsTheLayoutOrTheWebsiteToTheFront()
        Main.RibbonControl.SelectedPage = Main.rbpHome
        Assert.True(InFront(Main.UiLayout1))
        Main.RibbonControl.SelectedPage = Main.rbpNews
        Assert.True(InFront(Main.UiWebsite1))
    End Sub

    <Fact>
    Public Sub TheNavigatorMovesBetweenRecordsAndThePlacedFieldShowsTheCurrentOne()
        Dim navigator As DataNavigator = Main.UiLayout1.Controls.OfType(Of DataNavigator)().Single()
        Dim fields = Main.UiLayout1.FieldCollection
        ' Moving the navigator must move the bound editor to the record at that position, checked
        ' in both directions.
        navigator.Position = 1
        Assert.Equal(fields(1).Text1, Text1().EditValue)
        navigator.Position = 0
        Assert.Equal(fields(0).Text1, Text1().EditValue)
    End Sub

    <Fact>
    Public Sub TheRibbonCommandsAddSaveRefreshDeletePrintAndClose()
        ' A new record is typed and saved, giving three stored texts.
        Main.itmNew.PerformClick()
        Text1().EditValue = "Third"
        Main.itmSave.PerformClick()
        Assert.Equal({"First", "Second", "Third"}, StoredTexts())

        ' With the answer No, delete keeps all three records; with Yes, one is removed and saving
        ' leaves two stored.
        XtraMessageBox.TestAnswer = DialogResult.No
        Main.itmDelete.PerformClick()
        Assert.Equal(3, Main.UiLayout1.FieldCollection.Count)
        XtraMessageBox.TestAnswer = DialogResult.Yes
        Main.itmDelete.PerformClick()
        Assert.Equal(2, Main.UiLayout1.FieldCollection.Count)
        Main.itmSave.PerformClick()
        Assert.Equal(2, StoredTexts().Length)

        ' The change is made in memory only, and Refresh must replace it with the stored texts.
        Main.UiLayout1.FieldCollection(0).Text1 = "Not saved"
        Main.itmRefresh.PerformClick()
        Assert.Equal(StoredTexts(), Main.UiLayout1.FieldCollection.Select(Function(f) f.Text1).OrderBy(Function(t) t).ToArray())

        ' Print must open a visible preview, and Close hides the main form.
        Main.itmPrint.PerformClick()
        Assert.True(Layout.PrintPreviewForm.Visible)
        Main.itmClose.PerformClick()
        Assert.False(Main.Visible)
    End Sub

    <Fact>
    Public Sub ClickingTheBanner_OpensItsUrl()
        File.Delete(Branding.Opened)
        Main.itmBanner.PerformClick()
        Dim waited As Stopwatch = Stopwatch.StartNew()
        ' Clicking the banner opens its script in another process, so the marker is polled every
        ' 100 ms for up to 10 seconds.
        Do Until File.Exists(Branding.Opened) OrElse waited.Elapsed.TotalSeconds > 10
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(File.Exists(Branding.Opened))
    End Sub

End Class
