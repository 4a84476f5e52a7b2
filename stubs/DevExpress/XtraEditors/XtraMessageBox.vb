' Stand-in for DevExpress.XtraEditors.XtraMessageBox, the message box of the DevExpress WinForms
' suite, which no registry serves. It shows a plain WinForms MessageBox.
Namespace DevExpress.XtraEditors
    Public NotInheritable Class XtraMessageBox
        ''' <summary>
        ''' When a test sets this, Show opens no window: it records the message in Shown and answers
        ''' with this value, so no test waits on a modal box.
        ''' </summary>
        Public Shared TestAnswer As DialogResult? = Nothing
        Public Shared ReadOnly Shown As New List(Of String)

        Private Sub New()
        End Sub

        Public Shared Function Show(ByVal text As String) As DialogResult
            Return Show(text, "", MessageBoxButtons.OK)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
            Return Show(text, caption, MessageBoxButtons.OK)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
            If TestAnswer.HasValue Then
                Shown.Add(caption & ": " & text)
                Return TestAnswer.Value
            End If
            Return MessageBox.Show(text, caption, buttons)
        End Function
    End Class
End Namespace
