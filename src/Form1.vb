' Runs every menu and toolbar command of a rich-text editor built around one RichTextBox, from
' opening and saving files to formatting, inserting pictures and dates, and showing help text.
' Most commands exist twice, as a menu item and as a toolbar button. Either one handler lists both
' in its Handles clause, or two handlers with the same body are wired separately. The state they
' share is the RichTextBox's current selection, which each formatting handler reads and rewrites,
' and the check marks of paired items, which the handlers set together so menu and toolbar agree.
' Most handlers end by giving focus back to the text box so typing can continue at once.
Imports System
Imports System.Drawing
Imports System.Drawing.Font
Imports System.Windows
Imports System.IO 'Comes with open file also for minor errors
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Orange text colour is not in the shared colour handler below, and
    ''' OrangeToolStripMenuItem3_Click repeats this body. With no selection the colour applies at
    ''' the caret, so text typed next comes out orange; with a selection, the selected text is
    ''' recoloured.
    ''' </summary>
    Private Sub OrangeToolStripMenuItem1_Click(sender As Object, e As EventArgs) _
        Handles OrangeToolStripMenuItem1.Click
        'Make the text orange 
        If RichTextBox1.SelectionLength = 0 Then
            RichTextBox1.SelectionLength = 0
            RichTextBox1.SelectionColor = System.Drawing.Color.Orange
            RichTextBox1.Focus()
            RichTextBox1.SelectionColor = System.Drawing.Color.Orange
        Else

            RichTextBox1.SelectionColor = System.Drawing.Color.Orange
        End If
    End Sub

    ''' <summary>
    ''' Twin of OrangeToolStripMenuItem1_Click for the second orange text-colour item, with the same
    ''' effect on the caret or selection.
    ''' </summary>
    Private Sub OrangeToolStripMenuItem3_Click(sender As Object, e As EventArgs) _
        Handles OrangeToolStripMenuItem3.Click
        'Make the text orange 
        If RichTextBox1.SelectionLength = 0 Then
            RichTextBox1.SelectionLength = 0
            RichTextBox1.SelectionColor = System.Drawing.Color.Orange
            RichTextBox1.Focus()
            RichTextBox1.SelectionColor = System.Drawing.Color.Orange
        Else

            RichTextBox1.SelectionColor = System.Drawing.Color.Orange
        End If
    End Sub


    ''' <summary>
    ''' Loads a file chosen by the user into the editor, replacing the whole document either as
    ''' plain text or as RTF markup, depending on the filter left selected in the dialog.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles OpenToolStripMenuItem.Click, ToolStripButton1.Click
        Dim myStream As Stream = Nothing
        Dim openFileDialog1 As New OpenFileDialog()
        'Chose initial directory
        'Make a filter
        openFileDialog1.InitialDirectory = "c:\"
        openFileDialog1.Filter = "Bell Write Document (*.bwd)|*.bwd|Rich Text Files (*.rtf)|*.rtf|Text File (*.txt)|*.txt"
        ' FilterIndex is 1-based, so 2 preselects Rich Text Files; 1 is .bwd and 3 is plain text.
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True
        'What happens if the dialog is opened..
        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                ' The stream only proves the file can be opened; the content is read again by path
                ' below, and the stream is closed in Finally.
                myStream = openFileDialog1.OpenFile()
                If (myStream IsNot Nothing) Then
                    ' After the dialog, FilterIndex holds the filter the user left selected, so
                    ' the choice follows the filter and not the file's extension: a .txt file
                    ' picked under the Rich Text filter goes to the Rtf branch.
                    If openFileDialog1.FilterIndex = 3 Then
                        'If the selected filter index is 3 (from text), then read to rich text box.
                        'Otherwise (surely RTF), load as rich text
                        RichTextBox1.Text = System.IO.File.ReadAllText(openFileDialog1.FileName)
                    Else
                        ' Both .bwd and .rtf (indexes 1 and 2) load as RTF markup. Content that is
                        ' not valid RTF makes the Rtf setter throw, and the Catch below reports
                        ' it.
                        RichTextBox1.Rtf = System.IO.File.ReadAllText(openFileDialog1.FileName)
                    End If
                End If
            Catch ex As Exception
                'Error..
                MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
            Finally
                'So the file won't cause problem any more
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    ' Runs on success and on failure; when OpenFile itself threw, myStream is
                    ' still Nothing and there is nothing to close.
                    myStream.Close()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Asks for a path and writes the document there, as plain text or as RTF markup depending on
    ''' the chosen filter; the dialog starts on the .bwd filter.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles SaveToolStripMenuItem.Click, ToolStripButton2.Click
        ' Creates a SaveFileDialog to request a path and filename to save to.
        Dim myStream As Stream
        'Initialize a new save locator
        Dim saveFileDialog1 As New SaveFileDialog()
        'Filters...
        saveFileDialog1.Filter = "Bell Write Document (*.bwd)|*.bwd|Rich Text Files (*.rtf)|*.rtf|Text File (*.txt)|*.txt"
        'FilterIndex property represents the index of the filter currently selected in the file dialog box. 
        saveFileDialog1.FilterIndex = 1 'This sets the filter index so when saving a file already opened, it will be the default selection
        'Property to save to the last directory the user was using
        saveFileDialog1.RestoreDirectory = True
        'Action to take when the save is completed
        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            'This makes sure a file name is selected, else it will give an error
            myStream = saveFileDialog1.OpenFile()
            'Dialog result is OK if a file name is chosen and Cancel Otherwise..
            If (myStream IsNot Nothing) Then
                ' OpenFile creates or truncates the chosen file; closing it at once releases the
                ' handle so WriteAllText can open the same path and write the whole document.
                myStream.Close()
                'Save as RichText or As Text File//Mind the indexing
                If saveFileDialog1.FilterIndex = 3 Then
                    ' Index 3 writes only the plain text, so formatting and pictures are dropped;
                    ' indexes 1 and 2 both write the RTF markup, so a .bwd file holds the same
                    ' content as an .rtf file.
                    System.IO.File.WriteAllText(saveFileDialog1.FileName, RichTextBox1.Text)
                Else
                    System.IO.File.WriteAllText(saveFileDialog1.FileName, RichTextBox1.Rtf)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The two direction commands act as a radio pair: each checks its own menu item and toolbar
    ''' button and unchecks the other pair, so after either click exactly one direction shows as
    ''' checked.
    ''' </summary>
    Private Sub MakeTheTextRighttoleftToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MakeTheTextRighttoleftToolStripMenuItem.Click, ToolStripButton4.Click
        ToolStripButton4.CheckState = CheckState.Checked
        MakeTheTextRighttoleftToolStripMenuItem.CheckState = CheckState.Checked
        RichTextBox1.RightToLeft = RightToLeft.Yes
        ToolStripButton3.CheckState = CheckState.Unchecked
        MakeTheTextLefttorightToolStripMenuItem.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Mirror of the right-to-left handler; RightToLeft.No puts the text box back to left-to-right
    ''' layout.
    ''' </summary>
    Private Sub MakeTheTextLefttorightToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MakeTheTextLefttorightToolStripMenuItem.Click, ToolStripButton3.Click
        ToolStripButton4.CheckState = CheckState.Unchecked
        MakeTheTextRighttoleftToolStripMenuItem.CheckState = CheckState.Unchecked
        RichTextBox1.RightToLeft = RightToLeft.No
        ToolStripButton3.CheckState = CheckState.Checked
        MakeTheTextLefttorightToolStripMenuItem.CheckState = CheckState.Checked
        ToolStripButton3.CheckState = CheckState.Checked
    End Sub

    Private Sub SearchTextInTheDocumentToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles SearchTextInTheDocumentToolStripMenuItem.Click, ToolStripButton5.Click
        ' Show opens the search form modeless, so the document stays editable while it is open.
        Dialog1.Show()
    End Sub

    Private Sub RichTextBox1_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        ' Enter sends a carriage return. KeyPress runs before the line break is inserted, so the
        ' bullet setting goes on the paragraph that holds the caret.
        If e.KeyChar = ControlChars.Cr Then
            ' The option is read from ToolStripButton6's check state, which the toggle handler
            ' below flips. With the option off, each Enter clears the bullet from the current
            ' paragraph, so a list stops at the next line break.
            If ToolStripButton6.CheckState = CheckState.Checked Then
                RichTextBox1.SelectionBullet = True
            Else
                RichTextBox1.SelectionBullet = False
            End If
        End If
    End Sub

    Private Sub BulletlistTheTextWhenPressingEnterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles BulletlistTheTextWhenPressingEnterToolStripMenuItem.Click, ToolStripButton6.Click
        ' The menu item and the button both run this handler, and either one flips the button's
        ' check state; the menu item gets no check mark here.
        If ToolStripButton6.CheckState = CheckState.Checked Then
            ToolStripButton6.CheckState = CheckState.Unchecked
        Else
            ToolStripButton6.CheckState = CheckState.Checked
        End If
    End Sub

    Private Sub CutTheSelectedTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles CutTheSelectedTextToolStripMenuItem.Click, ToolStripButton7.Click
        ' Cut, Copy and Paste work on the RichTextBox's own selection and the system clipboard.
        RichTextBox1.Cut()
    End Sub

    Private Sub CopyTheSelectedTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles CopyTheSelectedTextToolStripMenuItem.Click, ToolStripButton8.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub PasteTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles PasteTextToolStripMenuItem.Click, ToolStripButton9.Click
        ' Paste inserts at the caret, replacing any selection, and brings pictures as well as
        ' text; the picture command below relies on this.
        RichTextBox1.Paste()
    End Sub


    ''' <summary>
    ''' Toggles bold on the selection, or at the caret when nothing is selected, keeping every other
    ''' style bit.
    ''' </summary>
    Private Sub ToolStripButton12_Click(sender As System.Object, e As System.EventArgs) _
        Handles ToolStripButton12.Click
        ' A selection of mixed fonts has no SelectionFont, so there is no one style to toggle.
        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        With RichTextBox1
            ' Style And Bold is non-zero only when Bold is set. For bold italic, Style is 1 Or 2 =
            ' 3 and 3 And 1 = 1, so bold is removed, and 3 And Not 1 = 2 leaves Italic.
            If .SelectionFont.Style And FontStyle.Bold Then
                ' New Font(font, style) keeps the family and size of the current font and changes
                ' only the style.
                .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style And Not FontStyle.Bold)
                ' The toolbar button and the menu item are set together so both show the new
                ' state.
                ToolStripButton12.CheckState = CheckState.Unchecked
                BoldTextToolStripMenuItem.CheckState = CheckState.Unchecked
            Else
                .SelectionFont = New Font(RichTextBox1.SelectionFont, .SelectionFont.Style Or FontStyle.Bold)
                ToolStripButton12.CheckState = CheckState.Checked
                BoldTextToolStripMenuItem.CheckState = CheckState.Checked
            End If
            ' Clicking the toolbar takes focus away; giving it back lets typing continue in the
            ' text box.
            .Focus()
        End With
    End Sub


    ''' <summary>
    ''' Same toggle as ToolStripButton12_Click, for the menu item; both keep the same pair of check
    ''' marks in step.
    ''' </summary>
    Private Sub BoldTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles BoldTextToolStripMenuItem.Click

        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        With RichTextBox1
            If .SelectionFont.Style And FontStyle.Bold Then
                .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style And Not FontStyle.Bold)
                ToolStripButton12.CheckState = CheckState.Unchecked
                BoldTextToolStripMenuItem.CheckState = CheckState.Unchecked
            Else
                .SelectionFont = New Font(RichTextBox1.SelectionFont, .SelectionFont.Style Or FontStyle.Bold)
                ToolStripButton12.CheckState = CheckState.Checked
                BoldTextToolStripMenuItem.CheckState = CheckState.Checked
            End If
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' Italic toggle for the menu item, with the same bit logic as bold using FontStyle.Italic = 2;
    ''' ToolStripButton13_Click repeats it for the toolbar.
    ''' </summary>
    Private Sub ItalicTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles ItalicTextToolStripMenuItem.Click
        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        'Make the text italic
        With RichTextBox1
            If .SelectionFont.Style And FontStyle.Italic Then
                .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style And Not FontStyle.Italic)
                ItalicTextToolStripMenuItem.CheckState = CheckState.Unchecked
                ToolStripButton13.CheckState = CheckState.Unchecked
            Else
                .SelectionFont = New Font(RichTextBox1.SelectionFont, .SelectionFont.Style Or FontStyle.Italic)
                ToolStripButton13.CheckState = CheckState.Checked
                ItalicTextToolStripMenuItem.CheckState = CheckState.Checked

            End If
            .Focus()
        End With
    End Sub


    ''' <summary>
    ''' Toolbar copy of ItalicTextToolStripMenuItem_Click; both update the same two check marks.
    ''' </summary>
    Private Sub ToolStripButton13_Click(sender As System.Object, e As System.EventArgs) _
        Handles ToolStripButton13.Click
        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        'Make the text italic
        With RichTextBox1
            If .SelectionFont.Style And FontStyle.Italic Then
                .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style And Not FontStyle.Italic)
                ItalicTextToolStripMenuItem.CheckState = CheckState.Unchecked
                ToolStripButton13.CheckState = CheckState.Unchecked
            Else
                .SelectionFont = New Font(RichTextBox1.SelectionFont, .SelectionFont.Style Or FontStyle.Italic)
                ToolStripButton13.CheckState = CheckState.Checked
                ItalicTextToolStripMenuItem.CheckState = CheckState.Checked
            End If
            .Focus()
        End With
    End Sub




    ''' <summary>
    ''' Underline toggle for the toolbar, with FontStyle.Underline = 4; e.g. a bold style 1 becomes
    ''' 1 Or 4 = 5, and 5 And Not 4 = 1 takes the underline off again.
    ''' </summary>
    Private Sub ToolStripButton14_Click(sender As System.Object, e As System.EventArgs) _
        Handles ToolStripButton14.Click
        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        'Underlines, with a different method!
        If RichTextBox1.SelectionFont.Style And FontStyle.Underline Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style And Not FontStyle.Underline)
            ToolStripButton14.CheckState = CheckState.Unchecked
            UnderLineTextToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Or FontStyle.Underline)
            ToolStripButton14.CheckState = CheckState.Checked
            UnderLineTextToolStripMenuItem.CheckState = CheckState.Checked
        End If
        RichTextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Menu copy of ToolStripButton14_Click; both update the same two check marks.
    ''' </summary>
    Private Sub UnderLineTextToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles UnderLineTextToolStripMenuItem.Click
        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        'Underlines, with a different method!
        If RichTextBox1.SelectionFont.Style And FontStyle.Underline Then
            RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style And Not FontStyle.Underline)
            ToolStripButton14.CheckState = CheckState.Unchecked
            UnderLineTextToolStripMenuItem.CheckState = CheckState.Unchecked
        Else
            RichTextBox1.SelectionFont = New Font(RichTextBox1.SelectionFont, RichTextBox1.SelectionFont.Style Or FontStyle.Underline)
            ToolStripButton14.CheckState = CheckState.Checked
            UnderLineTextToolStripMenuItem.CheckState = CheckState.Checked
        End If
        RichTextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Strikeout toggle with FontStyle.Strikeout = 8; here one handler serves both the menu item
    ''' and the button.
    ''' </summary>
    Private Sub StrikeoutTextToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles StrikeoutTextToolStripMenuItem.Click, ToolStripButton15.Click
        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        With RichTextBox1
            If .SelectionFont.Style And FontStyle.Strikeout Then
                .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style And Not FontStyle.Strikeout)
                StrikeoutTextToolStripMenuItem.CheckState = CheckState.Unchecked
                ToolStripButton15.CheckState = CheckState.Unchecked
            Else
                .SelectionFont = New Font(.SelectionFont, .SelectionFont.Style Or FontStyle.Strikeout)
                StrikeoutTextToolStripMenuItem.CheckState = CheckState.Checked
                ToolStripButton15.CheckState = CheckState.Checked
            End If
            .Focus()
        End With
    End Sub


    ''' <summary>
    ''' Every text colour but Orange and Other..., from the menu and the toolbar. The caption is the
    ''' colour's name.
    ''' </summary>
    Private Sub BlackToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles BlackToolStripMenuItem.Click, ToolStripMenuItem11.Click, WhiteToolStripMenuItem.Click, ToolStripMenuItem12.Click,
        YellowToolStripMenuItem.Click, ToolStripMenuItem13.Click, GreenToolStripMenuItem.Click, ToolStripMenuItem14.Click,
        PurpleToolStripMenuItem.Click, ToolStripMenuItem15.Click, BlueToolStripMenuItem.Click, ToolStripMenuItem16.Click,
        RedToolStripMenuItem.Click, ToolStripMenuItem17.Click, PinkToolStripMenuItem.Click, ToolStripMenuItem18.Click,
        CyanToolStripMenuItem.Click, ToolStripMenuItem19.Click, MagentaToolStripMenuItem1.Click, MagentaToolStripMenuItem3.Click
        ' sender is Object, so .Text is bound late. The caption must spell a known colour name for
        ' FromName: a caption Blue gives Color.Blue.
        RichTextBox1.SelectionColor = Color.FromName(sender.Text)
        RichTextBox1.Focus()
    End Sub

    Private Sub OtherToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles OtherToolStripMenuItem.Click, ToolStripMenuItem20.Click
        ' On Cancel the colour stays as it was; focus returns either way.
        If ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionColor = ColorDialog1.Color
        End If
        RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Every highlight colour but Other..., from the menu and the toolbar, named by its caption.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) _
        Handles ToolStripMenuItem21.Click, ToolStripMenuItem1.Click, ToolStripMenuItem22.Click, ToolStripMenuItem2.Click,
        ToolStripMenuItem23.Click, ToolStripMenuItem3.Click, ToolStripMenuItem24.Click, ToolStripMenuItem4.Click,
        ToolStripMenuItem25.Click, ToolStripMenuItem5.Click, ToolStripMenuItem26.Click, ToolStripMenuItem6.Click,
        ToolStripMenuItem27.Click, ToolStripMenuItem7.Click, ToolStripMenuItem28.Click, ToolStripMenuItem8.Click,
        ToolStripMenuItem29.Click, ToolStripMenuItem9.Click, OrangeToolStripMenuItem.Click, OrangeToolStripMenuItem2.Click,
        MagentaToolStripMenuItem.Click, MagentaToolStripMenuItem2.Click
        ' Same caption-to-colour lookup as the text colours, but it sets the highlight behind the
        ' text instead of the text itself.
        RichTextBox1.SelectionBackColor = Color.FromName(sender.Text)
        RichTextBox1.Focus()
    End Sub

    Private Sub ToolStripMenuItem30_Click(sender As Object, e As EventArgs) _
        Handles ToolStripMenuItem30.Click, ToolStripMenuItem10.Click
        ' A second colour dialog is used here, so it keeps its own last colour apart from the
        ' text-colour dialog.
        If ColorDialog2.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionBackColor = ColorDialog2.Color
        End If
        RichTextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Every font but Some else..., from the menu and the toolbar. The size and style stay.
    ''' </summary>
    Private Sub ArialToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles ArialToolStripMenuItem.Click, ToolStripMenuItem31.Click, TimesNewRomanToolStripMenuItem.Click, ToolStripMenuItem32.Click,
        CalibriToolStripMenuItem.Click, ToolStripMenuItem33.Click, SegoeToolStripMenuItem.Click, ToolStripMenuItem34.Click,
        MicrosoftSansSerifToolStripMenuItem.Click, ToolStripMenuItem35.Click
        ' A mixed-font selection has no SelectionFont, so there is no size or style to keep.
        If RichTextBox1.SelectionFont Is Nothing Then Exit Sub
        ' The caption is taken as the family name.
        Dim family As String = sender.Text
        ' The caption Segoe stands for the family Segoe UI.
        If family = "Segoe" Then family = "Segoe UI"
        With RichTextBox1
            ' Only the family changes: size and style come from the current selection font, so 12
            ' pt bold Calibri becomes 12 pt bold Arial.
            .SelectionFont = New Font(family, .SelectionFont.Size, .SelectionFont.Style)
            .Focus()
        End With
    End Sub

    Private Sub SomeElseToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles SomeElseToolStripMenuItem.Click, ToolStripMenuItem36.Click
        ' The dialog opens preset to the selection's font, so OK with no change applies that same
        ' font again.
        FontDialog1.Font = RichTextBox1.SelectionFont
        If FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            RichTextBox1.SelectionFont = FontDialog1.Font
        End If
        RichTextBox1.Focus()
    End Sub

    Private Sub AddImageToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles AddImageToolStripMenuItem.Click, ToolStripButton17.Click
        Dim openFileDialog1 As New OpenFileDialog()
        ' The one filter lists every picture type the command accepts; Image.FromFile decodes the
        ' file.
        openFileDialog1.Filter = "Images (*.bmp;*.gif;*.jpg;*.jpeg;*.png)|*.bmp;*.gif;*.jpg;*.jpeg;*.png"
        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The picture goes in at the caret through the clipboard, as a pasted picture does.
            Clipboard.SetImage(Image.FromFile(openFileDialog1.FileName))
            ' The clipboard keeps the picture afterwards, replacing whatever it held before the
            ' command.
            RichTextBox1.Paste()
        End If
    End Sub

    Private Sub AddDateAndTimeToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles AddDateAndTimeToolStripMenuItem.Click, ToolStripButton18.Click
        ' SelectedText replaces the selection, or inserts at the caret when nothing is selected;
        ' ToString() uses the current culture's short date and long time.
        RichTextBox1.SelectedText = DateTime.Now.ToString()
        RichTextBox1.Focus()
    End Sub

    Private Sub HowCanIPrintMyDocumentToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles HowCanIPrintMyDocumentToolStripMenuItem.Click
        ' The clicked caption becomes the message box title, so each answer shows under its
        ' question; the help handlers below do the same.
        MessageBox.Show("Bell Write has no print command. Save your document as a .rtf file and print it from a word processor.", sender.Text)
    End Sub

    Private Sub WhatIsItABwdFileToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles WhatIsItABwdFileToolStripMenuItem.Click
        MessageBox.Show("A .bwd file is a Bell Write Document. It holds the same rich text as an .rtf file.", sender.Text)
    End Sub

    Private Sub WhyDidMyImageQualityReducedWhenMinimisingItToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles WhyDidMyImageQualityReducedWhenMinimisingItToolStripMenuItem.Click
        MessageBox.Show("A picture made smaller loses pixels, and enlarging it again cannot bring them back. Insert the picture again at full size.", sender.Text)
    End Sub

    Private Sub AboutBellWriteToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles AboutBellWriteToolStripMenuItem.Click
        MessageBox.Show("Bell Write, a small rich-text word processor.", sender.Text)
    End Sub

End Class
