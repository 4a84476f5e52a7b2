' Stand-in for DevExpress.LookAndFeel.UserLookAndFeel, the DevExpress object that names the skin a
' control is drawn with. Skins are a renderer this stand-in does not have: it only keeps the names.
Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        ''' <summary>The application-wide settings that DefaultLookAndFeel edits.</summary>
        Friend Shared ReadOnly [Default] As New UserLookAndFeel()

        Private _skinName As String = ""
        Private _useDefaultLookAndFeel As Boolean = True
        Private _useWindowsXPTheme As Boolean

        Friend Sub New()
        End Sub

        ''' <summary>When True the application-wide skin name applies instead of this object's own.</summary>
        Public Property UseDefaultLookAndFeel As Boolean
            Get
                Return _useDefaultLookAndFeel
            End Get
            Set(ByVal value As Boolean)
                _useDefaultLookAndFeel = value
            End Set
        End Property

        Public Property UseWindowsXPTheme As Boolean
            Get
                Return _useWindowsXPTheme
            End Get
            Set(ByVal value As Boolean)
                _useWindowsXPTheme = value
            End Set
        End Property

        ''' <summary>The skin in effect: the default one while UseDefaultLookAndFeel is True.</summary>
        Public Property SkinName As String
            Get
                If _useDefaultLookAndFeel AndAlso Me IsNot [Default] Then Return [Default].SkinName
                Return _skinName
            End Get
            Set(ByVal value As String)
                _skinName = If(value, "")
            End Set
        End Property

        ''' <summary>Chooses a skin for this object (no longer following the default one).</summary>
        Public Sub SetSkinStyle(ByVal skinName As String)
            Me.SkinName = skinName
            _useDefaultLookAndFeel = False
        End Sub
    End Class
End Namespace
