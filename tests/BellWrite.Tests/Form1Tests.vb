Imports System.IO
Imports System.Reflection

Public Class Form1Tests
    ''' <summary>
    ''' Single throws when no item or more than one item has the caption, so a renamed or duplicated
    ''' caption fails the test here rather than clicking the wrong item.
    ''' </summary>
    Private Shared Function Captioned(items As ToolStripItemCollection, caption As String) As ToolStripItem
        Return items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = caption)
    End Function

    <Fact>
    Sub SaveAndOpenKeepRichTextAndPlainText()
        Ui.Run(Sub()
                   Dim main = Ui.Main(), box = main.RichTextBox1
                   ' A new folder with a random name under the temp path keeps files from earlier
                   ' runs out of the way.
                   Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
                   box.Text = "Hello"
                   box.SelectAll()
                   box.SelectionFont = New Font(box.SelectionFont, FontStyle.Bold)
                   box.SelectionColor = Color.Red
                   ' The answer is queued before the click because the file dialog is modal and
                   ' PerformClick returns only after it closes; the second argument picks the
                   ' dialog's filter, counted from 1.
                   Ui.ChooseFile(Path.Combine(folder, "rich.bwd"), 1)
                   main.SaveToolStripMenuItem.PerformClick()
                   box.Clear()
                   Ui.ChooseFile(Path.Combine(folder, "rich.bwd"), 1)
                   main.OpenToolStripMenuItem.PerformClick()
                   ' TrimEnd allows for a line end that the reloaded text may carry after the
                   ' word.
                   Assert.Equal("Hello", box.Text.TrimEnd())
                   ' Selecting the five letters makes SelectionFont and SelectionColor report the
                   ' formatting that came back from the file.
                   box.Select(0, 5)
                   Assert.True(box.SelectionFont.Bold)
                   ' ToArgb compares colour values: a named Color and the same colour read back
                   ' from the box are not equal as Color values.
                   Assert.Equal(Color.Red.ToArgb(), box.SelectionColor.ToArgb())

                   box.Text = "plain words"
                   Ui.ChooseFile(Path.Combine(folder, "plain.txt"), 3)
                   ' ToolStripButton2 and ToolStripButton1 are used as Save and Open here, and
                   ' with filter 3 the file must hold exactly the box text, with no markup around
                   ' it.
                   main.ToolStripButton2.PerformClick()
                   Assert.Equal("plain words", File.ReadAllText(Path.Combine(folder, "plain.txt")))
                   box.Clear()
                   Ui.ChooseFile(Path.Combine(folder, "plain.txt"), 3)
                   main.ToolStripButton1.PerformClick()
                   Assert.Equal("plain words", box.Text)

                   ' The file has an .rtf name but holds only plain words, and opening it with
                   ' filter 2 must still show them.
                   File.WriteAllText(Path.Combine(folder, "words.rtf"), "only words")
                   Ui.ChooseFile(Path.Combine(folder, "words.rtf"), 2)
                   main.OpenToolStripMenuItem.PerformClick()
                   Assert.Equal("only words", box.Text.TrimEnd())
               End Sub)
    End Sub

    <Fact>
    Sub DirectionFollowsItsItemsAndButtons()
        Ui.Run(Sub()
                   Dim main = Ui.Main()
                   ' state reads the box direction and all four check marks at once, so each
                   ' assertion compares the whole set.
                   Dim state = Function() {main.RichTextBox1.RightToLeft = RightToLeft.Yes,
                       main.MakeTheTextRighttoleftToolStripMenuItem.Checked, main.ToolStripButton4.Checked,
                       main.MakeTheTextLefttorightToolStripMenuItem.Checked, main.ToolStripButton3.Checked}
                   ' toLeft is the box right to left with the right-to-left item and
                   ' ToolStripButton4 checked and the other pair clear; toRight is the mirror of
                   ' it.
                   Dim toLeft = {True, True, True, False, False}, toRight = {False, False, False, True, True}
                   Assert.Equal(toRight, state())
                   ' Clicks alternate between buttons and items, so each kind must switch the
                   ' direction and keep the other kind's check marks in step.
                   main.ToolStripButton4.PerformClick()
                   Assert.Equal(toLeft, state())
                   main.MakeTheTextLefttorightToolStripMenuItem.PerformClick()
                   Assert.Equal(toRight, state())
                   main.MakeTheTextRighttoleftToolStripMenuItem.PerformClick()
                   Assert.Equal(toLeft, state())
                   main.ToolStripButton3.PerformClick()
                   Assert.Equal(toRight, state())
               End Sub)
    End Sub

    <Fact>
    Sub BulletsFlipFromTheItemAndTheButton()
        Ui.Run(Sub()
                   Dim main = Ui.Main()
                   ' The menu item must also check the toolbar button, and the button's own click
                   ' must clear it again.
                   main.BulletlistTheTextWhenPressingEnterToolStripMenuItem.PerformClick()
                   Assert.True(main.ToolStripButton6.Checked)
                   main.ToolStripButton6.PerformClick()
                   Assert.False(main.ToolStripButton6.Checked)
               End Sub)
    End Sub

    <Fact>
    Sub CutCopyAndPasteMoveTheSelectedText()
        Ui.Run(Sub()
                   Dim main = Ui.Main(), box = main.RichTextBox1
                   ' Mono pastes rich text with a paragraph end of its own: line ends are left out.
                   Dim text = Function() box.Text.Replace(vbLf, "")
                   box.Text = "one two"
                   ' Positions 0 to 4 cover "one " with its space, so cutting leaves "two".
                   box.Select(0, 4)
                   main.CutTheSelectedTextToolStripMenuItem.PerformClick()
                   Assert.Equal("two", text())
                   ' The caret at 3 is the end of "two", so pasting with ToolStripButton9 gives
                   ' "two" followed by "one ".
                   box.Select(3, 0)
                   main.ToolStripButton9.PerformClick()
                   Assert.Equal("twoone ", text())
                   ' ToolStripButton8 copies "two", and the paste item puts it at 7, the end of
                   ' "twoone ", giving "twoone two".
                   box.Select(0, 3)
                   main.ToolStripButton8.PerformClick()
                   box.Select(7, 0)
                   main.PasteTextToolStripMenuItem.PerformClick()
                   Assert.Equal("twoone two", text())
                   ' Positions 3 to 6 hold "one": the copy item puts it on the clipboard, then
                   ' ToolStripButton7 cuts it, leaving "two two" and "one" still on the clipboard.
                   box.Select(3, 3)
                   main.CopyTheSelectedTextToolStripMenuItem.PerformClick()
                   main.ToolStripButton7.PerformClick()
                   Assert.Equal("two two", text())
                   Assert.Equal("one", Clipboard.GetText())
               End Sub)
    End Sub

    <Theory>
    <InlineData(FontStyle.Bold, "Bold text", "B")>
    <InlineData(FontStyle.Italic, "Italic text", "I")>
    <InlineData(FontStyle.Underline, "Underline text", "U")>
    <InlineData(FontStyle.Strikeout, "Strikeout text", "S")>
    Sub StyleTogglesFromItsItemAndButtonAndKeepsTheOthers(style As FontStyle, itemCaption As String, buttonCaption As String)
        Ui.Run(Sub()
                   Dim main = Ui.Main(), box = main.RichTextBox1
                   Dim item = CType(Captioned(main.TextStyleToolStripMenuItem.DropDownItems, itemCaption), ToolStripMenuItem)
                   Dim button = CType(Captioned(main.ToolStrip1.Items, buttonCaption), ToolStripButton)
                   ' other is a second style set beforehand, Italic for the Bold case, so it never
                   ' equals style and must survive every toggle.
                   Dim other = If(style = FontStyle.Bold, FontStyle.Italic, FontStyle.Bold)
                   box.Text = "styled"
                   box.SelectAll()
                   box.SelectionFont = New Font(box.SelectionFont, other)
                   ' check asserts that style is added to or removed from other without losing it,
                   ' and that the item and button check marks agree.
                   Dim check = Sub(isOn As Boolean)
                                   Assert.Equal(If(isOn, style Or other, other), box.SelectionFont.Style)
                                   Assert.Equal({isOn, isOn}, {item.Checked, button.Checked})
                               End Sub
                   ' Item and button take turns, so each must toggle the state the other one left:
                   ' on, off, on, off.
                   item.PerformClick()
                   check(True)
                   button.PerformClick()
                   check(False)
                   button.PerformClick()
                   check(True)
                   item.PerformClick()
                   check(False)
                   ' A selection of mixed fonts has no SelectionFont: the style stays as it is.
                   box.Select(0, 3)
                   ' The first three characters get style alone and the rest keep other, so the
                   ' whole text then holds two different fonts.
                   box.SelectionFont = New Font(box.SelectionFont, style)
                   box.Select(0, box.TextLength)
                   ' Both the item and the button are clicked on the mixed selection; the Null
                   ' assertion shows neither of them laid one font over all of it.
                   item.PerformClick()
                   button.PerformClick()
                   Assert.Null(box.SelectionFont)
               End Sub)
    End Sub

    <Fact>
    Sub ColoursAndHighlightsFromTheMenuAndTheToolbar()
        Ui.Run(Sub()
                   Dim main = Ui.Main(), box = main.RichTextBox1
                   box.Text = "coloured"
                   box.SelectAll()
                   main.OrangeToolStripMenuItem1.PerformClick()
                   Assert.Equal(Color.Orange.ToArgb(), box.SelectionColor.ToArgb())
                   ' Going back to black first means the second orange item has to set the colour
                   ' itself.
                   box.SelectionColor = Color.Black
                   main.OrangeToolStripMenuItem3.PerformClick()
                   Assert.Equal(Color.Orange.ToArgb(), box.SelectionColor.ToArgb())
                   main.BlueToolStripMenuItem.PerformClick()
                   Assert.Equal(Color.Blue.ToArgb(), box.SelectionColor.ToArgb())
                   ' Blue and ToolStripMenuItem14 change the text colour, while
                   ' ToolStripMenuItem23 and MagentaToolStripMenuItem2 change SelectionBackColor,
                   ' the highlight behind it.
                   main.ToolStripMenuItem14.PerformClick()
                   Assert.Equal(Color.Green.ToArgb(), box.SelectionColor.ToArgb())
                   main.ToolStripMenuItem23.PerformClick()
                   Assert.Equal(Color.Yellow.ToArgb(), box.SelectionBackColor.ToArgb())
                   main.MagentaToolStripMenuItem2.PerformClick()
                   Assert.Equal(Color.Magenta.ToArgb(), box.SelectionBackColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Sub OtherColoursComeFromTheirOwnDialogsAndCancelKeepsTheColour()
        Ui.Run(Sub()
                   Dim main = Ui.Main(), box = main.RichTextBox1
                   ' choose queues an answer for the next colour dialog: it clicks the swatch with
                   ' that index among its SmallColorControl controls, then presses the named
                   ' button.
                   Dim choose = Sub(swatch As Integer, button As String)
                                    Ui.Answer(Sub(dialog)
                                                  Dim swatches = Ui.All(dialog).Where(Function(c) c.GetType().Name = "SmallColorControl")
                                                  ' OnClick is protected, so it is called through
                                                  ' reflection to click the swatch as a user would.
                                                  GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(swatches(swatch), {EventArgs.Empty})
                                                  Ui.Press(dialog, button)
                                              End Sub)
                                End Sub
                   box.Text = "coloured"
                   box.SelectAll()
                   ' Swatch 5 must give a colour other than black, so the change to ColorDialog1's
                   ' colour can be seen.
                   choose(5, "OK")
                   main.OtherToolStripMenuItem.PerformClick()
                   Dim chosen = box.SelectionColor
                   Assert.Equal(main.ColorDialog1.Color.ToArgb(), chosen.ToArgb())
                   Assert.NotEqual(Color.Black.ToArgb(), chosen.ToArgb())
                   ' Cancel in the dialog of ToolStripMenuItem20 must leave the text colour as it
                   ' was.
                   choose(9, "Cancel")
                   main.ToolStripMenuItem20.PerformClick()
                   Assert.Equal(chosen.ToArgb(), box.SelectionColor.ToArgb())
                   choose(9, "OK")
                   main.ToolStripMenuItem10.PerformClick()
                   Assert.Equal(main.ColorDialog2.Color.ToArgb(), box.SelectionBackColor.ToArgb())
                   ' ToolStripMenuItem10 sets the highlight from ColorDialog2, and ColorDialog1
                   ' keeping its earlier colour shows that the two dialogs are separate.
                   Assert.Equal(chosen.ToArgb(), main.ColorDialog1.Color.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Sub FontsChangeTheFamilyAndSomeElseUsesTheFontDialog()
        Ui.Run(Sub()
                   Dim main = Ui.Main(), box = main.RichTextBox1
                   box.Text = "lettered"
                   box.SelectAll()
                   ' Size 14 and Italic are set first so the test can see that the family item
                   ' keeps them.
                   box.SelectionFont = New Font(box.SelectionFont.FontFamily, 14, FontStyle.Italic)
                   main.SegoeToolStripMenuItem.PerformClick()
                   ' OriginalFontName is the name that was asked for, so the check holds even if
                   ' the system draws that family with another font.
                   Assert.Equal({"Segoe UI", "14", "Italic"}, {box.SelectionFont.OriginalFontName, box.SelectionFont.Size.ToString(), box.SelectionFont.Style.ToString()})
                   main.ToolStripMenuItem32.PerformClick()
                   Assert.Equal("Times New Roman", box.SelectionFont.OriginalFontName)
                   ' Arial on the first three characters mixes the fonts, and Calibri on the whole
                   ' text must then leave SelectionFont as Nothing.
                   box.Select(0, 3)
                   main.ArialToolStripMenuItem.PerformClick()
                   box.Select(0, box.TextLength)
                   main.CalibriToolStripMenuItem.PerformClick()
                   Assert.Null(box.SelectionFont)
                   ' In the font dialog, the first list takes the size and the second the style;
                   ' choosing 20 and Bold with OK must reach the selection.
                   Ui.Answer(Sub(dialog)
                                 Dim lists = Ui.All(dialog).OfType(Of ListBox)().ToList()
                                 lists(0).SelectedItem = "20"
                                 lists(1).SelectedItem = "Bold"
                                 Ui.Press(dialog, "OK")
                             End Sub)
                   main.ToolStripMenuItem36.PerformClick()
                   Assert.Equal({"20", "Bold"}, {box.SelectionFont.Size.ToString(), box.SelectionFont.Style.ToString()})
               End Sub)
    End Sub

    <Fact>
    Sub DateAndTimeGoInAtTheCaret()
        Ui.Run(Sub()
                   Dim main = Ui.Main(), box = main.RichTextBox1
                   box.Text = "[]"
                   ' The caret sits between the brackets, so the date and time from
                   ' ToolStripButton18 must go in there: "[" and today's short date and a space at
                   ' the start, "]" still at the end.
                   box.Select(1, 0)
                   main.ToolStripButton18.PerformClick()
                   Assert.StartsWith("[" & Date.Today.ToShortDateString() & " ", box.Text)
                   Assert.EndsWith("]", box.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AddImagePutsThePictureOnTheClipboard()
        Ui.Run(Sub()
                   Dim main = Ui.Main()
                   Dim picture = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".png")
                   ' A small blank 7 by 5 bitmap saved as PNG gives the dialog a real picture file
                   ' to open.
                   Using bitmap As New Bitmap(7, 5)
                       bitmap.Save(picture, Imaging.ImageFormat.Png)
                   End Using
                   ' The clipboard is cleared first so that only the click can put an image on it.
                   Clipboard.Clear()
                   Ui.ChooseFile(picture, 1)
                   main.AddImageToolStripMenuItem.PerformClick()
                   ' Mono's clipboard says that it holds a picture but does not hand it back.
                   Assert.True(Clipboard.ContainsImage())
               End Sub)
    End Sub

    <Fact>
    Sub HelpItemsAnswerInAMessageBox()
        Ui.Run(Sub()
                   Dim main = Ui.Main()
                   ' These are filled in by the answer, which runs from a timer inside the message
                   ' box's loop before PerformClick returns.
                   Dim caption As String = Nothing, message As String = Nothing
                   Ui.Answer(Sub(box)
                                 caption = box.Text
                                 message = Ui.Message(box)
                                 box.Close()
                             End Sub)
                   main.WhatIsItABwdFileToolStripMenuItem.PerformClick()
                   Assert.Equal("What is a .bwd file?", caption)
                   ' Only part of the text is checked, read through Ui.Message because the box
                   ' keeps it in a private field.
                   Assert.Contains("Bell Write Document", message)
               End Sub)
    End Sub
End Class
