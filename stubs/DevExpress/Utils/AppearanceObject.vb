' Stand-in for DevExpress.Utils.AppearanceObject and AppearanceOptions, the DevExpress appearance
' settings of a control. Only the back colour is kept; the owner applies it when UseBackColor is on.
Namespace DevExpress.Utils
    Public Class AppearanceObject
        Private _backColor As Color = Color.Empty
        Private ReadOnly _options As AppearanceOptions

        ''' <summary>Raised when BackColor or Options.UseBackColor changes, so the owner can apply it.</summary>
        Friend Event Changed As EventHandler

        Friend Sub New()
            _options = New AppearanceOptions(Me)
        End Sub

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(ByVal value As Color)
                _backColor = value
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AppearanceOptions
        Private ReadOnly _owner As AppearanceObject
        Private _useBackColor As Boolean

        Friend Sub New(ByVal owner As AppearanceObject)
            _owner = owner
        End Sub

        ''' <summary>Whether the appearance's BackColor is used instead of the control's own.</summary>
        Public Property UseBackColor As Boolean
            Get
                Return _useBackColor
            End Get
            Set(ByVal value As Boolean)
                _useBackColor = value
                _owner.OnChanged()
            End Set
        End Property
    End Class
End Namespace
