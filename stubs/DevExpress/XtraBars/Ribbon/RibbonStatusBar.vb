' Stand-in for DevExpress.XtraBars.Ribbon.RibbonStatusBar, the strip docked at the bottom of a
' ribbon form. It draws a separating line and keeps its ribbon.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonStatusBar
        Inherits Control

        Private _ribbon As RibbonControl

        Public Sub New()
            Dock = DockStyle.Bottom
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As System.Drawing.Size
            Get
                Return New System.Drawing.Size(400, 23)
            End Get
        End Property

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(ByVal value As RibbonControl)
                _ribbon = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, 0, Width, 0)
        End Sub
    End Class
End Namespace
