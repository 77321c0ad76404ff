Public Class Dialog1

    Private Sub Find_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Find_Button.Click
        With Form1.RichTextBox1
            ' The search starts after the current selection, so the next click finds the next match.
            ' Mono's Find misses a match that starts inside a partial one ("lo" in "hello"), so the text
            ' is searched here, ignoring case as Find does.
            Dim index As Integer = .Text.IndexOf(TextBox1.Text, .SelectionStart + .SelectionLength, StringComparison.CurrentCultureIgnoreCase)
            If index < 0 Then
                MessageBox.Show("""" & TextBox1.Text & """ was not found.", Me.Text)
            Else
                .Select(index, TextBox1.Text.Length)
            End If
        End With
    End Sub

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Me.Close()
    End Sub

End Class
