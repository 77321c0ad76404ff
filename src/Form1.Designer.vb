<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form still releases its window handle and child controls
        ' even if disposing the component list throws.
        Try
            ' disposing is False when this runs from the finalizer, and managed objects must not
            ' be touched then. components may be Nothing, so it is checked before use.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call must run on both paths, or the form's own resources are never
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBasicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MakeTheTextRighttoleftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MakeTheTextLefttorightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchTextInTheDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BulletlistTheTextWhenPressingEnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutTheSelectedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyTheSelectedTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextHighlightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MagentaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YellowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PurpleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CyanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MagentaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoldTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalicTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnderLineTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrikeoutTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectTextFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddDateAndTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowCanIPrintMyDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhatIsItABwdFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhyDidMyImageQualityReducedWhenMinimisingItToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutBellWriteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MagentaToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ArialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimesNewRomanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalibriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SegoeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftSansSerifToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SomeElseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton3 = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrangeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MagentaToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.MenuStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.TextBasicsToolStripMenuItem, Me.TextStyleToolStripMenuItem, Me.WriteToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem})
        Me.FileToolStripMenuItem.Text = "File"
        Me.OpenToolStripMenuItem.Text = "Open"
        Me.SaveToolStripMenuItem.Text = "Save"
        Me.TextBasicsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MakeTheTextRighttoleftToolStripMenuItem, Me.MakeTheTextLefttorightToolStripMenuItem, Me.SearchTextInTheDocumentToolStripMenuItem, Me.BulletlistTheTextWhenPressingEnterToolStripMenuItem, Me.CutTheSelectedTextToolStripMenuItem, Me.CopyTheSelectedTextToolStripMenuItem, Me.PasteTextToolStripMenuItem})
        Me.TextBasicsToolStripMenuItem.Text = "Text basics"
        Me.MakeTheTextRighttoleftToolStripMenuItem.Text = "Make the text right-to-left"
        Me.MakeTheTextLefttorightToolStripMenuItem.Text = "Make the text left-to-right"
        Me.MakeTheTextLefttorightToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SearchTextInTheDocumentToolStripMenuItem.Text = "Search text in the document"
        Me.BulletlistTheTextWhenPressingEnterToolStripMenuItem.Text = "Bullet-list the text when pressing Enter"
        Me.CutTheSelectedTextToolStripMenuItem.Text = "Cut the selected text"
        Me.CopyTheSelectedTextToolStripMenuItem.Text = "Copy the selected text"
        Me.PasteTextToolStripMenuItem.Text = "Paste text"
        Me.TextStyleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextHighlightToolStripMenuItem, Me.TextColorToolStripMenuItem, Me.BoldTextToolStripMenuItem, Me.ItalicTextToolStripMenuItem, Me.UnderLineTextToolStripMenuItem, Me.StrikeoutTextToolStripMenuItem, Me.SelectTextFontToolStripMenuItem})
        Me.TextStyleToolStripMenuItem.Text = "Text style"
        Me.TextHighlightToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.OrangeToolStripMenuItem, Me.MagentaToolStripMenuItem, Me.ToolStripMenuItem30})
        Me.TextHighlightToolStripMenuItem.Text = "Text highlight"
        Me.ToolStripMenuItem21.Text = "Black"
        Me.ToolStripMenuItem22.Text = "White"
        Me.ToolStripMenuItem23.Text = "Yellow"
        Me.ToolStripMenuItem24.Text = "Green"
        Me.ToolStripMenuItem25.Text = "Purple"
        Me.ToolStripMenuItem26.Text = "Blue"
        Me.ToolStripMenuItem27.Text = "Red"
        Me.ToolStripMenuItem28.Text = "Pink"
        Me.ToolStripMenuItem29.Text = "Cyan"
        Me.OrangeToolStripMenuItem.Text = "Orange"
        Me.MagentaToolStripMenuItem.Text = "Magenta"
        Me.ToolStripMenuItem30.Text = "Other..."
        Me.TextColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlackToolStripMenuItem, Me.WhiteToolStripMenuItem, Me.YellowToolStripMenuItem, Me.GreenToolStripMenuItem, Me.PurpleToolStripMenuItem, Me.BlueToolStripMenuItem, Me.RedToolStripMenuItem, Me.PinkToolStripMenuItem, Me.CyanToolStripMenuItem, Me.OrangeToolStripMenuItem1, Me.MagentaToolStripMenuItem1, Me.OtherToolStripMenuItem})
        Me.TextColorToolStripMenuItem.Text = "Text color"
        Me.BlackToolStripMenuItem.Text = "Black"
        Me.WhiteToolStripMenuItem.Text = "White"
        Me.YellowToolStripMenuItem.Text = "Yellow"
        Me.GreenToolStripMenuItem.Text = "Green"
        Me.PurpleToolStripMenuItem.Text = "Purple"
        Me.BlueToolStripMenuItem.Text = "Blue"
        Me.RedToolStripMenuItem.Text = "Red"
        Me.PinkToolStripMenuItem.Text = "Pink"
        Me.CyanToolStripMenuItem.Text = "Cyan"
        Me.OrangeToolStripMenuItem1.Text = "Orange"
        Me.MagentaToolStripMenuItem1.Text = "Magenta"
        Me.OtherToolStripMenuItem.Text = "Other..."
        Me.BoldTextToolStripMenuItem.Text = "Bold text"
        Me.ItalicTextToolStripMenuItem.Text = "Italic text"
        Me.UnderLineTextToolStripMenuItem.Text = "Underline text"
        Me.StrikeoutTextToolStripMenuItem.Text = "Strikeout text"
        Me.SelectTextFontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36})
        Me.SelectTextFontToolStripMenuItem.Text = "Select text font"
        Me.ToolStripMenuItem31.Text = "Arial"
        Me.ToolStripMenuItem32.Text = "Times New Roman"
        Me.ToolStripMenuItem33.Text = "Calibri"
        Me.ToolStripMenuItem34.Text = "Segoe"
        Me.ToolStripMenuItem35.Text = "Microsoft Sans Serif"
        Me.ToolStripMenuItem36.Text = "Some else..."
        Me.WriteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddImageToolStripMenuItem, Me.AddDateAndTimeToolStripMenuItem})
        Me.WriteToolStripMenuItem.Text = "Write"
        Me.AddImageToolStripMenuItem.Text = "Add image"
        Me.AddDateAndTimeToolStripMenuItem.Text = "Add date and time"
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowCanIPrintMyDocumentToolStripMenuItem, Me.WhatIsItABwdFileToolStripMenuItem, Me.WhyDidMyImageQualityReducedWhenMinimisingItToolStripMenuItem, Me.AboutBellWriteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Text = "Help"
        Me.HowCanIPrintMyDocumentToolStripMenuItem.Text = "How can I print my document?"
        Me.WhatIsItABwdFileToolStripMenuItem.Text = "What is a .bwd file?"
        Me.WhyDidMyImageQualityReducedWhenMinimisingItToolStripMenuItem.Text = "Why did my image quality reduce when minimising it?"
        Me.AboutBellWriteToolStripMenuItem.Text = "About Bell Write"
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripSplitButton1, Me.ToolStripSplitButton2, Me.ToolStripSplitButton3, Me.ToolStripButton17, Me.ToolStripButton18})
        Me.ToolStripButton1.Text = "Open"
        Me.ToolStripButton2.Text = "Save"
        Me.ToolStripButton3.Text = "Left to right"
        Me.ToolStripButton3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripButton4.Text = "Right to left"
        Me.ToolStripButton5.Text = "Search"
        Me.ToolStripButton6.Text = "Bullets"
        Me.ToolStripButton7.Text = "Cut"
        Me.ToolStripButton8.Text = "Copy"
        Me.ToolStripButton9.Text = "Paste"
        Me.ToolStripButton12.Text = "B"
        Me.ToolStripButton13.Text = "I"
        Me.ToolStripButton14.Text = "U"
        Me.ToolStripButton15.Text = "S"
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.OrangeToolStripMenuItem3, Me.MagentaToolStripMenuItem3, Me.ToolStripMenuItem20})
        Me.ToolStripSplitButton1.Text = "Text color"
        Me.ToolStripMenuItem11.Text = "Black"
        Me.ToolStripMenuItem12.Text = "White"
        Me.ToolStripMenuItem13.Text = "Yellow"
        Me.ToolStripMenuItem14.Text = "Green"
        Me.ToolStripMenuItem15.Text = "Purple"
        Me.ToolStripMenuItem16.Text = "Blue"
        Me.ToolStripMenuItem17.Text = "Red"
        Me.ToolStripMenuItem18.Text = "Pink"
        Me.ToolStripMenuItem19.Text = "Cyan"
        Me.OrangeToolStripMenuItem3.Text = "Orange"
        Me.MagentaToolStripMenuItem3.Text = "Magenta"
        Me.ToolStripMenuItem20.Text = "Other..."
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArialToolStripMenuItem, Me.TimesNewRomanToolStripMenuItem, Me.CalibriToolStripMenuItem, Me.SegoeToolStripMenuItem, Me.MicrosoftSansSerifToolStripMenuItem, Me.SomeElseToolStripMenuItem})
        Me.ToolStripSplitButton2.Text = "Font"
        Me.ArialToolStripMenuItem.Text = "Arial"
        Me.TimesNewRomanToolStripMenuItem.Text = "Times New Roman"
        Me.CalibriToolStripMenuItem.Text = "Calibri"
        Me.SegoeToolStripMenuItem.Text = "Segoe"
        Me.MicrosoftSansSerifToolStripMenuItem.Text = "Microsoft Sans Serif"
        Me.SomeElseToolStripMenuItem.Text = "Some else..."
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.OrangeToolStripMenuItem2, Me.MagentaToolStripMenuItem2, Me.ToolStripMenuItem10})
        Me.ToolStripSplitButton3.Text = "Highlight"
        Me.ToolStripMenuItem1.Text = "Black"
        Me.ToolStripMenuItem2.Text = "White"
        Me.ToolStripMenuItem3.Text = "Yellow"
        Me.ToolStripMenuItem4.Text = "Green"
        Me.ToolStripMenuItem5.Text = "Purple"
        Me.ToolStripMenuItem6.Text = "Blue"
        Me.ToolStripMenuItem7.Text = "Red"
        Me.ToolStripMenuItem8.Text = "Pink"
        Me.ToolStripMenuItem9.Text = "Cyan"
        Me.OrangeToolStripMenuItem2.Text = "Orange"
        Me.MagentaToolStripMenuItem2.Text = "Magenta"
        Me.ToolStripMenuItem10.Text = "Other..."
        Me.ToolStripButton17.Text = "Image"
        Me.ToolStripButton18.Text = "Date"

        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.HideSelection = False
        Me.ClientSize = New System.Drawing.Size(1050, 500)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Text = "Bell Write"
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    ''' <summary>
    ''' WithEvents is what lets Handles clauses attach to these fields. Assigning a new object to
    ''' one moves its handlers to that object, and setting it to Nothing detaches them.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each ColorDialog keeps its own Color and CustomColors for as long as the form lives, so a
    ''' choice made in one does not show up in the other.
    ''' </summary>
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    ''' <summary>
    ''' The order of these declarations does not set the order of buttons on the toolbar or items in
    ''' a menu. Placement comes from the Items and DropDownItems collections they are added to.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBasicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextStyleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WriteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddDateAndTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowCanIPrintMyDocumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatIsItABwdFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhyDidMyImageQualityReducedWhenMinimisingItToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutBellWriteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents MakeTheTextRighttoleftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MakeTheTextLefttorightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchTextInTheDocumentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BulletlistTheTextWhenPressingEnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutTheSelectedTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyTheSelectedTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextHighlightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BoldTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalicTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnderLineTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrikeoutTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectTextFontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    ''' <summary>
    ''' Renaming any of these numbered fields breaks every Handles clause that names it, so rename
    ''' through the designer and the handlers together.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YellowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PurpleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CyanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ArialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimesNewRomanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalibriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegoeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SomeElseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSplitButton3 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MagentaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Field names must be unique within the class, so repeated captions such as Magenta and Orange
    ''' get numeric suffixes. Each one is a separate item that needs its own handler or a shared
    ''' Handles list.
    ''' </summary>
    Friend WithEvents MagentaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MicrosoftSansSerifToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' MagentaToolStripMenuItem2, OrangeToolStripMenuItem1 and the later suffixed items are
    ''' distinct objects. Changing one item's caption or checked state leaves the others unchanged.
    ''' </summary>
    Friend WithEvents MagentaToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MagentaToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OrangeToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
End Class
