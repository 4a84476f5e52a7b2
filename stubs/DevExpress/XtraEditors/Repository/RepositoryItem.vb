' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItem, the settings object behind a
' DevExpress editor. It holds NullText and tells the editor that uses it when a setting changes.
Namespace DevExpress.XtraEditors.Repository
    Public MustInherit Class RepositoryItem
        Private _nullText As String = ""

        ''' <summary>Raised when a setting changes, so editors using these settings redraw.</summary>
        Friend Event PropertiesChanged As EventHandler

        ''' <summary>The text an editor shows while its value is Nothing or DBNull.</summary>
        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(ByVal value As String)
                _nullText = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Friend Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
