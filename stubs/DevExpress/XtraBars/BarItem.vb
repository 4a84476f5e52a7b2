' Stand-in for DevExpress.XtraBars.BarItem, BarButtonItem, BarEditItem and ItemClickEventArgs, the
' commands of a DevExpress ribbon. A RibbonControl shows a BarButtonItem as a button (LargeGlyph
' above Caption) and a BarEditItem whose Edit is a RepositoryItemPictureEdit as a picture showing
' its EditValue; clicking either raises ItemClick, as PerformClick does.
Namespace DevExpress.XtraBars
    Public MustInherit Class BarItem
        Private _id As Integer
        Private _name As String = ""

        Public Event ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs)

        ''' <summary>Raised when something the ribbon shows changes, so its view updates.</summary>
        Friend Event Changed As EventHandler

        Public Property Id As Integer
            Get
                Return _id
            End Get
            Set(ByVal value As Integer)
                _id = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        ''' <summary>Clicks the item: raises ItemClick.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Private _caption As String = ""
        Private _largeGlyph As Image

        Public Sub New()
        End Sub

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property

        ''' <summary>The picture shown above the caption.</summary>
        Public Property LargeGlyph As Image
            Get
                Return _largeGlyph
            End Get
            Set(ByVal value As Image)
                _largeGlyph = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class BarEditItem
        Inherits BarItem

        Private _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _editHeight As Integer
        Private _width As Integer
        Private _editValue As Object

        Public Sub New()
        End Sub

        ''' <summary>The editor settings; a RepositoryItemPictureEdit makes the item a picture.</summary>
        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(ByVal value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The editor's height in the ribbon.</summary>
        Public Property EditHeight As Integer
            Get
                Return _editHeight
            End Get
            Set(ByVal value As Integer)
                _editHeight = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The editor's width in the ribbon.</summary>
        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(ByVal value As Integer)
                _width = value
                OnChanged()
            End Set
        End Property

        ''' <summary>The value shown: for a picture, an Image or the picture's bytes.</summary>
        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(ByVal value As Object)
                If DevExpress.XtraEditors.EditValues.AreEqual(_editValue, value) Then Return
                _editValue = value
                OnChanged()
            End Set
        End Property
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Private ReadOnly _item As BarItem

        Friend Sub New(ByVal item As BarItem)
            _item = item
        End Sub

        ''' <summary>The item clicked.</summary>
        Public ReadOnly Property Item As BarItem
            Get
                Return _item
            End Get
        End Property
    End Class
End Namespace
