' Stand-in for DevExpress.XtraLayout.LayoutControl, the DevExpress control that arranges captioned
' controls. Items on the layout are shown top to bottom, one row each (caption column, then the
' control stretched to the width), and the control scrolls. Hidden items wait in the customization
' form, from which the user puts them on the layout and takes them off again. With
' AllowCustomizationMenu, right-clicking the layout offers "Customize Layout" and "Hide Item".
' Layouts are saved as XML: one <Item Name= Visible= Order= Width= Height=/> per item.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Xml

Namespace DevExpress.XtraLayout
    ''' <summary>
    ''' Every shown item gets a full-width row of its own, one below the other. DevExpress's
    ''' LayoutControl also places items side by side and in nested groups, tabs and resizable cells,
    ''' which this stub does not.
    ''' </summary>
    Public Class LayoutControl
        Inherits ScrollableControl
        Implements ISupportInitialize

        Private Const CaptionGap As Integer = 4

        Private ReadOnly _items As New List(Of LayoutControlItem)
        Private ReadOnly _shown As New List(Of LayoutControlItem)
        Private ReadOnly _itemsView As ReadOnlyCollection(Of LayoutControlItem)
        Private ReadOnly _shownView As ReadOnlyCollection(Of LayoutControlItem)
        Private ReadOnly _menu As New ContextMenuStrip()
        Private ReadOnly _customizeMenuItem As ToolStripMenuItem
        Private ReadOnly _hideMenuItem As ToolStripMenuItem
        Private _root As LayoutControlGroup
        Private _allowCustomizationMenu As Boolean = True
        Private _customizationForm As LayoutCustomizationForm
        Private _printPreviewForm As Form
        Private _contentSize As System.Drawing.Size
        Private _restoring As Boolean
        Private _rightClickedItem As LayoutControlItem

        Public Sub New()
            _itemsView = _items.AsReadOnly()
            _shownView = _shown.AsReadOnly()
            AutoScroll = True
            SetStyle(ControlStyles.ResizeRedraw, True)
            ' This menu has only these two commands. DevExpress's layout menu also offers others,
            ' such as renaming an item or hiding its text.
            _customizeMenuItem = New ToolStripMenuItem("Customize Layout", Nothing, AddressOf CustomizeMenuItem_Click)
            _hideMenuItem = New ToolStripMenuItem("Hide Item", Nothing, AddressOf HideMenuItem_Click)
            _menu.Items.Add(_customizeMenuItem)
            _menu.Items.Add(_hideMenuItem)
            AddHandler _menu.Opening, AddressOf Menu_Opening
            ContextMenuStrip = _menu
        End Sub

        ''' <summary>The group whose Spacing and caption frame the items.</summary>
        Public Property Root As LayoutControlGroup
            Get
                Return _root
            End Get
            Set(ByVal value As LayoutControlGroup)
                _root = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        ''' <summary>Whether right-clicking the layout offers "Customize Layout" and "Hide Item".</summary>
        Public Property AllowCustomizationMenu As Boolean
            Get
                Return _allowCustomizationMenu
            End Get
            Set(ByVal value As Boolean)
                _allowCustomizationMenu = value
                Dim menu As ContextMenuStrip = If(value, _menu, Nothing)
                ContextMenuStrip = menu
                For Each item As LayoutControlItem In _items
                    item.Caption.ContextMenuStrip = menu
                Next
            End Set
        End Property

        ''' <summary>Every item of the layout, shown or hidden, in the order they were created.</summary>
        Public ReadOnly Property Items As ReadOnlyCollection(Of LayoutControlItem)
            Get
                Return _itemsView
            End Get
        End Property

        ''' <summary>The items on the layout, top to bottom.</summary>
        Public ReadOnly Property VisibleItems As ReadOnlyCollection(Of LayoutControlItem)
            Get
                Return _shownView
            End Get
        End Property

        ''' <summary>The open customization form, or Nothing.</summary>
        Public ReadOnly Property CustomizationForm As LayoutCustomizationForm
            Get
                Return _customizationForm
            End Get
        End Property

        ''' <summary>The open print preview window, or Nothing.</summary>
        Public ReadOnly Property PrintPreviewForm As Form
            Get
                Return _printPreviewForm
            End Get
        End Property

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout(True)
        End Sub

        ' ---- Items on and off the layout ----

        ''' <summary>Called by a new LayoutControlItem: it goes on the layout, at the end.</summary>
        Friend Sub AddItem(ByVal item As LayoutControlItem)
            _items.Add(item)
            item.Caption.ContextMenuStrip = If(_allowCustomizationMenu, _menu, Nothing)
            AddHandler item.Caption.MouseDown, AddressOf Caption_MouseDown
            Controls.Add(item.Caption)
            If item.Control IsNot Nothing Then Controls.Add(item.Control)
            ShowItem(item, Nothing)
        End Sub

        ''' <summary>Takes the item off the layout; it waits in the customization form.</summary>
        Public Sub HideItem(ByVal item As LayoutControlItem)
            If Not item.IsShown Then Return
            item.IsShown = False
            _shown.Remove(item)
            ApplyVisibility(item)
            OnItemsChanged()
        End Sub

        ''' <summary>Puts a hidden item on the layout, after the given item (or at the end).</summary>
        Friend Sub ShowItem(ByVal item As LayoutControlItem, ByVal after As LayoutControlItem)
            If item.IsShown Then Return
            item.IsShown = True
            Dim index As Integer = If(after Is Nothing, -1, _shown.IndexOf(after))
            If index < 0 Then _shown.Add(item) Else _shown.Insert(index + 1, item)
            ApplyVisibility(item)
            OnItemsChanged()
        End Sub

        Private Sub ApplyVisibility(ByVal item As LayoutControlItem)
            item.Caption.Visible = item.IsShown AndAlso item.TextVisible
            If item.Control IsNot Nothing Then item.Control.Visible = item.IsShown
        End Sub

        Private Sub OnItemsChanged()
            PerformLayout()
            Invalidate()
            If _customizationForm IsNot Nothing Then _customizationForm.RefreshLists()
        End Sub

        Friend Sub OnItemChanged(ByVal item As LayoutControlItem)
            ApplyVisibility(item)
            If item.IsShown Then PerformLayout()
            If _customizationForm IsNot Nothing AndAlso Not _restoring Then _customizationForm.RefreshLists()
        End Sub

        Friend Sub OnItemControlChanged(ByVal item As LayoutControlItem, ByVal old As System.Windows.Forms.Control)
            If old IsNot Nothing Then Controls.Remove(old)
            If item.Control IsNot Nothing Then Controls.Add(item.Control)
            OnItemChanged(item)
        End Sub

        ' ---- Arranging ----

        Private ReadOnly Property Margins As Utils.Padding
            Get
                If _root Is Nothing Then Return New Utils.Padding(0, 0, 0, 0)
                Return _root.Spacing
            End Get
        End Property

        Private ReadOnly Property HeaderHeight As Integer
            Get
                If _root Is Nothing OrElse Not _root.TextVisible OrElse _root.Text.Length = 0 Then Return 0
                Return Font.Height + 6
            End Get
        End Property

        ''' <summary>Works out each shown item's row, caption and control areas (unscrolled).</summary>
        Private Sub MeasureRows(ByVal width As Integer)
            Dim margins As Utils.Padding = Me.Margins
            Dim captionWidth As Integer = 0
            For Each item As LayoutControlItem In _shown
                captionWidth = Math.Max(captionWidth, item.CaptionWidth)
            Next
            Dim rowWidth As Integer = Math.Max(150, width - margins.Left - margins.Right)
            Dim y As Integer = margins.Top + HeaderHeight
            For Each item As LayoutControlItem In _shown
                Dim height As Integer = item.RowHeight
                item.RowBounds = New Rectangle(margins.Left, y, rowWidth, height)
                Dim inner As Rectangle = item.RowBounds
                Dim space As Utils.Padding = item.Spacing
                Dim pad As Utils.Padding = item.Padding
                inner = Rectangle.FromLTRB(inner.Left + space.Left + pad.Left, inner.Top + space.Top + pad.Top,
                                           Math.Max(inner.Left + space.Left + pad.Left, inner.Right - space.Right - pad.Right),
                                           Math.Max(inner.Top + space.Top + pad.Top, inner.Bottom - space.Bottom - pad.Bottom))
                If item.TextVisible Then
                    Dim captionHeight As Integer = Math.Min(inner.Height, Math.Max(item.TextSize.Height, item.Caption.Font.Height + 4))
                    item.CaptionBounds = New Rectangle(inner.X, inner.Y, captionWidth, captionHeight)
                    Dim left As Integer = Math.Min(inner.Right, inner.X + captionWidth + CaptionGap)
                    item.ControlBounds = Rectangle.FromLTRB(left, inner.Top, inner.Right, inner.Bottom)
                Else
                    item.CaptionBounds = Rectangle.Empty
                    item.ControlBounds = inner
                End If
                y += height
            Next
            _contentSize = New System.Drawing.Size(rowWidth + margins.Left + margins.Right, y + margins.Bottom)
        End Sub

        ''' <summary>The width rows can take: Mono keeps the scroll bars inside ClientSize, DisplayRectangle leaves them out.</summary>
        Private ReadOnly Property AvailableWidth As Integer
            Get
                Return Math.Min(ClientSize.Width, DisplayRectangle.Width)
            End Get
        End Property

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            Dim width As Integer = AvailableWidth
            MeasureRows(width)
            Dim minSize As New System.Drawing.Size(0, _contentSize.Height)
            If AutoScrollMinSize <> minSize Then AutoScrollMinSize = minSize
            PlaceRows()
            MyBase.OnLayout(levent)
            ' The scroll bar may have come or gone meanwhile.
            If AvailableWidth <> width Then
                MeasureRows(AvailableWidth)
                PlaceRows()
                MyBase.OnLayout(levent)
            End If
        End Sub

        ''' <summary>Moves the shown captions and controls to their rows, scrolled.</summary>
        Private Sub PlaceRows()
            Dim offset As Point = AutoScrollPosition
            For Each item As LayoutControlItem In _shown
                If item.TextVisible Then
                    Dim caption As Rectangle = item.CaptionBounds
                    caption.Offset(offset)
                    item.Caption.Bounds = caption
                End If
                If item.Control IsNot Nothing Then
                    Dim bounds As Rectangle = item.ControlBounds
                    bounds.Offset(offset)
                    item.Control.Bounds = bounds
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If HeaderHeight > 0 Then
                Dim margins As Utils.Padding = Me.Margins
                Dim header As New Rectangle(margins.Left + AutoScrollPosition.X, margins.Top + AutoScrollPosition.Y,
                                            Math.Max(0, ClientSize.Width - margins.Left - margins.Right), HeaderHeight)
                TextRenderer.DrawText(e.Graphics, _root.Text, Font, header, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
        End Sub

        ' ---- Customization ----

        ''' <summary>The shown item whose row contains the point (client coordinates), or Nothing.</summary>
        Private Function ItemAt(ByVal point As Point) As LayoutControlItem
            point.Offset(-AutoScrollPosition.X, -AutoScrollPosition.Y)
            For Each item As LayoutControlItem In _shown
                If item.RowBounds.Contains(point) Then Return item
            Next
            Return Nothing
        End Function

        ''' <summary>Notes the item right-clicked on the layout, for the menu's "Hide Item".</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Button = MouseButtons.Right Then _rightClickedItem = ItemAt(e.Location)
        End Sub

        Private Sub Caption_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Right Then _rightClickedItem = TryCast(DirectCast(sender, Label).Tag, LayoutControlItem)
        End Sub

        ''' <summary>
        ''' Finds the item the menu is for: the caption or row it was opened on (SourceControl), else
        ''' the item last right-clicked, else the row under the mouse pointer.
        ''' </summary>
        Private Sub Menu_Opening(ByVal sender As Object, ByVal e As CancelEventArgs)
            If Not _allowCustomizationMenu Then
                e.Cancel = True
                Return
            End If
            Dim item As LayoutControlItem = Nothing
            Dim source As System.Windows.Forms.Control = _menu.SourceControl
            If source IsNot Nothing AndAlso TypeOf source.Tag Is LayoutControlItem Then
                item = DirectCast(source.Tag, LayoutControlItem)
            ElseIf _rightClickedItem IsNot Nothing Then
                item = _rightClickedItem
            Else
                item = ItemAt(PointToClient(MousePosition))
            End If
            _rightClickedItem = Nothing
            _hideMenuItem.Tag = item
            _hideMenuItem.Enabled = item IsNot Nothing AndAlso item.IsShown
        End Sub

        Private Sub CustomizeMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
            ShowCustomizationForm()
        End Sub

        Private Sub HideMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim item As LayoutControlItem = TryCast(_hideMenuItem.Tag, LayoutControlItem)
            If item IsNot Nothing Then HideItem(item)
        End Sub

        ''' <summary>Opens (or brings forward) the non-modal form listing hidden and shown items.</summary>
        Public Sub ShowCustomizationForm()
            If _customizationForm Is Nothing OrElse _customizationForm.IsDisposed Then
                _customizationForm = New LayoutCustomizationForm(Me)
                AddHandler _customizationForm.FormClosed, AddressOf CustomizationForm_FormClosed
                Dim owner As Form = FindForm()
                If owner IsNot Nothing AndAlso owner.Visible Then
                    _customizationForm.Show(owner)
                Else
                    _customizationForm.Show()
                End If
            Else
                _customizationForm.Activate()
            End If
        End Sub

        ''' <summary>Closes the customization form if it is open.</summary>
        Public Sub HideCustomizationForm()
            Dim form As LayoutCustomizationForm = _customizationForm
            _customizationForm = Nothing
            If form IsNot Nothing AndAlso Not form.IsDisposed Then
                RemoveHandler form.FormClosed, AddressOf CustomizationForm_FormClosed
                form.Close()
                form.Dispose()
            End If
        End Sub

        Private Sub CustomizationForm_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
            If sender Is _customizationForm Then _customizationForm = Nothing
        End Sub

        ' ---- Saving and restoring ----

        ''' <summary>Writes every item's name, whether it is shown, its place and size, as XML. The stream stays open.</summary>
        Public Sub SaveLayoutToStream(ByVal stream As IO.Stream)
            Dim settings As New XmlWriterSettings()
            settings.Encoding = New Text.UTF8Encoding(False)
            settings.Indent = True
            settings.CloseOutput = False
            Using writer As XmlWriter = XmlWriter.Create(stream, settings)
                writer.WriteStartElement("LayoutControl")
                writer.WriteAttributeString("Version", "1")
                For Each item As LayoutControlItem In _items
                    writer.WriteStartElement("Item")
                    writer.WriteAttributeString("Name", item.Name)
                    writer.WriteAttributeString("Visible", XmlConvert.ToString(item.IsShown))
                    writer.WriteAttributeString("Order", XmlConvert.ToString(_shown.IndexOf(item)))
                    writer.WriteAttributeString("Width", XmlConvert.ToString(item.Size.Width))
                    writer.WriteAttributeString("Height", XmlConvert.ToString(item.Size.Height))
                    writer.WriteEndElement()
                Next
                writer.WriteEndElement()
            End Using
        End Sub

        ''' <summary>
        ''' Reads a layout written by SaveLayoutToStream: the items it names are shown or hidden and
        ''' sized as saved, the shown ones in the saved order. Names this layout does not have are
        ''' ignored; items the stream does not name keep their state, after the restored ones.
        ''' The stream is read to its end and left open.
        ''' </summary>
        Public Sub RestoreLayoutFromStream(ByVal stream As IO.Stream)
            Dim document As New XmlDocument()
            Dim settings As New XmlReaderSettings()
            settings.CloseInput = False
            Using reader As XmlReader = XmlReader.Create(stream, settings)
                document.Load(reader)
            End Using
            Dim byName As New Dictionary(Of String, LayoutControlItem)
            For Each item As LayoutControlItem In _items
                If Not byName.ContainsKey(item.Name) Then byName.Add(item.Name, item)
            Next
            Dim restored As New List(Of KeyValuePair(Of Integer, LayoutControlItem))
            Dim named As New HashSet(Of LayoutControlItem)
            _restoring = True
            SuspendLayout()
            Try
                For Each element As XmlElement In document.DocumentElement.SelectNodes("Item")
                    Dim item As LayoutControlItem = Nothing
                    If Not byName.TryGetValue(element.GetAttribute("Name"), item) OrElse named.Contains(item) Then Continue For
                    named.Add(item)
                    Dim width As String = element.GetAttribute("Width")
                    Dim height As String = element.GetAttribute("Height")
                    If width.Length > 0 AndAlso height.Length > 0 Then
                        item.Size = New System.Drawing.Size(XmlConvert.ToInt32(width), XmlConvert.ToInt32(height))
                    End If
                    Dim visible As String = element.GetAttribute("Visible")
                    If visible.Length > 0 AndAlso XmlConvert.ToBoolean(visible) Then
                        Dim order As String = element.GetAttribute("Order")
                        restored.Add(New KeyValuePair(Of Integer, LayoutControlItem)(If(order.Length > 0, XmlConvert.ToInt32(order), Integer.MaxValue), item))
                    End If
                Next
                Dim kept As New List(Of LayoutControlItem)
                For Each item As LayoutControlItem In _shown
                    If Not named.Contains(item) Then kept.Add(item)
                Next
                _shown.Clear()
                ' OrderBy is stable: equal orders keep their order in the stream.
                For Each pair As KeyValuePair(Of Integer, LayoutControlItem) In restored.OrderBy(Function(p) p.Key)
                    _shown.Add(pair.Value)
                Next
                _shown.AddRange(kept)
                For Each item As LayoutControlItem In _items
                    item.IsShown = _shown.Contains(item)
                    ApplyVisibility(item)
                Next
            Finally
                _restoring = False
                ResumeLayout(False)
            End Try
            OnItemsChanged()
        End Sub

        ' ---- Print preview ----

        ''' <summary>
        ''' Shows the layout as a picture in a preview window of its own (printing needs a printer,
        ''' which the machine may not have): every shown item's caption and value, scrolled or not.
        ''' </summary>
        Public Sub ShowPrintPreview()
            Dim picture As Bitmap = RenderLayout()
            If _printPreviewForm IsNot Nothing AndAlso Not _printPreviewForm.IsDisposed Then _printPreviewForm.Close()
            Dim form As New Form()
            form.Text = "Print Preview"
            form.ShowInTaskbar = False
            form.StartPosition = FormStartPosition.CenterScreen
            form.ClientSize = New System.Drawing.Size(Math.Min(picture.Width + 24, 900), Math.Min(picture.Height + 24, 700))
            Dim scroller As New Panel()
            scroller.Dock = DockStyle.Fill
            scroller.AutoScroll = True
            scroller.BackColor = SystemColors.AppWorkspace
            Dim box As New PictureBox()
            box.Name = "PreviewPicture"
            box.SizeMode = PictureBoxSizeMode.AutoSize
            box.Location = New Point(8, 8)
            box.Image = picture
            scroller.Controls.Add(box)
            form.Controls.Add(scroller)
            AddHandler form.FormClosed, Sub(s, e)
                                            box.Image = Nothing
                                            picture.Dispose()
                                            If _printPreviewForm Is form Then _printPreviewForm = Nothing
                                        End Sub
            _printPreviewForm = form
            Dim owner As Form = FindForm()
            If owner IsNot Nothing AndAlso owner.Visible Then form.Show(owner) Else form.Show()
        End Sub

        ''' <summary>Draws the shown items on a white page as wide as the layout.</summary>
        Private Function RenderLayout() As Bitmap
            MeasureRows(Math.Max(ClientSize.Width, 300))
            Dim page As New Bitmap(Math.Max(1, _contentSize.Width), Math.Max(1, _contentSize.Height))
            Using g As Graphics = Graphics.FromImage(page)
                g.Clear(Color.White)
                If HeaderHeight > 0 Then
                    Dim margins As Utils.Padding = Me.Margins
                    TextRenderer.DrawText(g, _root.Text, Font, New Rectangle(margins.Left, margins.Top, _contentSize.Width, HeaderHeight),
                                          Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
                End If
                For Each item As LayoutControlItem In _shown
                    If item.TextVisible Then
                        TextRenderer.DrawText(g, item.Text, item.Caption.Font, item.CaptionBounds, Color.Black,
                                              TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                    End If
                    DrawValue(g, item)
                Next
            End Using
            PerformLayout()
            Return page
        End Function

        Private Shared Sub DrawValue(ByVal g As Graphics, ByVal item As LayoutControlItem)
            Dim bounds As Rectangle = item.ControlBounds
            If bounds.Width <= 1 OrElse bounds.Height <= 1 Then Return
            Dim picture As DevExpress.XtraEditors.PictureEdit = TryCast(item.Control, DevExpress.XtraEditors.PictureEdit)
            If picture IsNot Nothing AndAlso picture.Image IsNot Nothing Then
                g.DrawImage(picture.Image, picture.PictureBounds(Rectangle.Inflate(bounds, -1, -1)))
            Else
                Dim text As String
                Dim editor As DevExpress.XtraEditors.BaseEdit = TryCast(item.Control, DevExpress.XtraEditors.BaseEdit)
                If editor IsNot Nothing Then
                    text = editor.GetDisplayText()
                ElseIf item.Control IsNot Nothing Then
                    text = item.Control.Text
                Else
                    text = ""
                End If
                Dim flags As TextFormatFlags = TextFormatFlags.Left Or TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
                If Not TypeOf item.Control Is DevExpress.XtraEditors.MemoEdit Then flags = flags Or TextFormatFlags.VerticalCenter
                TextRenderer.DrawText(g, text, item.Caption.Font, Rectangle.Inflate(bounds, -3, -1), Color.Black, flags)
            End If
            g.DrawRectangle(Pens.Gray, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                HideCustomizationForm()
                If _printPreviewForm IsNot Nothing AndAlso Not _printPreviewForm.IsDisposed Then _printPreviewForm.Close()
                _menu.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
