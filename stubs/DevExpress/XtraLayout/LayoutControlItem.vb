' Stand-in for DevExpress.XtraLayout.LayoutControlItem, one row of a DevExpress layout: a caption
' (Text, shown in a Label TextSize wide when TextVisible) beside a control. Creating it puts it
' and its control on the given LayoutControl; LayoutControl.HideItem takes it off again.
Namespace DevExpress.XtraLayout
    Public Class LayoutControlItem
        Private ReadOnly _owner As LayoutControl
        Private _control As System.Windows.Forms.Control
        Private _controlHeight As Integer
        Private _name As String = ""
        Private _padding As New Utils.Padding(2, 2, 2, 2)
        Private _size As System.Drawing.Size
        Private _spacing As Utils.Padding
        Private _text As String = ""
        Private _textSize As System.Drawing.Size
        Private _textVisible As Boolean = True
        Private _showInCustomizationForm As Boolean = True

        ''' <summary>The caption shown left of the control.</summary>
        Friend ReadOnly Caption As New Label()
        ''' <summary>Whether the item is on the layout (set by the LayoutControl).</summary>
        Friend IsShown As Boolean
        ''' <summary>The row, caption and control areas in layout content coordinates (unscrolled).</summary>
        Friend RowBounds As Rectangle
        Friend CaptionBounds As Rectangle
        Friend ControlBounds As Rectangle

        Public Sub New(ByVal layoutControl As LayoutControl, ByVal control As System.Windows.Forms.Control)
            _owner = layoutControl
            Caption.AutoSize = False
            Caption.AutoEllipsis = True
            Caption.TextAlign = ContentAlignment.MiddleLeft
            Caption.Tag = Me
            _control = control
            If control IsNot Nothing Then _controlHeight = control.Height
            _owner.AddItem(Me)
        End Sub

        ''' <summary>True while the item is on the layout, False while it is hidden (in the customization list).</summary>
        Public ReadOnly Property Visible As Boolean
            Get
                Return IsShown
            End Get
        End Property

        Public Property Control As System.Windows.Forms.Control
            Get
                Return _control
            End Get
            Set(ByVal value As System.Windows.Forms.Control)
                If value Is _control Then Return
                Dim old As System.Windows.Forms.Control = _control
                _control = value
                If value IsNot Nothing Then _controlHeight = value.Height
                _owner.OnItemControlChanged(Me, old)
            End Set
        End Property

        ''' <summary>The item's name: it identifies the item in saved layouts.</summary>
        Public Property Name As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
                _owner.OnItemChanged(Me)
            End Set
        End Property

        ''' <summary>The space between the row's edge and the caption and control.</summary>
        Public Property Padding As Utils.Padding
            Get
                Return _padding
            End Get
            Set(ByVal value As Utils.Padding)
                _padding = value
                _owner.OnItemChanged(Me)
            End Set
        End Property

        ''' <summary>The row's size; its height is the row height (at least what the control needs).</summary>
        Public Property Size As System.Drawing.Size
            Get
                Return _size
            End Get
            Set(ByVal value As System.Drawing.Size)
                _size = value
                _owner.OnItemChanged(Me)
            End Set
        End Property

        ''' <summary>The space outside the row's padding.</summary>
        Public Property Spacing As Utils.Padding
            Get
                Return _spacing
            End Get
            Set(ByVal value As Utils.Padding)
                _spacing = value
                _owner.OnItemChanged(Me)
            End Set
        End Property

        ''' <summary>The caption.</summary>
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                Caption.Text = _text
                _owner.OnItemChanged(Me)
            End Set
        End Property

        ''' <summary>The caption's size; the caption column widens for longer captions.</summary>
        Public Property TextSize As System.Drawing.Size
            Get
                Return _textSize
            End Get
            Set(ByVal value As System.Drawing.Size)
                _textSize = value
                _owner.OnItemChanged(Me)
            End Set
        End Property

        Public Property TextVisible As Boolean
            Get
                Return _textVisible
            End Get
            Set(ByVal value As Boolean)
                _textVisible = value
                _owner.OnItemChanged(Me)
            End Set
        End Property

        ''' <summary>Whether the item is listed in the customization form while hidden.</summary>
        Public Property ShowInCustomizationForm As Boolean
            Get
                Return _showInCustomizationForm
            End Get
            Set(ByVal value As Boolean)
                _showInCustomizationForm = value
                _owner.OnItemChanged(Me)
            End Set
        End Property

        ''' <summary>The row height: Size.Height, or more if the control's own height needs it.</summary>
        Friend ReadOnly Property RowHeight As Integer
            Get
                Dim vertical As Integer = _padding.Top + _padding.Bottom + _spacing.Top + _spacing.Bottom
                Dim captionHeight As Integer = If(_textVisible, Math.Max(_textSize.Height, Caption.Font.Height + 4), 0)
                Return Math.Max(_size.Height, Math.Max(_controlHeight, captionHeight) + vertical)
            End Get
        End Property

        ''' <summary>The caption width this item asks for: TextSize.Width, or its text's width if wider.</summary>
        Friend ReadOnly Property CaptionWidth As Integer
            Get
                If Not _textVisible Then Return 0
                Return Math.Max(_textSize.Width, TextRenderer.MeasureText(_text, Caption.Font).Width + 4)
            End Get
        End Property

        ''' <summary>Shown in the customization form's lists.</summary>
        Public Overrides Function ToString() As String
            If _text.Length > 0 Then Return _text
            Return _name
        End Function
    End Class
End Namespace
