' Stand-in for DevExpress.XtraBars.Ribbon.RibbonForm, the DevExpress window that hosts a ribbon: a
' plain Form that knows its ribbon and status bar (both are added to Controls by the designer).
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits Form

        Private _ribbon As RibbonControl
        Private _statusBar As RibbonStatusBar

        Public Sub New()
        End Sub

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(ByVal value As RibbonControl)
                _ribbon = value
            End Set
        End Property

        Public Property StatusBar As RibbonStatusBar
            Get
                Return _statusBar
            End Get
            Set(ByVal value As RibbonStatusBar)
                _statusBar = value
            End Set
        End Property
    End Class
End Namespace
