Imports Bell_Write.My

Public Class StartAndSearchTests
    <Fact>
    Sub StartShowsTheMainFormWithItsMenusAndToolbar()
        Ui.Run(Sub()
                   ' The values are filled in by the timer and checked only after app.Run returns,
                   ' because Run blocks while the form is open.
                   Dim shown As Form = Nothing, main As Bell_Write.Form1 = Nothing, menus As String() = Nothing, buttons As Integer
                   ' The timer ticks inside the application's message loop once the startup form
                   ' is up, and it disposes itself so it acts once.
                   Dim timer As New Timer With {.Interval = 50}
                   AddHandler timer.Tick, Sub()
                                              timer.Dispose()
                                              main = MyProject.Forms.Form1
                                              ' Single requires exactly one visible form, and the
                                              ' Same assertion then requires it to be the My.Forms
                                              ' default Form1.
                                              shown = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
                                              menus = shown.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()
                                              buttons = main.ToolStrip1.Items.Count
                                              shown.Close()
                                          End Sub
                   timer.Start()
                   ' The test relies on closing the shown form to end the application's loop and
                   ' let Run return.
                   Dim app As New MyApplication()
                   app.Run(New String() {})
                   Assert.Same(main, shown)
                   Assert.Equal({"File", "Text basics", "Text style", "Write", "Help"}, menus)
                   ' Items.Count counts every item on the toolbar, separators included.
                   Assert.Equal(18, buttons)
               End Sub)
    End Sub

    <Fact>
    Sub SearchFindsEachOccurrenceInTurn()
        Ui.Run(Sub()
                   Dim main = Ui.Main()
                   main.RichTextBox1.Text = "one word, two words"
                   ' Visible is checked right after the click returns, so ToolStripButton5 must
                   ' show Dialog1 without waiting on it.
                   main.ToolStripButton5.PerformClick()
                   Dim search = MyProject.Forms.Dialog1
                   Assert.True(search.Visible)
                   search.TextBox1.Text = "word"
                   search.Find_Button.PerformClick()
                   ' In "one word, two words" the first "word" is at 4; the next search starts at
                   ' 4 + 4 = 8 and finds "word" inside "words" at 14.
                   Assert.Equal({4, 4}, {main.RichTextBox1.SelectionStart, main.RichTextBox1.SelectionLength})
                   search.Find_Button.PerformClick()
                   Assert.Equal({14, 4}, {main.RichTextBox1.SelectionStart, main.RichTextBox1.SelectionLength})
                   main.RichTextBox1.Text = "hello"
                   ' "LO" must match the end of "hello" at 3, length 2, even though the case
                   ' differs.
                   search.TextBox1.Text = "LO"
                   search.Find_Button.PerformClick()
                   Assert.Equal({3, 2}, {main.RichTextBox1.SelectionStart, main.RichTextBox1.SelectionLength})
               End Sub)
    End Sub

    <Fact>
    Sub SearchReportsAnAbsentWordAndSelectsNothing()
        Ui.Run(Sub()
                   Dim main = Ui.Main()
                   main.RichTextBox1.Text = "one word"
                   ' The menu item opens the same default Dialog1 as the toolbar button.
                   main.SearchTextInTheDocumentToolStripMenuItem.PerformClick()
                   Dim search = MyProject.Forms.Dialog1
                   search.TextBox1.Text = "absent"
                   Dim report As String = Nothing
                   ' The not-found message box is modal, so its answer is queued before the click.
                   Ui.Answer(Sub(box)
                                 report = Ui.Message(box)
                                 box.Close()
                             End Sub)
                   search.Find_Button.PerformClick()
                   Assert.Contains("absent", report)
                   Assert.Equal(0, main.RichTextBox1.SelectionLength)
                   ' Close_Button closes the dialog, which must leave it hidden.
                   search.Close_Button.PerformClick()
                   Assert.False(search.Visible)
               End Sub)
    End Sub
End Class
