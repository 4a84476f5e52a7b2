' Stand-in for DevExpress.XtraEditors.DateEdit, the DevExpress date editor: a text box for the date
' (short date format; read when the user leaves the box or presses Enter), a drop-down button that
' opens a MonthCalendar, and one button per Properties.Buttons entry (Clear sets EditValue to
' Nothing). EditValue is a Date or Nothing; Date.MinValue, the "no date" of the data layer, is
' shown empty too.
Imports System.Globalization

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' DateEdit.vb: The drop-down here is a plain WinForms MonthCalendar. It lacks the Today and
    ''' Clear buttons that DevExpress's own calendar drop-down shows by default.
    ''' </summary>
    Public Class DateEdit
        Inherits TextEdit

        Private ReadOnly _properties As New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Private ReadOnly _dropDownButton As New Button()
        Private ReadOnly _extraButtons As New List(Of Button)
        Private _popup As ToolStripDropDown
        Private _calendar As MonthCalendar

        Public Sub New()
            _dropDownButton.Name = "DropDownButton"
            _dropDownButton.Image = MakeGlyph(False)
            _dropDownButton.Width = 20
            _dropDownButton.Dock = DockStyle.Right
            _dropDownButton.TabStop = False
            AddHandler _dropDownButton.Click, AddressOf DropDownButton_Click
            Controls.Add(_dropDownButton)
            Box.BringToFront()
            AddHandler _properties.PropertiesChanged, AddressOf Properties_Changed
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
            Get
                Return _properties
            End Get
        End Property

        Friend Overrides ReadOnly Property TakesTextWhileTyping As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Any date text the current culture accepts is read only when the user leaves the box or
        ''' presses Enter. DevExpress's DateEdit instead applies a date mask while the user types.
        ''' </summary>
        Friend Overrides Function TryParseText(ByVal text As String, ByRef value As Object) As Boolean
            text = text.Trim()
            If text.Length = 0 Then
                ' An empty box keeps Date.MinValue, which is shown empty as well.
                value = If(TypeOf EditValue Is DateTime AndAlso CDate(EditValue) = DateTime.MinValue, EditValue, Nothing)
                Return True
            End If
            Dim parsed As DateTime
            If Not DateTime.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.AllowWhiteSpaces, parsed) Then Return False
            ' A date typed for the value already held keeps that value's time of day.
            If TypeOf EditValue Is DateTime AndAlso CDate(EditValue).Date = parsed.Date Then
                value = EditValue
            Else
                value = parsed
            End If
            Return True
        End Function

        Friend Overrides Function FormatValue(ByVal editing As Boolean) As String
            Return GetDisplayText()
        End Function

        Friend Overrides Function GetDisplayText() As String
            If EditValues.IsNull(EditValue) Then Return _properties.NullText
            If TypeOf EditValue Is DateTime Then
                Dim value As DateTime = CDate(EditValue)
                If value = DateTime.MinValue Then Return _properties.NullText
                Return value.ToString("d", CultureInfo.CurrentCulture)
            End If
            Return Convert.ToString(EditValue, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Rebuilds the buttons of Properties.Buttons, right of the drop-down button.</summary>
        Private Sub Properties_Changed(ByVal sender As Object, ByVal e As EventArgs)
            For Each button As Button In _extraButtons
                Controls.Remove(button)
                button.Dispose()
            Next
            _extraButtons.Clear()
            For Each definition As DevExpress.XtraEditors.Controls.EditorButton In _properties.Buttons
                Dim button As New Button()
                button.Width = 20
                button.Dock = DockStyle.Right
                button.TabStop = False
                ' Only ButtonPredefines.Clear gets a glyph and a click action here, so any other
                ' kind yields a blank button that does nothing. DevExpress draws a glyph for each
                ' predefined kind.
                Select Case definition.Kind
                    Case DevExpress.XtraEditors.Controls.ButtonPredefines.Clear
                        button.Name = "ClearButton"
                        button.Image = MakeGlyph(True)
                        AddHandler button.Click, AddressOf ClearButton_Click
                End Select
                _extraButtons.Add(button)
                Controls.Add(button)
            Next
            Box.BringToFront()
            ShowEditValue()
        End Sub

        ''' <summary>Draws a button's picture: a down arrow, or a cross for Clear.</summary>
        Private Shared Function MakeGlyph(ByVal cross As Boolean) As Bitmap
            Dim glyph As New Bitmap(9, 9)
            Using g As Graphics = Graphics.FromImage(glyph)
                If cross Then
                    Using pen As New Pen(SystemColors.ControlText, 2)
                        g.DrawLine(pen, 1, 1, 7, 7)
                        g.DrawLine(pen, 7, 1, 1, 7)
                    End Using
                Else
                    g.FillPolygon(SystemBrushes.ControlText, {New Point(0, 2), New Point(8, 2), New Point(4, 7)})
                End If
            End Using
            Return glyph
        End Function

        Private Sub ClearButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            EditValue = Nothing
        End Sub

        Private Sub DropDownButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            If _popup Is Nothing Then
                _calendar = New MonthCalendar()
                _calendar.MaxSelectionCount = 1
                AddHandler _calendar.DateSelected, AddressOf Calendar_DateSelected
                Dim host As New ToolStripControlHost(_calendar)
                host.Margin = System.Windows.Forms.Padding.Empty
                host.Padding = System.Windows.Forms.Padding.Empty
                _popup = New ToolStripDropDown()
                _popup.Padding = System.Windows.Forms.Padding.Empty
                _popup.Items.Add(host)
            End If
            Dim current As DateTime = DateTime.Today
            If TypeOf EditValue Is DateTime AndAlso CDate(EditValue) <> DateTime.MinValue Then current = CDate(EditValue)
            _calendar.SetDate(current)
            _popup.Show(Me, New Point(0, Height))
        End Sub

        Private Sub Calendar_DateSelected(ByVal sender As Object, ByVal e As DateRangeEventArgs)
            _popup.Close()
            EditValue = e.Start.Date
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _popup IsNot Nothing Then _popup.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
