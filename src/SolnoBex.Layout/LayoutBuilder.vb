' Builds a fixed set of DevExpress editors for one layout control and keeps each editor in a
' Hashtable under a key made from its kind and index. The constructor creates a single LayoutItem,
' which makes every editor. SetFields asks that LayoutItem for text, number, currency, percentage,
' date, decimal, memo and picture fields in turn, 330 in all.
Imports SD.LLBLGen.Pro.ORMSupportClasses

Public Class LayoutBuilder
    ''' <summary>
    ''' Keys such as "Text1" or "Date40" map to the editor returned by the matching LayoutItem
    ''' factory.
    ''' </summary>
    Public Controls As New Hashtable
    Dim uLayout As DevExpress.XtraLayout.LayoutControl
    Dim item As LayoutItem
    Public Sub New(ByVal layout As DevExpress.XtraLayout.LayoutControl)
        uLayout = layout
        item = New LayoutItem(uLayout)
    End Sub

    ''' <summary>
    ''' Hashtable.Add throws on a duplicate key, so a second call on the same instance fails at
    ''' "Text1". The caption passes " Field" through, so "Memo3 Field" becomes control name
    ''' "Memo3Field".
    ''' </summary>
    Public Sub SetFields()
        Dim i As Integer = 0
        For i = 1 To 90
            Controls.Add("Text" & i.ToString, item.TextBox("Text" & i.ToString & " Field"))
        Next

        For i = 1 To 40
            Controls.Add("Number" & i.ToString, item.NumberTextBox("Number" & i.ToString & " Field"))
        Next

        For i = 1 To 40
            Controls.Add("Currency" & i.ToString, item.CurrencyTextBox("Currency" & i.ToString & " Field"))
        Next

        For i = 1 To 40
            Controls.Add("Percentage" & i.ToString, item.PercentageTextBox("Percentage" & i.ToString & " Field"))
        Next

        For i = 1 To 40
            Controls.Add("Date" & i.ToString, item.DateBox("Date" & i.ToString & " Field"))
        Next

        For i = 1 To 40
            Controls.Add("Decimal" & i.ToString, item.DecimalTextBox("Decimal" & i.ToString & " Field"))
        Next

        For i = 1 To 20
            Controls.Add("Memo" & i.ToString, item.MemoBox("Memo" & i.ToString & " Field"))
        Next

        For i = 1 To 20
            Controls.Add("Picture" & i.ToString, item.PictureBox("Picture" & i.ToString & " Field"))
        Next

    End Sub
End Class
