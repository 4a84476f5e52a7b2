' Stand-in for DevExpress.XtraEditors.TextEdit, the DevExpress text editor: a TextBox whose text is
' the bindable EditValue. Editors built on it (CalcEdit, DateEdit, MemoEdit) change how text and
' value are converted.
Namespace DevExpress.XtraEditors
    Public Class TextEdit
        Inherits BaseEdit

        ''' <summary>The box the user types in.</summary>
        Friend ReadOnly Box As New TextBox()
        Private _showing As Boolean

        Public Sub New()
            Box.Dock = DockStyle.Fill
            AddHandler Box.TextChanged, AddressOf Box_TextChanged
            AddHandler Box.Enter, Sub(sender, e) Box_EnterOrLeave(True)
            AddHandler Box.Leave, Sub(sender, e) Box_EnterOrLeave(False)
            AddHandler Box.KeyDown, AddressOf Box_KeyDown
            Controls.Add(Box)
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As System.Drawing.Size
            Get
                Return New System.Drawing.Size(100, 20)
            End Get
        End Property

        ''' <summary>Whether each change of the text is taken at once (else on leaving or Enter).</summary>
        Friend Overridable ReadOnly Property TakesTextWhileTyping As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>Reads a value from the text; False when the text is not (yet) a valid value.</summary>
        Friend Overridable Function TryParseText(ByVal text As String, ByRef value As Object) As Boolean
            value = text
            Return True
        End Function

        ''' <summary>The text shown for the current value, given whether the editor has the focus.</summary>
        Friend Overridable Function FormatValue(ByVal editing As Boolean) As String
            Return GetDisplayText()
        End Function

        Friend Overrides Sub ShowEditValue()
            ShowText(Box.Focused)
        End Sub

        Private Sub ShowText(ByVal editing As Boolean)
            _showing = True
            Try
                Box.Text = FormatValue(editing)
            Finally
                _showing = False
            End Try
        End Sub

        Private Sub TakeText()
            Dim value As Object = Nothing
            If TryParseText(Box.Text, value) Then SetEditValueFromUser(value)
        End Sub

        Private Sub Box_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _showing OrElse Not TakesTextWhileTyping Then Return
            TakeText()
        End Sub

        Private Sub Box_EnterOrLeave(ByVal entering As Boolean)
            If Not TakesTextWhileTyping Then TakeText()
            ' Shows the value again: the edit format on entering, the display format on leaving
            ' (the box still has the focus while it raises Leave).
            ShowText(entering)
        End Sub

        Private Sub Box_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter AndAlso Not Box.Multiline AndAlso Not TakesTextWhileTyping Then
                TakeText()
                ShowEditValue()
            End If
        End Sub
    End Class
End Namespace
