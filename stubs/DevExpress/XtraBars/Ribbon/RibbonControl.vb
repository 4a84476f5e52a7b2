' Stand-in for DevExpress.XtraBars.Ribbon.RibbonControl (with RibbonBarItems and
' DevExpress.XtraEditors.Repository.RepositoryItemCollection), the DevExpress ribbon, docked at the
' top. It shows ApplicationIcon at the left, one tab per page (clicking a tab selects the page and
' raises SelectedPageChanged), and the selected page's groups: each item a button (LargeGlyph above
' Caption) or, for a BarEditItem editing pictures, its picture; clicking raises the item's ItemClick.
Namespace DevExpress.XtraEditors.Repository
    ''' <summary>The editor settings a ribbon holds for its edit items.</summary>
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)

        Friend Sub New()
        End Sub

        Public Sub AddRange(ByVal items As RepositoryItem())
            For Each item As RepositoryItem In items
                Add(item)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    ''' <summary>All the items a ribbon owns (the groups' ItemLinks say where each is shown).</summary>
    Public Class RibbonBarItems
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraBars.BarItem)

        Friend Sub New()
        End Sub

        Public Sub AddRange(ByVal items As DevExpress.XtraBars.BarItem())
            For Each item As DevExpress.XtraBars.BarItem In items
                Add(item)
            Next
        End Sub
    End Class

    Public Class RibbonControl
        Inherits Control

        Private Const HeaderHeight As Integer = 38
        Private Const ButtonHeight As Integer = 66
        Private Const GroupCaptionHeight As Integer = 18
        Private Const GroupPadding As Integer = 4

        Private ReadOnly _header As New Panel()
        Private ReadOnly _iconBox As New PictureBox()
        Private ReadOnly _tabStrip As New FlowLayoutPanel()
        Private ReadOnly _body As New FlowLayoutPanel()
        Private ReadOnly _items As New RibbonBarItems()
        Private ReadOnly _pages As RibbonPageCollection
        Private ReadOnly _repositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Private _applicationButtonKeyTip As String = ""
        Private _applicationIcon As Bitmap
        Private _maxItemId As Integer
        Private _selectedPage As RibbonPage
        Private _statusBar As RibbonStatusBar

        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            _pages = New RibbonPageCollection(Me)
            Dock = DockStyle.Top
            BackColor = SystemColors.Control

            _body.Name = "GroupsPanel"
            _body.Dock = DockStyle.Fill
            _body.WrapContents = False
            _body.Padding = New System.Windows.Forms.Padding(2)
            _body.BackColor = SystemColors.Window

            _header.Dock = DockStyle.Top
            _header.Height = HeaderHeight
            _iconBox.Name = "ApplicationIcon"
            _iconBox.Dock = DockStyle.Left
            _iconBox.Width = HeaderHeight + 4
            _iconBox.SizeMode = PictureBoxSizeMode.CenterImage
            _tabStrip.Name = "PageTabs"
            _tabStrip.Dock = DockStyle.Fill
            _tabStrip.WrapContents = False
            _tabStrip.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
            _header.Controls.Add(_tabStrip)
            _header.Controls.Add(_iconBox)

            Controls.Add(_body)
            Controls.Add(_header)
            Rebuild()
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As System.Drawing.Size
            Get
                Return New System.Drawing.Size(400, 149)
            End Get
        End Property

        ''' <summary>
        ''' The key tip is only stored and nothing reads it, so this stub shows no key tips, whereas
        ''' DevExpress shows the application button's key tip when Alt is pressed.
        ''' </summary>
        Public Property ApplicationButtonKeyTip As String
            Get
                Return _applicationButtonKeyTip
            End Get
            Set(ByVal value As String)
                _applicationButtonKeyTip = If(value, "")
            End Set
        End Property

        ''' <summary>The picture shown at the ribbon's left (shrunk to fit when large).</summary>
        Public Property ApplicationIcon As Bitmap
            Get
                Return _applicationIcon
            End Get
            Set(ByVal value As Bitmap)
                _applicationIcon = value
                If value IsNot Nothing AndAlso (value.Width > _iconBox.Width OrElse value.Height > HeaderHeight) Then
                    _iconBox.SizeMode = PictureBoxSizeMode.Zoom
                Else
                    _iconBox.SizeMode = PictureBoxSizeMode.CenterImage
                End If
                _iconBox.Image = value
            End Set
        End Property

        ''' <summary>
        ''' MaxItemId is only stored here, and no item Id is taken from it or checked against it,
        ''' whereas DevExpress uses it to track the highest item Id handed out.
        ''' </summary>
        Public Property MaxItemId As Integer
            Get
                Return _maxItemId
            End Get
            Set(ByVal value As Integer)
                _maxItemId = value
            End Set
        End Property

        ''' <summary>The page whose groups are shown (the first page until one is chosen).</summary>
        Public Property SelectedPage As RibbonPage
            Get
                If _selectedPage Is Nothing AndAlso _pages.Count > 0 Then Return _pages(0)
                Return _selectedPage
            End Get
            Set(ByVal value As RibbonPage)
                If value Is SelectedPage Then
                    _selectedPage = value
                    Return
                End If
                _selectedPage = value
                ShowSelectedPage()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' The status bar is only stored, and this stub does not bind it to the ribbon, whereas
        ''' DevExpress binds the given RibbonStatusBar to this ribbon.
        ''' </summary>
        Public Property StatusBar As RibbonStatusBar
            Get
                Return _statusBar
            End Get
            Set(ByVal value As RibbonStatusBar)
                _statusBar = value
            End Set
        End Property

        Public ReadOnly Property Items As RibbonBarItems
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As DevExpress.XtraEditors.Repository.RepositoryItemCollection
            Get
                Return _repositoryItems
            End Get
        End Property

        ''' <summary>Called when pages, groups or their links change.</summary>
        Friend Sub OnPagesChanged()
            If _selectedPage IsNot Nothing AndAlso Not _pages.Contains(_selectedPage) Then _selectedPage = Nothing
            Rebuild()
        End Sub

        ''' <summary>Makes one tab per page, then shows the selected page.</summary>
        Private Sub Rebuild()
            ClearViews(_tabStrip)
            For Each page As RibbonPage In _pages
                Dim tab As New Button()
                tab.Name = page.Name
                tab.Text = page.Text
                tab.Tag = page
                tab.AutoSize = True
                tab.FlatStyle = FlatStyle.Flat
                tab.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
                AddHandler tab.Click, AddressOf Tab_Click
                _tabStrip.Controls.Add(tab)
            Next
            ShowSelectedPage()
        End Sub

        ''' <summary>Marks the selected tab, shows that page's groups and sets the ribbon's height.</summary>
        Private Sub ShowSelectedPage()
            SuspendLayout()
            Try
                Dim selected As RibbonPage = SelectedPage
                For Each tab As Button In _tabStrip.Controls
                    tab.FlatAppearance.BorderSize = If(tab.Tag Is selected, 1, 0)
                    tab.BackColor = If(tab.Tag Is selected, SystemColors.Window, SystemColors.Control)
                Next
                ClearViews(_body)
                If selected IsNot Nothing Then
                    For Each group As RibbonPageGroup In selected.Groups
                        _body.Controls.Add(MakeGroupView(group))
                    Next
                End If
                ' The height fits the tallest group of any page, so it stays put when pages change.
                Dim bodyHeight As Integer = 70
                For Each page As RibbonPage In _pages
                    For Each group As RibbonPageGroup In page.Groups
                        bodyHeight = Math.Max(bodyHeight, GroupHeight(group) + 8)
                    Next
                Next
                Height = HeaderHeight + bodyHeight
            Finally
                ResumeLayout(True)
            End Try
        End Sub

        Private Shared Sub ClearViews(ByVal parent As Control)
            Dim old As Control() = parent.Controls.Cast(Of Control)().ToArray()
            parent.Controls.Clear()
            For Each view As Control In old
                view.Dispose()
            Next
        End Sub

        Private Sub Tab_Click(ByVal sender As Object, ByVal e As EventArgs)
            SelectedPage = DirectCast(DirectCast(sender, Control).Tag, RibbonPage)
        End Sub

        Private Shared Function ItemSize(ByVal item As DevExpress.XtraBars.BarItem) As System.Drawing.Size
            Dim edit As DevExpress.XtraBars.BarEditItem = TryCast(item, DevExpress.XtraBars.BarEditItem)
            If edit IsNot Nothing Then
                Return New System.Drawing.Size(If(edit.Width > 0, edit.Width, 100), If(edit.EditHeight > 0, edit.EditHeight, 20))
            End If
            Return New System.Drawing.Size(60, ButtonHeight)
        End Function

        Private Shared Function GroupHeight(ByVal group As RibbonPageGroup) As Integer
            Dim height As Integer = ButtonHeight
            For Each item As DevExpress.XtraBars.BarItem In group.ItemLinks
                height = Math.Max(height, ItemSize(item).Height)
            Next
            Return height + GroupCaptionHeight + 2 * GroupPadding
        End Function

        ''' <summary>A bordered panel: the group's items in a row and its caption underneath.</summary>
        Private Shared Function MakeGroupView(ByVal group As RibbonPageGroup) As Control
            Dim view As New Panel()
            view.Name = group.Name
            view.BorderStyle = BorderStyle.FixedSingle
            view.Margin = New System.Windows.Forms.Padding(2)
            Dim x As Integer = GroupPadding
            For Each item As DevExpress.XtraBars.BarItem In group.ItemLinks
                Dim itemView As Control = MakeItemView(item)
                itemView.Location = New Point(x, GroupPadding)
                view.Controls.Add(itemView)
                x += itemView.Width + GroupPadding
            Next
            Dim caption As New Label()
            caption.Text = group.Text
            caption.TextAlign = ContentAlignment.MiddleCenter
            caption.ForeColor = SystemColors.GrayText
            caption.AutoSize = False
            Dim captionWidth As Integer = TextRenderer.MeasureText(group.Text, caption.Font).Width + 2 * GroupPadding
            Dim width As Integer = Math.Max(x, captionWidth)
            Dim height As Integer = GroupHeight(group)
            caption.SetBounds(0, height - GroupCaptionHeight - GroupPadding, width, GroupCaptionHeight)
            view.Controls.Add(caption)
            view.Size = New System.Drawing.Size(width + 2, height + 2)
            Return view
        End Function

        Private Shared Function MakeItemView(ByVal item As DevExpress.XtraBars.BarItem) As Control
            Dim size As System.Drawing.Size = ItemSize(item)
            Dim edit As DevExpress.XtraBars.BarEditItem = TryCast(item, DevExpress.XtraBars.BarEditItem)
            If edit IsNot Nothing Then
                Dim pictures As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit = TryCast(edit.Edit, DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit)
                If pictures IsNot Nothing Then Return New RibbonPictureView(edit, pictures)
                Dim blank As New Panel()
                blank.Name = item.Name
                blank.Size = size
                Return blank
            End If
            Return New RibbonButtonView(item)
        End Function
    End Class

    ''' <summary>A BarButtonItem shown in a ribbon group; follows the item's Caption and LargeGlyph.</summary>
    Friend NotInheritable Class RibbonButtonView
        Inherits Button

        Private ReadOnly _item As DevExpress.XtraBars.BarItem

        Public Sub New(ByVal item As DevExpress.XtraBars.BarItem)
            _item = item
            Name = item.Name
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            TextImageRelation = TextImageRelation.ImageAboveText
            ImageAlign = ContentAlignment.TopCenter
            TextAlign = ContentAlignment.BottomCenter
            ShowItem()
            AddHandler _item.Changed, AddressOf Item_Changed
        End Sub

        Private Sub ShowItem()
            Dim button As DevExpress.XtraBars.BarButtonItem = TryCast(_item, DevExpress.XtraBars.BarButtonItem)
            Text = If(button Is Nothing, _item.Name, button.Caption)
            Image = If(button Is Nothing, Nothing, button.LargeGlyph)
            Dim textWidth As Integer = TextRenderer.MeasureText(Text, Font).Width + 12
            Dim imageWidth As Integer = If(Image Is Nothing, 0, Image.Width + 12)
            Size = New System.Drawing.Size(Math.Max(56, Math.Max(textWidth, imageWidth)), 66)
        End Sub

        Private Sub Item_Changed(ByVal sender As Object, ByVal e As EventArgs)
            ShowItem()
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            _item.PerformClick()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then RemoveHandler _item.Changed, AddressOf Item_Changed
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' A BarEditItem with picture settings shown in a ribbon group: a PictureEdit Width by
    ''' EditHeight showing the item's EditValue. Clicking it raises the item's ItemClick.
    ''' </summary>
    Friend NotInheritable Class RibbonPictureView
        Inherits DevExpress.XtraEditors.PictureEdit

        Private ReadOnly _item As DevExpress.XtraBars.BarEditItem

        Public Sub New(ByVal item As DevExpress.XtraBars.BarEditItem, ByVal properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit)
            MyBase.New(properties)
            _item = item
            Name = item.Name
            Cursor = Cursors.Hand
            ShowItem()
            AddHandler _item.Changed, AddressOf Item_Changed
            AddHandler EditValueChanged, AddressOf View_EditValueChanged
        End Sub

        Private Sub ShowItem()
            Size = New System.Drawing.Size(If(_item.Width > 0, _item.Width, 100), If(_item.EditHeight > 0, _item.EditHeight, 20))
            EditValue = _item.EditValue
        End Sub

        Private Sub Item_Changed(ByVal sender As Object, ByVal e As EventArgs)
            ShowItem()
        End Sub

        ''' <summary>A picture loaded through the editor's menu becomes the item's value.</summary>
        Private Sub View_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            _item.EditValue = EditValue
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If e.Button = MouseButtons.Left Then _item.PerformClick()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then RemoveHandler _item.Changed, AddressOf Item_Changed
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
