Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports SolnoBex.Data
Imports SolnoBex.Data.EntityClasses
Imports SolnoBex.Data.HelperClasses
Imports SolnoBex.Layout

''' <summary>uiSoftwareLayout as the client uses it: on a shown window, over a real database.</summary>
Public Class LayoutTests
    Implements IDisposable

    ''' <summary>
    ''' The window is shown in the constructor so the control gets real handles and focus, and
    ''' Dispose closes it after each test.
    ''' </summary>
    Private ReadOnly Window As New Form()
    Private ReadOnly Ui As New uiSoftwareLayout()
    ''' <summary>
    ''' This one collection is both loaded and assigned to the control, so assertions on Fields(i)
    ''' see edits made through the editors.
    ''' </summary>
    Private ReadOnly Fields As New EntityCollection(Of SoftwarefieldEntity)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with its own window, control
    ''' and empty Fields.
    ''' </summary>
    Public Sub New()
        ' Dialogs answer OK unless a test sets another answer, and the record of shown messages is
        ' cleared so counts, such as the two questions in the Remove test, include only this
        ' test's messages.
        XtraMessageBox.TestAnswer = DialogResult.OK
        XtraMessageBox.Shown.Clear()
        Ui.Dock = DockStyle.Fill
        Window.Controls.Add(Ui)
        Window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
    End Sub

    ''' <summary>A new database holding one field record per Text1 value.</summary>
    Private Shared Sub NewDatabase(ByVal ParamArray texts As String())
        ' Create also resets the message answer and list and points Database at the new file, so
        ' the records saved below land only in that database.
        TestDatabase.Create()
        For Each text As String In texts
            Dim record As New SoftwarefieldEntity()
            record.Text1 = text
            ' A failed save stops the test here rather than later in an assertion about loaded
            ' texts.
            Assert.True(Database.SaveEntity(record))
        Next
    End Sub

    ''' <summary>What the client's LoadData (and so its Refresh) does.</summary>
    Private Sub LoadData()
        ' GetCollection fills the same Fields instance and the property is assigned again on every
        ' call, which is the repeated assignment the binding test relies on.
        Database.GetCollection(Fields)
        Ui.FieldCollection = Fields
    End Sub

    Private Shared Function StoredTexts() As String()
        Dim stored As New EntityCollection(Of SoftwarefieldEntity)
        Database.GetCollection(stored)
        ' The texts are sorted so comparisons don't depend on the order the database returns rows;
        ' for example, after one change, one add and one delete the result is {"Changed", "New",
        ' "Third"}.
        Return stored.Select(Function(f) f.Text1).OrderBy(Function(t) t).ToArray()
    End Function

    Private ReadOnly Property Layout As LayoutControl
        Get
            Return Ui.GetLayoutCntrl()
        End Get
    End Property

    Private Function Editor(ByVal caption As String) As BaseEdit
        ' First throws when no item has the caption, so a misspelled caption fails the test at
        ' once.
        Return CType(Layout.Items.First(Function(i) i.Text = caption).Control, BaseEdit)
    End Function

    ''' <summary>The text the editor shows, in the box the user types in.</summary>
    Private Function Shows(ByVal caption As String) As String
        ' The inner TextBox is read instead of EditValue so the assertion sees the formatted
        ' display text, and Single requires exactly one such box.
        Return Editor(caption).Controls.OfType(Of TextBox)().Single().Text
    End Function

    Private Function Navigator() As DataNavigator
        Return Ui.Controls.OfType(Of DataNavigator)().Single()
    End Function

    Private Sub Click(ByVal parent As Control, ByVal name As String)
        ' Find searches all nested controls, and Single requires exactly one control with that
        ' name.
        CType(parent.Controls.Find(name, True).Single(), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Editors_AreThe330HiddenCaptionedAndFormattedFields()
        ' Items are counted by editor type name, and the five kinds sum to 90 + 160 + 40 + 20 + 20
        ' = 330, matching the total.
        Dim kinds = Layout.Items.GroupBy(Function(i) i.Control.GetType().Name).ToDictionary(Function(g) g.Key, Function(g) g.Count())
        Assert.Equal(330, Layout.Items.Count)
        Assert.Equal({90, 160, 40, 20, 20}, {kinds("TextEdit"), kinds("CalcEdit"), kinds("DateEdit"), kinds("MemoEdit"), kinds("PictureEdit")})
        ' No item is visible at first, so a field appears only after customization shows it.
        Assert.Empty(Layout.VisibleItems)
        Assert.Contains(Layout.Items, Function(i) i.Text = "Text7 Field" AndAlso TypeOf i.Control Is TextEdit)
        Assert.Contains(Layout.Items, Function(i) i.Text = "Picture20 Field" AndAlso TypeOf i.Control Is PictureEdit)

        Dim record As New SoftwarefieldEntity()
        record.Number1 = 1234
        record.Currency1 = 1234.5
        record.Percentage1 = 0.15
        record.Decimal1 = 2.345
        record.Date1 = New Date(2020, 3, 4)
        Fields.Add(record)
        Ui.FieldCollection = Fields
        ' Expected strings use the same format specifiers under the current culture, so the test
        ' holds in any locale; for example, 1234 with "n0" and 0.15 with "p".
        Assert.Equal(1234.0.ToString("n0"), Shows("Number1 Field"))
        Assert.Equal(1234.5.ToString("c2"), Shows("Currency1 Field"))
        Assert.Equal(0.15.ToString("p"), Shows("Percentage1 Field"))
        Assert.Equal(2.345.ToString("n2"), Shows("Decimal1 Field"))
        Assert.Equal(New Date(2020, 3, 4).ToString("d"), Shows("Date1 Field"))
    End Sub

    <Fact>
    Public Sub FieldCollection_BindsEditorsToTheCurrentRecord_AlsoWhenAssignedAgain()
        NewDatabase("First", "Second")
        LoadData()
        ' The record shown first is not assumed to be "First", so the sorted pair check accepts
        ' either load order.
        Dim first As String = Shows("Text1 Field")
        Click(Navigator(), "NextButton")
        Dim second As String = Shows("Text1 Field")
        Assert.Equal({"First", "Second"}, {first, second}.OrderBy(Function(t) t).ToArray())

        ' Typing into the inner box goes through the binding to Fields(1), the record the
        ' navigator moved to.
        Editor("Text1 Field").Controls.OfType(Of TextBox)().Single().Text = "Edited"
        Assert.Equal("Edited", Fields(1).Text1)
        Assert.True(Fields(1).IsDirty)

        ' After the second assignment, FirstButton must show the first record again and EditValue
        ' must write to Fields(0).
        LoadData()
        Click(Navigator(), "FirstButton")
        Assert.Equal(first, Shows("Text1 Field"))
        Editor("Text1 Field").EditValue = "Again"
        Assert.Equal("Again", Fields(0).Text1)
    End Sub

    <Fact>
    Public Sub AddNew_AppendsARecordAndMovesTheNavigatorOnIt()
        NewDatabase("First", "Second")
        LoadData()
        Ui.AddNew()
        Assert.Equal(3, Fields.Count)
        ' Position is zero-based, so 2 is the third record, the one just added.
        Assert.Equal(2, Navigator().Position)
        Editor("Text1 Field").EditValue = "Third"
        Assert.Equal("Third", Fields(2).Text1)
        Assert.True(Fields(2).IsNew)
    End Sub

    <Fact>
    Public Sub Remove_TakesTheCurrentRecordToTheTrackerOnlyOnYes()
        NewDatabase("First", "Second")
        LoadData()
        Dim current As SoftwarefieldEntity = Fields(0)
        ' With No, the first Remove leaves both records, and only the second call, answered Yes,
        ' takes one out.
        XtraMessageBox.TestAnswer = DialogResult.No
        Ui.Remove()
        Assert.Equal(2, Fields.Count)
        XtraMessageBox.TestAnswer = DialogResult.Yes
        Ui.Remove()
        Assert.Equal(1, Fields.Count)
        Assert.DoesNotContain(current, Fields)
        ' The removed record goes to RemovedEntitiesTracker instead of being deleted at once, and
        ' Save later carries out the delete.
        Assert.True(Fields.RemovedEntitiesTracker.Contains(current))
        Assert.Equal(2, XtraMessageBox.Shown.Count)
    End Sub

    <Fact>
    Public Sub Save_CommitsChangesNewRecordsAndDeletes()
        NewDatabase("First", "Second", "Third")
        LoadData()
        Fields.First(Function(f) f.Text1 = "First").Text1 = "Changed"
        ' The navigator is moved onto "Second" by index because Remove acts on the current record.
        Navigator().Position = Fields.IndexOf(Fields.First(Function(f) f.Text1 = "Second"))
        XtraMessageBox.TestAnswer = DialogResult.Yes
        Ui.Remove()
        Ui.AddNew()
        Editor("Text1 Field").EditValue = "New"
        Ui.Save()
        ' The change, the new record and the delete are all committed by one Save.
        Assert.Equal({"Changed", "New", "Third"}, StoredTexts())
        Assert.Empty(Fields.RemovedEntitiesTracker)
        Assert.DoesNotContain(XtraMessageBox.Shown, Function(m) m.StartsWith("Save Error"))
    End Sub

    <Fact>
    Public Sub Save_WhenTheCommitFails_ShowsSaveErrorAndKeepsThePendingDeletes()
        NewDatabase("First", "Second")
        LoadData()
        XtraMessageBox.TestAnswer = DialogResult.Yes
        Ui.Remove()
        Dim path As String = Database.DataPath
        ' A DataPath inside a folder that doesn't exist makes the commit fail.
        Database.DataPath = IO.Path.Combine(TestDatabase.NewFolder(), "missing", "none.tgr")
        Ui.Save()
        Assert.Contains(XtraMessageBox.Shown, Function(m) m.StartsWith("Save Error"))
        ' The failed save keeps the pending delete, so the retry with the real path still applies
        ' it and leaves one stored text.
        Assert.Single(Fields.RemovedEntitiesTracker)

        Database.DataPath = path
        Ui.Save()
        Assert.Single(StoredTexts())
        Assert.Empty(Fields.RemovedEntitiesTracker)
    End Sub

    <Fact>
    Public Sub EmptiedNumberAndDate_AreSavedAsNullAndTheWindowStaysUsable()
        TestDatabase.Create()
        Dim record As New SoftwarefieldEntity()
        record.Number1 = 5
        record.Date1 = New Date(2020, 3, 4)
        Assert.True(Database.SaveEntity(record))
        LoadData()
        ' Fields are shown as a user would show them: by selecting them in the hidden list and
        ' pressing the show button.
        Ui.OpenCustomization()
        For Each caption As String In {"Text1 Field", "Number1 Field", "Date1 Field"}
            Layout.CustomizationForm.HiddenItemsList.SelectedItems.Add(Layout.Items.First(Function(i) i.Text = caption))
        Next
        Layout.CustomizationForm.ShowItemButton.PerformClick()
        Ui.CloseCustomization()
        ' The window is activated so the focus calls below can succeed.
        Window.Activate()

        Dim number As TextBox = Editor("Number1 Field").Controls.OfType(Of TextBox)().Single()
        ' The number box is focused before it is emptied so clearing it acts like user input, and
        ' focusing Text1 afterwards checks that focus can still leave the emptied editor.
        Assert.True(number.Focus())
        number.Text = ""
        Click(Editor("Date1 Field"), "ClearButton")
        Ui.Save()

        Dim stored As New EntityCollection(Of SoftwarefieldEntity)
        Database.GetCollection(stored)
        ' Both emptied values are stored as null, not as zero or a default date.
        Assert.True(stored(0).TestCurrentFieldValueForNull(SoftwarefieldFieldIndex.Number1))
        Assert.True(stored(0).TestCurrentFieldValueForNull(SoftwarefieldFieldIndex.Date1))
        Assert.True(Editor("Text1 Field").Controls.OfType(Of TextBox)().Single().Focus())
        LoadData()
        ' After reload, the null number displays as "0" and the null date as empty.
        Assert.Equal({"0", ""}, {Shows("Number1 Field"), Shows("Date1 Field")})
    End Sub

    <Fact>
    Public Sub Customization_PutsHiddenFieldsOnAndOffAndTheDesignIsRestored()
        ' Turning customization off removes the layout's context menu, and turning it on sets one.
        Ui.Customization = False
        Assert.Null(Layout.ContextMenuStrip)
        Ui.Customization = True
        Assert.NotNull(Layout.ContextMenuStrip)

        Ui.OpenCustomization()
        Dim form As LayoutCustomizationForm = Layout.CustomizationForm
        Assert.True(form.Visible)
        For Each caption As String In {"Text7 Field", "Memo2 Field", "Date3 Field"}
            form.HiddenItemsList.SelectedItems.Add(Layout.Items.First(Function(i) i.Text = caption))
        Next
        form.ShowItemButton.PerformClick()
        ' Memo2 is hidden again after being shown, so only Text7 and Date3 remain, in the order
        ' they were selected.
        form.LayoutItemsList.SelectedItems.Add(Layout.Items.First(Function(i) i.Text = "Memo2 Field"))
        form.HideItemButton.PerformClick()
        Assert.Equal({"Text7 Field", "Date3 Field"}, Layout.VisibleItems.Select(Function(i) i.Text).ToArray())
        Assert.True(Editor("Text7 Field").Visible)
        Assert.False(Editor("Memo2 Field").Visible)
        Ui.CloseCustomization()
        ' Closing customization clears CustomizationForm and hides the form that was open.
        Assert.Null(Layout.CustomizationForm)
        Assert.False(form.Visible)

        ' GetLayout returns the design as bytes, and loading them into a new control restores the
        ' same visible items, while an empty array leaves nothing visible.
        Dim design As Byte() = Ui.GetLayout()
        Using restored As New uiSoftwareLayout(), designer As New uiSoftwareLayout()
            restored.LoadLayout(design)
            designer.LoadLayout(New Byte() {})
            Assert.Equal({"Text7 Field", "Date3 Field"}, restored.GetLayoutCntrl().VisibleItems.Select(Function(i) i.Text).ToArray())
            Assert.Empty(designer.GetLayoutCntrl().VisibleItems)
        End Using
    End Sub

    <Fact>
    Public Sub Print_ShowsAPreviewOfTheLayout()
        ' Print opens a preview form instead of printing directly.
        Ui.Print()
        Assert.True(Layout.PrintPreviewForm.Visible)
    End Sub
End Class
