' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemDateEdit, the settings of a date
' editor: the extra buttons (such as Clear) shown beside its text.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItem

        Private ReadOnly _buttons As Global.DevExpress.XtraEditors.Controls.EditorButtonCollection

        Friend Sub New()
            _buttons = New Global.DevExpress.XtraEditors.Controls.EditorButtonCollection(Me)
        End Sub

        Public ReadOnly Property Buttons As Global.DevExpress.XtraEditors.Controls.EditorButtonCollection
            Get
                Return _buttons
            End Get
        End Property
    End Class
End Namespace
