' Stand-in for DevExpress.XtraEditors.XtraUserControl, the DevExpress user control. It is a plain
' UserControl that applies Appearance.BackColor when Appearance.Options.UseBackColor is set.
Namespace DevExpress.XtraEditors
    Public Class XtraUserControl
        Inherits UserControl

        Private ReadOnly _appearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' LookAndFeel settings are kept but unused here. DevExpress paints the control with the
        ''' skin they choose.
        ''' </summary>
        Private ReadOnly _lookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        Public Sub New()
            AddHandler _appearance.Changed, AddressOf Appearance_Changed
        End Sub

        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
            Get
                Return _lookAndFeel
            End Get
        End Property

        Private Sub Appearance_Changed(ByVal sender As Object, ByVal e As EventArgs)
            If _appearance.Options.UseBackColor AndAlso Not _appearance.BackColor.IsEmpty Then
                BackColor = _appearance.BackColor
            Else
                ResetBackColor()
            End If
        End Sub
    End Class
End Namespace
