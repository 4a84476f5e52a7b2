' Stand-in for DevExpress.XtraEditors.PictureEdit, the DevExpress picture editor. EditValue is the
' picture as stored bytes (Byte(), as read from the database) or an Image; it is drawn fitted by
' Properties.SizeMode (Squeeze: shrunk to fit keeping proportions, never enlarged). With
' Properties.ShowMenu, right-clicking offers "Load..." (a file's bytes become EditValue) and "Clear".
Namespace DevExpress.XtraEditors
    Public Class PictureEdit
        Inherits BaseEdit

        Private ReadOnly _properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
        Private _picture As Image
        Private _ownsPicture As Boolean
        Private _menu As ContextMenuStrip

        Public Sub New()
            Me.New(New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit())
        End Sub

        ''' <summary>Makes an editor that uses shared settings (the ribbon's picture items do).</summary>
        Friend Sub New(ByVal properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit)
            _properties = properties
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = SystemColors.Window
            AddHandler _properties.PropertiesChanged, AddressOf Properties_Changed
        End Sub

        Public ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
            Get
                Return _properties
            End Get
        End Property

        Protected Overrides ReadOnly Property DefaultSize As System.Drawing.Size
            Get
                Return New System.Drawing.Size(100, 96)
            End Get
        End Property

        ''' <summary>The picture being shown (decoded from EditValue), or Nothing.</summary>
        Public ReadOnly Property Image As Image
            Get
                Return _picture
            End Get
        End Property

        Friend Overrides Sub ShowEditValue()
            Dim old As Image = _picture
            Dim ownedOld As Boolean = _ownsPicture
            _picture = EditValues.ToImage(EditValue, _ownsPicture)
            If ownedOld AndAlso old IsNot Nothing Then old.Dispose()
            Invalidate()
        End Sub

        Friend Overrides Function GetDisplayText() As String
            If _picture Is Nothing Then Return _properties.NullText
            Return ""
        End Function

        ''' <summary>Where the picture goes inside the given area.</summary>
        Friend Function PictureBounds(ByVal area As Rectangle) As Rectangle
            If _picture Is Nothing Then Return Rectangle.Empty
            ' Properties.SizeMode is not read here, so the picture is always squeezed. DevExpress
            ' also clips, stretches or zooms it according to SizeMode.
            Return EditValues.SqueezeBounds(_picture.Size, area)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim area As New Rectangle(1, 1, ClientSize.Width - 2, ClientSize.Height - 2)
            If _picture IsNot Nothing Then
                e.Graphics.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                e.Graphics.DrawImage(_picture, PictureBounds(area))
            ElseIf _properties.NullText.Length > 0 Then
                TextRenderer.DrawText(e.Graphics, _properties.NullText, Font, area, SystemColors.GrayText,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If e.Button <> MouseButtons.Right OrElse Not _properties.ShowMenu Then Return
            If _menu Is Nothing Then
                _menu = New ContextMenuStrip()
                ' This menu offers only Load and Clear. The DevExpress picture menu also has Cut,
                ' Copy, Paste and Save.
                _menu.Items.Add("Load...", Nothing, AddressOf Load_Click)
                _menu.Items.Add("Clear", Nothing, AddressOf Clear_Click)
            End If
            _menu.Show(Me, e.Location)
        End Sub

        Private Sub Load_Click(ByVal sender As Object, ByVal e As EventArgs)
            Using dialog As New OpenFileDialog()
                dialog.Filter = "Pictures|*.png;*.jpg;*.jpeg;*.gif;*.bmp|All files|*.*"
                If dialog.ShowDialog(FindForm()) = DialogResult.OK Then
                    EditValue = IO.File.ReadAllBytes(dialog.FileName)
                End If
            End Using
        End Sub

        Private Sub Clear_Click(ByVal sender As Object, ByVal e As EventArgs)
            EditValue = Nothing
        End Sub

        Private Sub Properties_Changed(ByVal sender As Object, ByVal e As EventArgs)
            Invalidate()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                RemoveHandler _properties.PropertiesChanged, AddressOf Properties_Changed
                If _ownsPicture AndAlso _picture IsNot Nothing Then _picture.Dispose()
                _picture = Nothing
                If _menu IsNot Nothing Then _menu.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
