' Stand-in for DevExpress.XtraEditors.PanelControl, the DevExpress panel: a plain Panel. The only
' border style the project sets is NoBorder, and the stand-in draws no border.
Imports System.ComponentModel

Namespace DevExpress.XtraEditors
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private _borderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles = Global.DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Public Shadows Property BorderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(ByVal value As Global.DevExpress.XtraEditors.Controls.BorderStyles)
                _borderStyle = value
                MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout(True)
        End Sub
    End Class
End Namespace
