' Stand-in for DevExpress.XtraLayout.Utils.Padding, the space around a DevExpress layout item or
' group. The constructor takes left, right, top, bottom, in that order.
Namespace DevExpress.XtraLayout.Utils
    Public Structure Padding
        Friend ReadOnly Left As Integer
        Friend ReadOnly Right As Integer
        Friend ReadOnly Top As Integer
        Friend ReadOnly Bottom As Integer

        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure
End Namespace
