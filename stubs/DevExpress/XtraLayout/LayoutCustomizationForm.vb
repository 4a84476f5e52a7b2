' Stand-in for the customization form of DevExpress.XtraLayout.LayoutControl: a non-modal window
' listing the hidden items (those with ShowInCustomizationForm) and the items on the layout.
' "Add to Layout" or a double-click puts the selected hidden items on the layout, after the item
' selected in the layout list (else at the end); "Hide Item" or a double-click takes the selected
' layout items off again.
Namespace DevExpress.XtraLayout
    ''' <summary>
    ''' In this stub, items move between the lists only through the two buttons or a double-click,
    ''' and a shown item goes after the last selected layout item. The DevExpress customization form
    ''' instead lets the user drag hidden items onto the layout at the drop position and drag layout
    ''' items back to hide them.
    ''' </summary>
    Public NotInheritable Class LayoutCustomizationForm
        Inherits Form

        Private ReadOnly _layout As LayoutControl
        Private ReadOnly _hiddenItemsList As New ListBox()
        Private ReadOnly _layoutItemsList As New ListBox()
        Private ReadOnly _showItemButton As New Button()
        Private ReadOnly _hideItemButton As New Button()
        Private _refreshing As Boolean

        Friend Sub New(ByVal layout As LayoutControl)
            _layout = layout
            Text = "Customization"
            FormBorderStyle = FormBorderStyle.SizableToolWindow
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New System.Drawing.Size(420, 360)

            _hiddenItemsList.Name = "HiddenItemsList"
            _layoutItemsList.Name = "LayoutItemsList"
            For Each list As ListBox In {_hiddenItemsList, _layoutItemsList}
                list.Dock = DockStyle.Fill
                list.IntegralHeight = False
                list.SelectionMode = SelectionMode.MultiExtended
                AddHandler list.SelectedIndexChanged, AddressOf List_SelectedIndexChanged
            Next
            AddHandler _hiddenItemsList.DoubleClick, AddressOf ShowItemButton_Click
            AddHandler _layoutItemsList.DoubleClick, AddressOf HideItemButton_Click

            _showItemButton.Name = "ShowItemButton"
            _showItemButton.Text = "Add to Layout"
            _hideItemButton.Name = "HideItemButton"
            _hideItemButton.Text = "Hide Item"
            For Each button As Button In {_showItemButton, _hideItemButton}
                button.AutoSize = True
            Next
            AddHandler _showItemButton.Click, AddressOf ShowItemButton_Click
            AddHandler _hideItemButton.Click, AddressOf HideItemButton_Click

            Dim hiddenPanel As Panel = MakeListPanel("Hidden Items", _hiddenItemsList)
            hiddenPanel.Dock = DockStyle.Left
            hiddenPanel.Width = 205
            Dim layoutPanel As Panel = MakeListPanel("Layout Items", _layoutItemsList)
            layoutPanel.Dock = DockStyle.Fill
            Dim buttons As New FlowLayoutPanel()
            buttons.Dock = DockStyle.Bottom
            buttons.Height = 34
            buttons.Controls.Add(_showItemButton)
            buttons.Controls.Add(_hideItemButton)
            Controls.Add(layoutPanel)
            Controls.Add(hiddenPanel)
            Controls.Add(buttons)

            RefreshLists()
        End Sub

        ''' <summary>The hidden items that can be put on the layout.</summary>
        Public ReadOnly Property HiddenItemsList As ListBox
            Get
                Return _hiddenItemsList
            End Get
        End Property

        ''' <summary>The items on the layout, top to bottom.</summary>
        Public ReadOnly Property LayoutItemsList As ListBox
            Get
                Return _layoutItemsList
            End Get
        End Property

        ''' <summary>Puts the selected hidden items on the layout.</summary>
        Public ReadOnly Property ShowItemButton As Button
            Get
                Return _showItemButton
            End Get
        End Property

        ''' <summary>Takes the selected layout items off the layout.</summary>
        Public ReadOnly Property HideItemButton As Button
            Get
                Return _hideItemButton
            End Get
        End Property

        Private Shared Function MakeListPanel(ByVal title As String, ByVal list As ListBox) As Panel
            Dim panel As New Panel()
            panel.Padding = New System.Windows.Forms.Padding(4)
            Dim label As New Label()
            label.Text = title
            label.Dock = DockStyle.Top
            label.Height = 20
            panel.Controls.Add(list)
            panel.Controls.Add(label)
            Return panel
        End Function

        ''' <summary>Fills both lists from the layout, keeping what was selected.</summary>
        Friend Sub RefreshLists()
            _refreshing = True
            Try
                Dim hidden As New List(Of LayoutControlItem)
                For Each item As LayoutControlItem In _layout.Items
                    If Not item.IsShown AndAlso item.ShowInCustomizationForm Then hidden.Add(item)
                Next
                Fill(_hiddenItemsList, hidden)
                Fill(_layoutItemsList, _layout.VisibleItems)
            Finally
                _refreshing = False
            End Try
            UpdateButtons()
        End Sub

        Private Shared Sub Fill(ByVal list As ListBox, ByVal items As IList(Of LayoutControlItem))
            Dim selected As New HashSet(Of Object)(list.SelectedItems.Cast(Of Object)())
            list.BeginUpdate()
            Try
                list.Items.Clear()
                For Each item As LayoutControlItem In items
                    list.Items.Add(item)
                Next
                For i As Integer = 0 To list.Items.Count - 1
                    If selected.Contains(list.Items(i)) Then list.SetSelected(i, True)
                Next
            Finally
                list.EndUpdate()
            End Try
        End Sub

        Private Sub UpdateButtons()
            _showItemButton.Enabled = _hiddenItemsList.SelectedItems.Count > 0
            _hideItemButton.Enabled = _layoutItemsList.SelectedItems.Count > 0
        End Sub

        Private Sub List_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not _refreshing Then UpdateButtons()
        End Sub

        Private Sub ShowItemButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim after As LayoutControlItem = Nothing
            If _layoutItemsList.SelectedItems.Count > 0 Then
                after = DirectCast(_layoutItemsList.SelectedItems(_layoutItemsList.SelectedItems.Count - 1), LayoutControlItem)
            End If
            Dim chosen As LayoutControlItem() = _hiddenItemsList.SelectedItems.Cast(Of LayoutControlItem)().ToArray()
            _hiddenItemsList.ClearSelected()
            For Each item As LayoutControlItem In chosen
                _layout.ShowItem(item, after)
                after = item
            Next
        End Sub

        Private Sub HideItemButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            Dim chosen As LayoutControlItem() = _layoutItemsList.SelectedItems.Cast(Of LayoutControlItem)().ToArray()
            _layoutItemsList.ClearSelected()
            For Each item As LayoutControlItem In chosen
                _layout.HideItem(item)
            Next
        End Sub
    End Class
End Namespace
