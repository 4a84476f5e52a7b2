' Stand-in for DevExpress.XtraEditors.Controls.EditorButton, ButtonPredefines and
' EditorButtonCollection: the extra buttons of a DevExpress button editor. A DateEdit shows each
' one as a small button beside its text; the Clear kind empties the editor.
Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Clear
    End Enum

    Public Class EditorButton
        Private ReadOnly _kind As ButtonPredefines

        Public Sub New(ByVal kind As ButtonPredefines)
            _kind = kind
        End Sub

        Friend ReadOnly Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
        End Property
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Private ReadOnly _owner As Global.DevExpress.XtraEditors.Repository.RepositoryItem

        Friend Sub New(ByVal owner As Global.DevExpress.XtraEditors.Repository.RepositoryItem)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal buttons As EditorButton())
            For Each button As EditorButton In buttons
                Items.Add(button)
            Next
            _owner.OnPropertiesChanged()
        End Sub
    End Class
End Namespace
