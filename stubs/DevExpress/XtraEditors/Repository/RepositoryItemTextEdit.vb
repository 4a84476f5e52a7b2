' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemTextEdit (and its mask settings), the
' settings of a text editor. Mask.EditMask is a .NET numeric format string such as "c2" or "n0".
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private ReadOnly _mask As MaskProperties

        Friend Sub New()
            _mask = New MaskProperties(Me)
        End Sub

        Public ReadOnly Property Mask As MaskProperties
            Get
                Return _mask
            End Get
        End Property
    End Class

    Public Class MaskProperties
        Private ReadOnly _owner As RepositoryItem
        Private _editMask As String = ""
        Private _useMaskAsDisplayFormat As Boolean

        Friend Sub New(ByVal owner As RepositoryItem)
            _owner = owner
        End Sub

        ''' <summary>The .NET format string used to show and read the value ("c2", "p", "n2", "n0").</summary>
        Public Property EditMask As String
            Get
                Return _editMask
            End Get
            Set(ByVal value As String)
                _editMask = If(value, "")
                _owner.OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>When True the mask also formats the value while the editor is not focused.</summary>
        Public Property UseMaskAsDisplayFormat As Boolean
            Get
                Return _useMaskAsDisplayFormat
            End Get
            Set(ByVal value As Boolean)
                _useMaskAsDisplayFormat = value
                _owner.OnPropertiesChanged()
            End Set
        End Property
    End Class
End Namespace
