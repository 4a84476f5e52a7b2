' Stand-in for DevExpress.XtraEditors.DataNavigator (with NavigatorButtons, NavigatorButton and
' NavigatorButtonsTextLocation), the DevExpress record navigator. It moves a BindingSource with
' First, Previous Page, Previous, Next, Next Page and Last buttons, offers Append, Remove, End Edit
' and Cancel Edit when their Visible is on, and shows "Record N of M" after the buttons.
Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' Only End is defined here, and OnLayout puts the text after the buttons whatever TextLocation
    ''' holds; DevExpress also offers None, Begin and Center.
    ''' </summary>
    Public Enum NavigatorButtonsTextLocation
        [End]
    End Enum

    Public Class DataNavigator
        Inherits Control

        ''' <summary>
        ''' This is fixed at ten records per page jump; DevExpress reads the size from
        ''' NavigatorButtons.PageRecordCount, whose default is also ten.
        ''' </summary>
        Private Const PageSize As Integer = 10

        Private ReadOnly _first As Button = MakeButton("|<", "First")
        Private ReadOnly _prevPage As Button = MakeButton("<<", "Previous Page")
        Private ReadOnly _prev As Button = MakeButton("<", "Previous")
        Private ReadOnly _next As Button = MakeButton(">", "Next")
        Private ReadOnly _nextPage As Button = MakeButton(">>", "Next Page")
        Private ReadOnly _last As Button = MakeButton(">|", "Last")
        Private ReadOnly _append As Button = MakeButton("+", "Append")
        Private ReadOnly _remove As Button = MakeButton("-", "Delete")
        Private ReadOnly _endEdit As Button = MakeButton("OK", "End Edit")
        Private ReadOnly _cancelEdit As Button = MakeButton("Undo", "Cancel Edit")
        Private ReadOnly _allButtons As Button()
        Private ReadOnly _hiddenButtons As New HashSet(Of Button)
        Private ReadOnly _label As New Label()
        Private ReadOnly _buttons As NavigatorButtons
        Private _dataSource As Object
        Private _source As BindingSource
        Private _textLocation As NavigatorButtonsTextLocation = NavigatorButtonsTextLocation.End
        Private _toolTipController As DevExpress.Utils.ToolTipController

        Public Sub New()
            _allButtons = {_first, _prevPage, _prev, _next, _nextPage, _last, _append, _remove, _endEdit, _cancelEdit}
            _buttons = New NavigatorButtons(Me, _append, _cancelEdit, _endEdit, _nextPage, _prevPage, _remove)
            _label.AutoSize = False
            _label.TextAlign = ContentAlignment.MiddleLeft
            Controls.Add(_label)
            For Each button As Button In _allButtons
                Controls.Add(button)
                AddHandler button.Click, AddressOf Button_Click
            Next
            UpdateState()
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As System.Drawing.Size
            Get
                Return New System.Drawing.Size(300, 24)
            End Get
        End Property

        Public ReadOnly Property Buttons As NavigatorButtons
            Get
                Return _buttons
            End Get
        End Property

        ''' <summary>The records to move through: a BindingSource, or a list (wrapped in one).</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(ByVal value As Object)
                If _source IsNot Nothing Then
                    RemoveHandler _source.PositionChanged, AddressOf Source_Changed
                    RemoveHandler _source.ListChanged, AddressOf Source_Changed
                    RemoveHandler _source.DataSourceChanged, AddressOf Source_Changed
                End If
                _dataSource = value
                If value Is Nothing Then
                    _source = Nothing
                ElseIf TypeOf value Is BindingSource Then
                    _source = DirectCast(value, BindingSource)
                Else
                    _source = New BindingSource(value, "")
                End If
                If _source IsNot Nothing Then
                    AddHandler _source.PositionChanged, AddressOf Source_Changed
                    AddHandler _source.ListChanged, AddressOf Source_Changed
                    AddHandler _source.DataSourceChanged, AddressOf Source_Changed
                End If
                UpdateState()
            End Set
        End Property

        ''' <summary>The current record's index; setting it moves the data source (kept within the records).</summary>
        Public Property Position As Integer
            Get
                If _source Is Nothing Then Return -1
                Return _source.Position
            End Get
            Set(ByVal value As Integer)
                If _source Is Nothing OrElse _source.Count = 0 Then Return
                _source.Position = Math.Max(0, Math.Min(value, _source.Count - 1))
                UpdateState()
            End Set
        End Property

        ''' <summary>Where the "Record N of M" text goes; End puts it after the buttons.</summary>
        Public Property TextLocation As NavigatorButtonsTextLocation
            Get
                Return _textLocation
            End Get
            Set(ByVal value As NavigatorButtonsTextLocation)
                _textLocation = value
                PerformLayout()
            End Set
        End Property

        ''' <summary>Shows the buttons' hints.</summary>
        Public Property ToolTipController As DevExpress.Utils.ToolTipController
            Get
                Return _toolTipController
            End Get
            Set(ByVal value As DevExpress.Utils.ToolTipController)
                _toolTipController = value
                If value Is Nothing Then Return
                For Each button As Button In _allButtons
                    value.SetToolTip(button, CStr(button.Tag))
                Next
            End Set
        End Property

        Private Shared Function MakeButton(ByVal text As String, ByVal hint As String) As Button
            Dim button As New Button()
            button.Text = text
            button.Tag = hint
            button.Name = hint.Replace(" ", "") & "Button"
            button.FlatStyle = FlatStyle.Flat
            button.Margin = System.Windows.Forms.Padding.Empty
            Return button
        End Function

        Private Sub Button_Click(ByVal sender As Object, ByVal e As EventArgs)
            If _source Is Nothing Then Return
            Dim count As Integer = _source.Count
            If sender Is _first Then
                Position = 0
            ElseIf sender Is _prevPage Then
                Position = _source.Position - PageSize
            ElseIf sender Is _prev Then
                Position = _source.Position - 1
            ElseIf sender Is _next Then
                Position = _source.Position + 1
            ElseIf sender Is _nextPage Then
                Position = _source.Position + PageSize
            ElseIf sender Is _last Then
                Position = count - 1
            ElseIf sender Is _append Then
                _source.AddNew()
            ElseIf sender Is _remove Then
                If count > 0 Then _source.RemoveCurrent()
            ElseIf sender Is _endEdit Then
                _source.EndEdit()
            ElseIf sender Is _cancelEdit Then
                _source.CancelEdit()
            End If
            UpdateState()
        End Sub

        Private Sub Source_Changed(ByVal sender As Object, ByVal e As EventArgs)
            UpdateState()
        End Sub

        ''' <summary>Refreshes the record text and which buttons can be used.</summary>
        Private Sub UpdateState()
            Dim count As Integer = If(_source Is Nothing, 0, _source.Count)
            Dim position As Integer = If(_source Is Nothing, -1, _source.Position)
            ' The wording is fixed here; DevExpress takes the format from the navigator's
            ' TextStringFormat property.
            _label.Text = String.Format("Record {0} of {1}", If(count = 0, 0, position + 1), count)
            Dim atStart As Boolean = count = 0 OrElse position <= 0
            Dim atEnd As Boolean = count = 0 OrElse position >= count - 1
            _first.Enabled = Not atStart
            _prevPage.Enabled = Not atStart
            _prev.Enabled = Not atStart
            _next.Enabled = Not atEnd
            _nextPage.Enabled = Not atEnd
            _last.Enabled = Not atEnd
            _append.Enabled = _source IsNot Nothing AndAlso _source.AllowNew
            _remove.Enabled = count > 0 AndAlso _source.AllowRemove
            _endEdit.Enabled = count > 0
            _cancelEdit.Enabled = count > 0
        End Sub

        ''' <summary>Shows or hides one button (for NavigatorButton.Visible).</summary>
        Friend Sub SetButtonVisible(ByVal button As Button, ByVal visible As Boolean)
            If visible Then _hiddenButtons.Remove(button) Else _hiddenButtons.Add(button)
            button.Visible = visible
            PerformLayout()
        End Sub

        ''' <summary>Puts the visible buttons in a row and the record text after them.</summary>
        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim x As Integer = 0
            Dim height As Integer = ClientSize.Height
            For Each button As Button In _allButtons
                If _hiddenButtons.Contains(button) Then Continue For
                Dim width As Integer = Math.Max(height, TextRenderer.MeasureText(button.Text, button.Font).Width + 10)
                button.SetBounds(x, 0, width, height)
                x += width
            Next
            _label.SetBounds(x + 4, 0, Math.Max(0, ClientSize.Width - x - 4), height)
        End Sub
    End Class

    ''' <summary>The navigator buttons whose visibility can be chosen.</summary>
    Public Class NavigatorButtons
        ''' <summary>
        ''' Only these six buttons can be reached here; DevExpress NavigatorButtons also exposes
        ''' First, Prev, Next and Last, each with its own Visible.
        ''' </summary>
        Private ReadOnly _append As NavigatorButton
        Private ReadOnly _cancelEdit As NavigatorButton
        Private ReadOnly _endEdit As NavigatorButton
        Private ReadOnly _nextPage As NavigatorButton
        Private ReadOnly _prevPage As NavigatorButton
        Private ReadOnly _remove As NavigatorButton

        Friend Sub New(ByVal owner As DataNavigator, ByVal append As Button, ByVal cancelEdit As Button, ByVal endEdit As Button,
                       ByVal nextPage As Button, ByVal prevPage As Button, ByVal remove As Button)
            _append = New NavigatorButton(owner, append)
            _cancelEdit = New NavigatorButton(owner, cancelEdit)
            _endEdit = New NavigatorButton(owner, endEdit)
            _nextPage = New NavigatorButton(owner, nextPage)
            _prevPage = New NavigatorButton(owner, prevPage)
            _remove = New NavigatorButton(owner, remove)
        End Sub

        Public ReadOnly Property Append As NavigatorButton
            Get
                Return _append
            End Get
        End Property

        Public ReadOnly Property CancelEdit As NavigatorButton
            Get
                Return _cancelEdit
            End Get
        End Property

        Public ReadOnly Property EndEdit As NavigatorButton
            Get
                Return _endEdit
            End Get
        End Property

        Public ReadOnly Property NextPage As NavigatorButton
            Get
                Return _nextPage
            End Get
        End Property

        Public ReadOnly Property PrevPage As NavigatorButton
            Get
                Return _prevPage
            End Get
        End Property

        Public ReadOnly Property Remove As NavigatorButton
            Get
                Return _remove
            End Get
        End Property
    End Class

    ''' <summary>One navigator button; Visible shows or hides it.</summary>
    Public Class NavigatorButton
        Private ReadOnly _owner As DataNavigator
        Private ReadOnly _button As Button
        Private _visible As Boolean = True

        Friend Sub New(ByVal owner As DataNavigator, ByVal button As Button)
            _owner = owner
            _button = button
        End Sub

        ''' <summary>
        ''' Visible is the only setting offered here; a DevExpress NavigatorButton also has Enabled
        ''' and Hint.
        ''' </summary>
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(ByVal value As Boolean)
                _visible = value
                _owner.SetButtonVisible(_button, value)
            End Set
        End Property
    End Class
End Namespace
