' Stand-in for DevExpress.XtraBars.Ribbon.RibbonPage and RibbonPageGroup (with their collections and
' DevExpress.XtraBars.BarItemLinkCollection): a ribbon tab, and a captioned group of commands on
' it. Changes are passed up to the RibbonControl showing them, which redraws.
Namespace DevExpress.XtraBars
    ''' <summary>The items a ribbon group shows, in order.</summary>
    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)

        Private ReadOnly _owner As DevExpress.XtraBars.Ribbon.RibbonPageGroup

        Friend Sub New(ByVal owner As DevExpress.XtraBars.Ribbon.RibbonPageGroup)
            _owner = owner
        End Sub

        ''' <summary>
        ''' The collection holds each BarItem itself; in DevExpress, ItemLinks holds BarItemLink
        ''' objects that each refer to an item.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As BarItem)
            MyBase.InsertItem(index, item)
            _owner.OnChanged()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPage
        Private _keyTip As String = ""
        Private _name As String = ""
        Private _text As String = ""
        Private ReadOnly _groups As RibbonPageGroupCollection

        ''' <summary>The ribbon showing the page (set by RibbonControl.Pages).</summary>
        Friend Ribbon As RibbonControl

        Public Sub New()
            _groups = New RibbonPageGroupCollection(Me)
        End Sub

        ''' <summary>
        ''' KeyTip is only stored here; DevExpress shows a page's key tip when Alt is pressed, which
        ''' this stub never does.
        ''' </summary>
        Public Property KeyTip As String
            Get
                Return _keyTip
            End Get
            Set(ByVal value As String)
                _keyTip = If(value, "")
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

        ''' <summary>The tab's caption.</summary>
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                OnChanged()
            End Set
        End Property

        Public ReadOnly Property Groups As RibbonPageGroupCollection
            Get
                Return _groups
            End Get
        End Property

        Friend Sub OnChanged()
            If Ribbon IsNot Nothing Then Ribbon.OnPagesChanged()
        End Sub
    End Class

    Public Class RibbonPageGroup
        Private _allowMinimize As Boolean = True
        Private _allowTextClipping As Boolean = True
        Private _keyTip As String = ""
        Private _name As String = ""
        Private _showCaptionButton As Boolean = True
        Private _text As String = ""
        Private ReadOnly _itemLinks As DevExpress.XtraBars.BarItemLinkCollection

        ''' <summary>The page holding the group (set by RibbonPage.Groups).</summary>
        Friend Page As RibbonPage

        Public Sub New()
            _itemLinks = New DevExpress.XtraBars.BarItemLinkCollection(Me)
        End Sub

        Public Property AllowMinimize As Boolean
            Get
                Return _allowMinimize
            End Get
            Set(ByVal value As Boolean)
                _allowMinimize = value
            End Set
        End Property

        Public Property AllowTextClipping As Boolean
            Get
                Return _allowTextClipping
            End Get
            Set(ByVal value As Boolean)
                _allowTextClipping = value
            End Set
        End Property

        Public Property KeyTip As String
            Get
                Return _keyTip
            End Get
            Set(ByVal value As String)
                _keyTip = If(value, "")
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

        Public Property ShowCaptionButton As Boolean
            Get
                Return _showCaptionButton
            End Get
            Set(ByVal value As Boolean)
                _showCaptionButton = value
            End Set
        End Property

        ''' <summary>The caption shown under the group's items.</summary>
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
                OnChanged()
            End Set
        End Property

        ''' <summary>The items shown in the group.</summary>
        Public ReadOnly Property ItemLinks As DevExpress.XtraBars.BarItemLinkCollection
            Get
                Return _itemLinks
            End Get
        End Property

        Friend Sub OnChanged()
            If Page IsNot Nothing Then Page.OnChanged()
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)

        Private ReadOnly _owner As RibbonControl

        Friend Sub New(ByVal owner As RibbonControl)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal pages As RibbonPage())
            For Each page As RibbonPage In pages
                Add(page)
            Next
        End Sub

        ''' <summary>
        ''' Only insertion is handled: removing or replacing a page leaves its Ribbon set and
        ''' redraws nothing, whereas DevExpress updates the ribbon for those changes too.
        ''' </summary>
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RibbonPage)
            MyBase.InsertItem(index, item)
            item.Ribbon = _owner
            _owner.OnPagesChanged()
        End Sub
    End Class

    Public Class RibbonPageGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageGroup)

        Private ReadOnly _owner As RibbonPage

        Friend Sub New(ByVal owner As RibbonPage)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal groups As RibbonPageGroup())
            For Each group As RibbonPageGroup In groups
                Add(group)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RibbonPageGroup)
            MyBase.InsertItem(index, item)
            item.Page = _owner
            _owner.OnChanged()
        End Sub
    End Class
End Namespace
