' Creates DevExpress editors and registers each one as a hidden item of a LayoutControl, so the
' user can place it later from the customization form. Each factory builds an editor, mostly ties
' it to the layout's style, and passes it to AddControl. AddControl wraps the editor in a
' LayoutControlItem, sets its caption and sizing, and then hides it. The currency, percentage,
' decimal and number boxes all start from CalcEdit and differ only in mask and null text.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Public Class LayoutItem

    Protected Layout As LayoutControl

    Public Sub New(ByVal layoutControl As LayoutControl)
        Layout = layoutControl
    End Sub

    Public Sub AddControl(ByVal item As Control, ByVal ItemName As String)

        Dim uItem As New LayoutControlItem(Layout, item)

        Try
            ' The control name is the caption with its spaces removed, for example "Date3 Field"
            ' becomes "Date3Field". The item name and caption keep the spaces.
            item.Name = ItemName.Replace(" ", String.Empty)
            uItem.Control = item
            uItem.Name = ItemName
            uItem.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
            ' Every item starts at the same 731x31 size with a 50x20 caption area, whatever the
            ' editor.
            uItem.Size = New Size(731, 31)
            uItem.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
            uItem.Text = ItemName
            uItem.TextSize = New Size(50, 20)
            uItem.TextVisible = True
            uItem.ShowInCustomizationForm = True
            ' Hiding keeps the item out of the visible layout. ShowInCustomizationForm lets the
            ' user drag it in from the customization form.
            Layout.HideItem(uItem)
        Catch ex As Exception
            ' Setup errors are shown in a message box and not rethrown, so the factory still
            ' returns the editor to its caller.
            XtraMessageBox.Show(ex.ToString, "Script Layout Error")
        Finally
            uItem = Nothing
        End Try

    End Sub

    Public Function TextBox(ByVal name As String) As DevExpress.XtraEditors.TextEdit

        Dim text As New TextEdit
        text.StyleController = Layout
        AddControl(text, name)
        Return text

    End Function

    Public Function CalcEdit(ByVal name As String) As DevExpress.XtraEditors.CalcEdit

        Dim calc As New CalcEdit
        calc.StyleController = Layout
        AddControl(calc, name)
        Return calc

    End Function

    Public Function CurrencyTextBox(ByVal name As String) As DevExpress.XtraEditors.CalcEdit

        Dim calc As CalcEdit = CalcEdit(name)
        ' Using the mask as the display format keeps values formatted even when the editor is not
        ' being edited. "c2" shows currency with two decimals, and NullText shows "0.00" while the
        ' value is empty.
        calc.Properties.Mask.EditMask = "c2"
        calc.Properties.Mask.UseMaskAsDisplayFormat = True
        calc.Properties.NullText = "0.00"
        Return calc

    End Function

    Public Function PercentageTextBox(ByVal name As String) As DevExpress.XtraEditors.CalcEdit

        Dim calc As CalcEdit = CalcEdit(name)
        calc.Properties.Mask.EditMask = "p"
        calc.Properties.Mask.UseMaskAsDisplayFormat = True
        calc.Properties.NullText = "0"
        Return calc

    End Function

    Public Function DecimalTextBox(ByVal name As String) As DevExpress.XtraEditors.CalcEdit

        Dim calc As CalcEdit = CalcEdit(name)
        calc.Properties.Mask.EditMask = "n2"
        calc.Properties.Mask.UseMaskAsDisplayFormat = True
        calc.Properties.NullText = "0.00"
        Return calc

    End Function

    Public Function NumberTextBox(ByVal name As String) As DevExpress.XtraEditors.CalcEdit

        Dim calc As CalcEdit = CalcEdit(name)
        calc.Properties.Mask.EditMask = "n0"
        calc.Properties.Mask.UseMaskAsDisplayFormat = True
        calc.Properties.NullText = "0"
        Return calc

    End Function

    Public Function DateBox(ByVal name As String) As DevExpress.XtraEditors.DateEdit

        Dim dateEdit As New DateEdit
        dateEdit.EditValue = Nothing
        ' Adds a Clear button next to the drop-down so the user can reset the date back to empty.
        dateEdit.Properties.Buttons.AddRange(New EditorButton() {New EditorButton(ButtonPredefines.Clear)})
        dateEdit.StyleController = Layout
        dateEdit.Name = name.Replace(" ", String.Empty)
        AddControl(dateEdit, name)
        Return dateEdit

    End Function

    Public Function MemoBox(ByVal name As String) As DevExpress.XtraEditors.MemoEdit

        Dim memo As New MemoEdit
        memo.Size = New System.Drawing.Size(243, 100)
        memo.StyleController = Layout
        memo.Name = name.Replace(" ", String.Empty)
        AddControl(memo, name)
        Return memo

    End Function

    Public Function PictureBox(ByVal name As String) As DevExpress.XtraEditors.PictureEdit

        Dim picture As New PictureEdit
        ' Squeeze shrinks larger images to fit the editor and shows smaller images at their own
        ' size.
        picture.Properties.SizeMode = PictureSizeMode.Squeeze
        picture.Name = name.Replace(" ", String.Empty)
        AddControl(picture, name)
        Return picture

    End Function

End Class
