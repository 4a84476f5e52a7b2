' Stand-in for DevExpress.XtraEditors.MemoEdit, the DevExpress multi-line text editor: a TextEdit
' whose box takes several lines and scrolls.
Namespace DevExpress.XtraEditors
    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Box.Multiline = True
            Box.AcceptsReturn = True
            Box.ScrollBars = ScrollBars.Vertical
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As System.Drawing.Size
            Get
                Return New System.Drawing.Size(100, 96)
            End Get
        End Property
    End Class
End Namespace
