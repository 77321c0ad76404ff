Public Class Dialog1

    Private Sub Find_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Find_Button.Click
        With Form1.RichTextBox1
            ' The search starts after the current selection, so the next click finds the next match.
            Dim index As Integer = .Find(TextBox1.Text, .SelectionStart + .SelectionLength, RichTextBoxFinds.None)
            If index < 0 Then
                MessageBox.Show("""" & TextBox1.Text & """ was not found.", Me.Text)
            Else
                ' Mono's Find returns the index without moving the selection, so the match is selected here.
                .Select(index, TextBox1.Text.Length)
            End If
        End With
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Me.Close()
    End Sub

End Class
