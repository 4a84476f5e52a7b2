' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit, the settings of a picture
' editor: how the picture is sized and whether its Load/Clear context menu is offered.
Imports System.ComponentModel

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Implements ISupportInitialize

        Private _name As String = ""
        Private _showMenu As Boolean = True
        Private _sizeMode As Global.DevExpress.XtraEditors.Controls.PictureSizeMode = Global.DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze

        Public Sub New()
        End Sub

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        ''' <summary>Whether right-clicking the picture offers Load and Clear.</summary>
        Public Property ShowMenu As Boolean
            Get
                Return _showMenu
            End Get
            Set(ByVal value As Boolean)
                _showMenu = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>
        ''' Setting this raises PropertiesChanged, but the PictureEdit here still draws every
        ''' picture squeezed.
        ''' </summary>
        Public Property SizeMode As Global.DevExpress.XtraEditors.Controls.PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(ByVal value As Global.DevExpress.XtraEditors.Controls.PictureSizeMode)
                _sizeMode = value
                OnPropertiesChanged()
            End Set
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub
    End Class
End Namespace
