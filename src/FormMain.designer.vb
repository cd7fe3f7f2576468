Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.LabelBeginningPageNumber = New System.Windows.Forms.Label()
        Me.LabelEndingPageNumber = New System.Windows.Forms.Label()
        Me.LabelTextToPrecedePageNumber = New System.Windows.Forms.Label()
        Me.ButtonPrintNext = New System.Windows.Forms.Button()
        Me.ButtonPrintAll = New System.Windows.Forms.Button()
        Me.ButtonExit = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ButtonSelectFont = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MaskedTextBoxBeginningPageNumber = New System.Windows.Forms.MaskedTextBox()
        Me.MaskedTextBoxEndingPageNumber = New System.Windows.Forms.MaskedTextBox()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.LabelInchesFromBottom = New System.Windows.Forms.Label()
        Me.GroupBoxVerticalPosition = New System.Windows.Forms.GroupBox()
        Me.MaskedTextBoxInchesFromBottom = New System.Windows.Forms.MaskedTextBox()
        Me.CheckBoxLeadingZeros = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPaperSize = New System.Windows.Forms.GroupBox()
        Me.RadioButtonLabels3 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLabels1 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLabels4 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLabels2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaperSize2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPaperSize1 = New System.Windows.Forms.RadioButton()
        Me.LabelCopyright = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCleanCopyOfMergedPDFFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EzBatesHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutEzBAtesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument()
        Me.TextBoxTextToPrecedePageNumber = New System.Windows.Forms.TextBox()
        Me.PrintDocument6 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument7 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument8 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument9 = New System.Drawing.Printing.PrintDocument()
        Me.LabelTextToFollowPageNumber = New System.Windows.Forms.Label()
        Me.TextBoxTextToFollowPageNumber = New System.Windows.Forms.TextBox()
        Me.GroupBoxHPOdd = New System.Windows.Forms.GroupBox()
        Me.RadioButtonLeftEdgeOdd = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRightEdgeOdd = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLeftMarginOdd = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRightMarginOdd = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMidRightOdd = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMidLeftOdd = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCenterOdd = New System.Windows.Forms.RadioButton()
        Me.GroupBoxHPEven = New System.Windows.Forms.GroupBox()
        Me.RadioButtonLeftEdgeEven = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRightEdgeEven = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRightMarginEven = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMidRightEven = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCenterEven = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMidLeftEven = New System.Windows.Forms.RadioButton()
        Me.RadioButtonLeftMarginEven = New System.Windows.Forms.RadioButton()
        Me.ComboBoxNumberFieldDigits = New System.Windows.Forms.ComboBox()
        Me.LabelDigitNumberField = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PrintDocument10 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument11 = New System.Drawing.Printing.PrintDocument()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelPrintAll = New System.Windows.Forms.Label()
        Me.LabelPrintNext = New System.Windows.Forms.Label()
        Me.LabelPaperAndLabelNumbering = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LabelMerge = New System.Windows.Forms.Label()
        Me.LabelBrowse = New System.Windows.Forms.Label()
        Me.ButtonSaveProjectAsNewPDFFile = New System.Windows.Forms.Button()
        Me.ButtonAddPDFFileToProject = New System.Windows.Forms.Button()
        Me.ListBoxPDFFilesInProject = New System.Windows.Forms.ListBox()
        Me.LabelPDFFileNumbering = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LabelOmit = New System.Windows.Forms.Label()
        Me.GroupBoxVerticalPosition.SuspendLayout()
        Me.GroupBoxPaperSize.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBoxHPOdd.SuspendLayout()
        Me.GroupBoxHPEven.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelBeginningPageNumber
        '
        Me.LabelBeginningPageNumber.AutoSize = True
        Me.LabelBeginningPageNumber.Location = New System.Drawing.Point(10, 71)
        Me.LabelBeginningPageNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelBeginningPageNumber.Name = "LabelBeginningPageNumber"
        Me.LabelBeginningPageNumber.Size = New System.Drawing.Size(223, 17)
        Me.LabelBeginningPageNumber.TabIndex = 13
        Me.LabelBeginningPageNumber.Text = "Beginning Page Number Or Letter"
        '
        'LabelEndingPageNumber
        '
        Me.LabelEndingPageNumber.AutoSize = True
        Me.LabelEndingPageNumber.Location = New System.Drawing.Point(9, 102)
        Me.LabelEndingPageNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelEndingPageNumber.Name = "LabelEndingPageNumber"
        Me.LabelEndingPageNumber.Size = New System.Drawing.Size(204, 17)
        Me.LabelEndingPageNumber.TabIndex = 14
        Me.LabelEndingPageNumber.Text = "Ending Page Number Or Letter"
        '
        'LabelTextToPrecedePageNumber
        '
        Me.LabelTextToPrecedePageNumber.AutoSize = True
        Me.LabelTextToPrecedePageNumber.Location = New System.Drawing.Point(10, 137)
        Me.LabelTextToPrecedePageNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelTextToPrecedePageNumber.Name = "LabelTextToPrecedePageNumber"
        Me.LabelTextToPrecedePageNumber.Size = New System.Drawing.Size(208, 17)
        Me.LabelTextToPrecedePageNumber.TabIndex = 16
        Me.LabelTextToPrecedePageNumber.Text = "Text To Precede Number/Letter"
        '
        'ButtonPrintNext
        '
        Me.ButtonPrintNext.Location = New System.Drawing.Point(12, 304)
        Me.ButtonPrintNext.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonPrintNext.Name = "ButtonPrintNext"
        Me.ButtonPrintNext.Size = New System.Drawing.Size(104, 26)
        Me.ButtonPrintNext.TabIndex = 12
        Me.ButtonPrintNext.Text = "Print Next"
        Me.ButtonPrintNext.UseVisualStyleBackColor = True
        '
        'ButtonPrintAll
        '
        Me.ButtonPrintAll.Location = New System.Drawing.Point(12, 347)
        Me.ButtonPrintAll.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonPrintAll.Name = "ButtonPrintAll"
        Me.ButtonPrintAll.Size = New System.Drawing.Size(104, 28)
        Me.ButtonPrintAll.TabIndex = 13
        Me.ButtonPrintAll.Text = "Print All"
        Me.ButtonPrintAll.UseVisualStyleBackColor = True
        '
        'ButtonExit
        '
        Me.ButtonExit.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonExit.Location = New System.Drawing.Point(1013, 15)
        Me.ButtonExit.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(103, 32)
        Me.ButtonExit.TabIndex = 14
        Me.ButtonExit.Text = "Exit"
        Me.ButtonExit.UseVisualStyleBackColor = False
        '
        'FontDialog1
        '
        Me.FontDialog1.Color = System.Drawing.SystemColors.ControlText
        Me.FontDialog1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.FontDialog1.ShowColor = True
        '
        'ButtonSelectFont
        '
        Me.ButtonSelectFont.Location = New System.Drawing.Point(12, 248)
        Me.ButtonSelectFont.Margin = New System.Windows.Forms.Padding(4)
        Me.ButtonSelectFont.Name = "ButtonSelectFont"
        Me.ButtonSelectFont.Size = New System.Drawing.Size(115, 28)
        Me.ButtonSelectFont.TabIndex = 8
        Me.ButtonSelectFont.Text = "Change Font"
        Me.ButtonSelectFont.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'MaskedTextBoxBeginningPageNumber
        '
        Me.HelpProvider1.SetHelpKeyword(Me.MaskedTextBoxBeginningPageNumber, "")
        Me.MaskedTextBoxBeginningPageNumber.Location = New System.Drawing.Point(238, 68)
        Me.MaskedTextBoxBeginningPageNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBoxBeginningPageNumber.Mask = "AAAAAA"
        Me.MaskedTextBoxBeginningPageNumber.Name = "MaskedTextBoxBeginningPageNumber"
        Me.HelpProvider1.SetShowHelp(Me.MaskedTextBoxBeginningPageNumber, True)
        Me.MaskedTextBoxBeginningPageNumber.Size = New System.Drawing.Size(54, 22)
        Me.MaskedTextBoxBeginningPageNumber.TabIndex = 0
        Me.MaskedTextBoxBeginningPageNumber.Text = "1"
        '
        'MaskedTextBoxEndingPageNumber
        '
        Me.HelpProvider1.SetHelpKeyword(Me.MaskedTextBoxEndingPageNumber, "")
        Me.MaskedTextBoxEndingPageNumber.Location = New System.Drawing.Point(238, 99)
        Me.MaskedTextBoxEndingPageNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBoxEndingPageNumber.Mask = "AAAAAA"
        Me.MaskedTextBoxEndingPageNumber.Name = "MaskedTextBoxEndingPageNumber"
        Me.HelpProvider1.SetShowHelp(Me.MaskedTextBoxEndingPageNumber, True)
        Me.MaskedTextBoxEndingPageNumber.Size = New System.Drawing.Size(56, 22)
        Me.MaskedTextBoxEndingPageNumber.TabIndex = 1
        '
        'LabelInchesFromBottom
        '
        Me.LabelInchesFromBottom.AutoSize = True
        Me.LabelInchesFromBottom.Location = New System.Drawing.Point(71, 23)
        Me.LabelInchesFromBottom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelInchesFromBottom.Name = "LabelInchesFromBottom"
        Me.LabelInchesFromBottom.Size = New System.Drawing.Size(270, 17)
        Me.LabelInchesFromBottom.TabIndex = 9
        Me.LabelInchesFromBottom.Text = "Inches From Bottom (Min=0.0 Max=10.60)"
        '
        'GroupBoxVerticalPosition
        '
        Me.GroupBoxVerticalPosition.Controls.Add(Me.MaskedTextBoxInchesFromBottom)
        Me.GroupBoxVerticalPosition.Controls.Add(Me.LabelInchesFromBottom)
        Me.GroupBoxVerticalPosition.Location = New System.Drawing.Point(559, 15)
        Me.GroupBoxVerticalPosition.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxVerticalPosition.Name = "GroupBoxVerticalPosition"
        Me.GroupBoxVerticalPosition.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxVerticalPosition.Size = New System.Drawing.Size(369, 52)
        Me.GroupBoxVerticalPosition.TabIndex = 11
        Me.GroupBoxVerticalPosition.TabStop = False
        Me.GroupBoxVerticalPosition.Text = "Vertical Position"
        '
        'MaskedTextBoxInchesFromBottom
        '
        Me.MaskedTextBoxInchesFromBottom.Location = New System.Drawing.Point(14, 20)
        Me.MaskedTextBoxInchesFromBottom.Margin = New System.Windows.Forms.Padding(4)
        Me.MaskedTextBoxInchesFromBottom.Mask = "00.00"
        Me.MaskedTextBoxInchesFromBottom.Name = "MaskedTextBoxInchesFromBottom"
        Me.MaskedTextBoxInchesFromBottom.Size = New System.Drawing.Size(49, 22)
        Me.MaskedTextBoxInchesFromBottom.TabIndex = 15
        Me.MaskedTextBoxInchesFromBottom.Text = "0010"
        '
        'CheckBoxLeadingZeros
        '
        Me.CheckBoxLeadingZeros.AutoSize = True
        Me.CheckBoxLeadingZeros.Location = New System.Drawing.Point(1, 7)
        Me.CheckBoxLeadingZeros.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBoxLeadingZeros.Name = "CheckBoxLeadingZeros"
        Me.CheckBoxLeadingZeros.Size = New System.Drawing.Size(176, 21)
        Me.CheckBoxLeadingZeros.TabIndex = 5
        Me.CheckBoxLeadingZeros.Text = "Insert Leading Zeros In"
        Me.CheckBoxLeadingZeros.UseVisualStyleBackColor = True
        '
        'GroupBoxPaperSize
        '
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonLabels3)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonLabels1)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonLabels4)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonLabels2)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonPaperSize2)
        Me.GroupBoxPaperSize.Controls.Add(Me.RadioButtonPaperSize1)
        Me.GroupBoxPaperSize.Location = New System.Drawing.Point(12, 47)
        Me.GroupBoxPaperSize.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxPaperSize.Name = "GroupBoxPaperSize"
        Me.GroupBoxPaperSize.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxPaperSize.Size = New System.Drawing.Size(291, 219)
        Me.GroupBoxPaperSize.TabIndex = 7
        Me.GroupBoxPaperSize.TabStop = False
        Me.GroupBoxPaperSize.Text = "Paper or Label Size"
        '
        'RadioButtonLabels3
        '
        Me.RadioButtonLabels3.AutoSize = True
        Me.RadioButtonLabels3.Location = New System.Drawing.Point(8, 148)
        Me.RadioButtonLabels3.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLabels3.Name = "RadioButtonLabels3"
        Me.RadioButtonLabels3.Size = New System.Drawing.Size(269, 21)
        Me.RadioButtonLabels3.TabIndex = 23
        Me.RadioButtonLabels3.TabStop = True
        Me.RadioButtonLabels3.Text = "Labels -- 1 x 2-5/8,  Numbered Across"
        Me.RadioButtonLabels3.UseVisualStyleBackColor = True
        '
        'RadioButtonLabels1
        '
        Me.RadioButtonLabels1.AutoSize = True
        Me.RadioButtonLabels1.Location = New System.Drawing.Point(8, 90)
        Me.RadioButtonLabels1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLabels1.Name = "RadioButtonLabels1"
        Me.RadioButtonLabels1.Size = New System.Drawing.Size(285, 21)
        Me.RadioButtonLabels1.TabIndex = 22
        Me.RadioButtonLabels1.TabStop = True
        Me.RadioButtonLabels1.Text = "Labels -- 1/2  x 1-3/4,  Numbered Across"
        Me.RadioButtonLabels1.UseVisualStyleBackColor = True
        '
        'RadioButtonLabels4
        '
        Me.RadioButtonLabels4.AutoSize = True
        Me.RadioButtonLabels4.Location = New System.Drawing.Point(8, 177)
        Me.RadioButtonLabels4.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLabels4.Name = "RadioButtonLabels4"
        Me.RadioButtonLabels4.Size = New System.Drawing.Size(261, 21)
        Me.RadioButtonLabels4.TabIndex = 21
        Me.RadioButtonLabels4.TabStop = True
        Me.RadioButtonLabels4.Text = "Labels -- 1 x 2-5/8,  Numbered Down"
        Me.RadioButtonLabels4.UseVisualStyleBackColor = True
        '
        'RadioButtonLabels2
        '
        Me.RadioButtonLabels2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.RadioButtonLabels2.AutoSize = True
        Me.RadioButtonLabels2.Location = New System.Drawing.Point(8, 119)
        Me.RadioButtonLabels2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLabels2.Name = "RadioButtonLabels2"
        Me.RadioButtonLabels2.Size = New System.Drawing.Size(277, 21)
        Me.RadioButtonLabels2.TabIndex = 20
        Me.RadioButtonLabels2.TabStop = True
        Me.RadioButtonLabels2.Text = "Labels -- 1/2  x 1-3/4,  Numbered Down"
        Me.RadioButtonLabels2.UseVisualStyleBackColor = True
        '
        'RadioButtonPaperSize2
        '
        Me.RadioButtonPaperSize2.AutoSize = True
        Me.RadioButtonPaperSize2.Location = New System.Drawing.Point(8, 61)
        Me.RadioButtonPaperSize2.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonPaperSize2.Name = "RadioButtonPaperSize2"
        Me.RadioButtonPaperSize2.Size = New System.Drawing.Size(96, 21)
        Me.RadioButtonPaperSize2.TabIndex = 6
        Me.RadioButtonPaperSize2.Text = "8-1/2  x 14"
        Me.RadioButtonPaperSize2.UseVisualStyleBackColor = True
        '
        'RadioButtonPaperSize1
        '
        Me.RadioButtonPaperSize1.AutoSize = True
        Me.RadioButtonPaperSize1.Checked = True
        Me.RadioButtonPaperSize1.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonPaperSize1.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonPaperSize1.Name = "RadioButtonPaperSize1"
        Me.RadioButtonPaperSize1.Size = New System.Drawing.Size(96, 21)
        Me.RadioButtonPaperSize1.TabIndex = 5
        Me.RadioButtonPaperSize1.TabStop = True
        Me.RadioButtonPaperSize1.Text = "8-1/2  x 11"
        Me.RadioButtonPaperSize1.UseVisualStyleBackColor = True
        '
        'LabelCopyright
        '
        Me.LabelCopyright.AutoSize = True
        Me.LabelCopyright.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCopyright.Location = New System.Drawing.Point(863, 748)
        Me.LabelCopyright.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelCopyright.Name = "LabelCopyright"
        Me.LabelCopyright.Size = New System.Drawing.Size(65, 16)
        Me.LabelCopyright.TabIndex = 19
        Me.LabelCopyright.Text = "Copyright"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.UsersGuideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1129, 28)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveCleanCopyOfMergedPDFFilesToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveCleanCopyOfMergedPDFFilesToolStripMenuItem
        '
        Me.SaveCleanCopyOfMergedPDFFilesToolStripMenuItem.Name = "SaveCleanCopyOfMergedPDFFilesToolStripMenuItem"
        Me.SaveCleanCopyOfMergedPDFFilesToolStripMenuItem.Size = New System.Drawing.Size(327, 24)
        Me.SaveCleanCopyOfMergedPDFFilesToolStripMenuItem.Text = "Save Clean Copy Of Merged PDF Files"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(327, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EzBatesHelpToolStripMenuItem, Me.AboutEzBAtesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'EzBatesHelpToolStripMenuItem
        '
        Me.EzBatesHelpToolStripMenuItem.Name = "EzBatesHelpToolStripMenuItem"
        Me.EzBatesHelpToolStripMenuItem.Size = New System.Drawing.Size(277, 24)
        Me.EzBatesHelpToolStripMenuItem.Text = "ezBates Special Edition Help"
        '
        'AboutEzBAtesToolStripMenuItem
        '
        Me.AboutEzBAtesToolStripMenuItem.Name = "AboutEzBAtesToolStripMenuItem"
        Me.AboutEzBAtesToolStripMenuItem.Size = New System.Drawing.Size(277, 24)
        Me.AboutEzBAtesToolStripMenuItem.Text = "About ezBates Special Edition"
        '
        'UsersGuideToolStripMenuItem
        '
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(102, 24)
        Me.UsersGuideToolStripMenuItem.Text = "User's Guide"
        '
        'PrintDocument3
        '
        '
        'PrintDocument4
        '
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "ezBatesHelp.htm"
        '
        'PrintDocument5
        '
        '
        'TextBoxTextToPrecedePageNumber
        '
        Me.TextBoxTextToPrecedePageNumber.Location = New System.Drawing.Point(238, 134)
        Me.TextBoxTextToPrecedePageNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxTextToPrecedePageNumber.Name = "TextBoxTextToPrecedePageNumber"
        Me.TextBoxTextToPrecedePageNumber.ReadOnly = True
        Me.TextBoxTextToPrecedePageNumber.Size = New System.Drawing.Size(195, 22)
        Me.TextBoxTextToPrecedePageNumber.TabIndex = 3
        Me.TextBoxTextToPrecedePageNumber.Text = "Demo_"
        '
        'PrintDocument6
        '
        '
        'PrintDocument7
        '
        '
        'PrintDocument8
        '
        '
        'PrintDocument9
        '
        '
        'LabelTextToFollowPageNumber
        '
        Me.LabelTextToFollowPageNumber.AutoSize = True
        Me.LabelTextToFollowPageNumber.Location = New System.Drawing.Point(9, 167)
        Me.LabelTextToFollowPageNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelTextToFollowPageNumber.Name = "LabelTextToFollowPageNumber"
        Me.LabelTextToFollowPageNumber.Size = New System.Drawing.Size(194, 17)
        Me.LabelTextToFollowPageNumber.TabIndex = 17
        Me.LabelTextToFollowPageNumber.Text = "Text To Follow Number/Letter"
        '
        'TextBoxTextToFollowPageNumber
        '
        Me.TextBoxTextToFollowPageNumber.Location = New System.Drawing.Point(238, 165)
        Me.TextBoxTextToFollowPageNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBoxTextToFollowPageNumber.Name = "TextBoxTextToFollowPageNumber"
        Me.TextBoxTextToFollowPageNumber.Size = New System.Drawing.Size(195, 22)
        Me.TextBoxTextToFollowPageNumber.TabIndex = 4
        '
        'GroupBoxHPOdd
        '
        Me.GroupBoxHPOdd.Controls.Add(Me.RadioButtonLeftEdgeOdd)
        Me.GroupBoxHPOdd.Controls.Add(Me.RadioButtonRightEdgeOdd)
        Me.GroupBoxHPOdd.Controls.Add(Me.RadioButtonLeftMarginOdd)
        Me.GroupBoxHPOdd.Controls.Add(Me.RadioButtonRightMarginOdd)
        Me.GroupBoxHPOdd.Controls.Add(Me.RadioButtonMidRightOdd)
        Me.GroupBoxHPOdd.Controls.Add(Me.RadioButtonMidLeftOdd)
        Me.GroupBoxHPOdd.Controls.Add(Me.RadioButtonCenterOdd)
        Me.GroupBoxHPOdd.Location = New System.Drawing.Point(456, 76)
        Me.GroupBoxHPOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxHPOdd.Name = "GroupBoxHPOdd"
        Me.GroupBoxHPOdd.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxHPOdd.Size = New System.Drawing.Size(276, 245)
        Me.GroupBoxHPOdd.TabIndex = 9
        Me.GroupBoxHPOdd.TabStop = False
        Me.GroupBoxHPOdd.Text = "GroupBoxHPOdd"
        '
        'RadioButtonLeftEdgeOdd
        '
        Me.RadioButtonLeftEdgeOdd.AutoSize = True
        Me.RadioButtonLeftEdgeOdd.Location = New System.Drawing.Point(19, 35)
        Me.RadioButtonLeftEdgeOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLeftEdgeOdd.Name = "RadioButtonLeftEdgeOdd"
        Me.RadioButtonLeftEdgeOdd.Size = New System.Drawing.Size(90, 21)
        Me.RadioButtonLeftEdgeOdd.TabIndex = 28
        Me.RadioButtonLeftEdgeOdd.TabStop = True
        Me.RadioButtonLeftEdgeOdd.Text = "Left Edge"
        Me.RadioButtonLeftEdgeOdd.UseVisualStyleBackColor = True
        '
        'RadioButtonRightEdgeOdd
        '
        Me.RadioButtonRightEdgeOdd.AutoSize = True
        Me.RadioButtonRightEdgeOdd.Location = New System.Drawing.Point(18, 210)
        Me.RadioButtonRightEdgeOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonRightEdgeOdd.Name = "RadioButtonRightEdgeOdd"
        Me.RadioButtonRightEdgeOdd.Size = New System.Drawing.Size(95, 21)
        Me.RadioButtonRightEdgeOdd.TabIndex = 27
        Me.RadioButtonRightEdgeOdd.TabStop = True
        Me.RadioButtonRightEdgeOdd.Text = "RightEdge"
        Me.RadioButtonRightEdgeOdd.UseVisualStyleBackColor = True
        '
        'RadioButtonLeftMarginOdd
        '
        Me.RadioButtonLeftMarginOdd.AutoSize = True
        Me.RadioButtonLeftMarginOdd.Location = New System.Drawing.Point(19, 64)
        Me.RadioButtonLeftMarginOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLeftMarginOdd.Name = "RadioButtonLeftMarginOdd"
        Me.RadioButtonLeftMarginOdd.Size = New System.Drawing.Size(100, 21)
        Me.RadioButtonLeftMarginOdd.TabIndex = 22
        Me.RadioButtonLeftMarginOdd.Text = "Left Margin"
        Me.RadioButtonLeftMarginOdd.UseVisualStyleBackColor = True
        '
        'RadioButtonRightMarginOdd
        '
        Me.RadioButtonRightMarginOdd.AutoSize = True
        Me.RadioButtonRightMarginOdd.Checked = True
        Me.RadioButtonRightMarginOdd.Location = New System.Drawing.Point(18, 181)
        Me.RadioButtonRightMarginOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonRightMarginOdd.Name = "RadioButtonRightMarginOdd"
        Me.RadioButtonRightMarginOdd.Size = New System.Drawing.Size(109, 21)
        Me.RadioButtonRightMarginOdd.TabIndex = 26
        Me.RadioButtonRightMarginOdd.TabStop = True
        Me.RadioButtonRightMarginOdd.Text = "Right Margin"
        Me.RadioButtonRightMarginOdd.UseVisualStyleBackColor = True
        '
        'RadioButtonMidRightOdd
        '
        Me.RadioButtonMidRightOdd.AutoSize = True
        Me.RadioButtonMidRightOdd.Location = New System.Drawing.Point(18, 152)
        Me.RadioButtonMidRightOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonMidRightOdd.Name = "RadioButtonMidRightOdd"
        Me.RadioButtonMidRightOdd.Size = New System.Drawing.Size(88, 21)
        Me.RadioButtonMidRightOdd.TabIndex = 25
        Me.RadioButtonMidRightOdd.Text = "Mid Right"
        Me.RadioButtonMidRightOdd.UseVisualStyleBackColor = True
        '
        'RadioButtonMidLeftOdd
        '
        Me.RadioButtonMidLeftOdd.AutoSize = True
        Me.RadioButtonMidLeftOdd.Location = New System.Drawing.Point(19, 94)
        Me.RadioButtonMidLeftOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonMidLeftOdd.Name = "RadioButtonMidLeftOdd"
        Me.RadioButtonMidLeftOdd.Size = New System.Drawing.Size(79, 21)
        Me.RadioButtonMidLeftOdd.TabIndex = 23
        Me.RadioButtonMidLeftOdd.Text = "Mid Left"
        Me.RadioButtonMidLeftOdd.UseVisualStyleBackColor = True
        '
        'RadioButtonCenterOdd
        '
        Me.RadioButtonCenterOdd.AutoSize = True
        Me.RadioButtonCenterOdd.Location = New System.Drawing.Point(19, 123)
        Me.RadioButtonCenterOdd.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonCenterOdd.Name = "RadioButtonCenterOdd"
        Me.RadioButtonCenterOdd.Size = New System.Drawing.Size(71, 21)
        Me.RadioButtonCenterOdd.TabIndex = 24
        Me.RadioButtonCenterOdd.Text = "Center"
        Me.RadioButtonCenterOdd.UseVisualStyleBackColor = True
        '
        'GroupBoxHPEven
        '
        Me.GroupBoxHPEven.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.GroupBoxHPEven.Controls.Add(Me.RadioButtonLeftEdgeEven)
        Me.GroupBoxHPEven.Controls.Add(Me.RadioButtonRightEdgeEven)
        Me.GroupBoxHPEven.Controls.Add(Me.RadioButtonRightMarginEven)
        Me.GroupBoxHPEven.Controls.Add(Me.RadioButtonMidRightEven)
        Me.GroupBoxHPEven.Controls.Add(Me.RadioButtonCenterEven)
        Me.GroupBoxHPEven.Controls.Add(Me.RadioButtonMidLeftEven)
        Me.GroupBoxHPEven.Controls.Add(Me.RadioButtonLeftMarginEven)
        Me.GroupBoxHPEven.Location = New System.Drawing.Point(765, 73)
        Me.GroupBoxHPEven.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxHPEven.Name = "GroupBoxHPEven"
        Me.GroupBoxHPEven.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxHPEven.Size = New System.Drawing.Size(257, 245)
        Me.GroupBoxHPEven.TabIndex = 10
        Me.GroupBoxHPEven.TabStop = False
        Me.GroupBoxHPEven.Text = "GroupBoxHPEven"
        '
        'RadioButtonLeftEdgeEven
        '
        Me.RadioButtonLeftEdgeEven.AutoSize = True
        Me.RadioButtonLeftEdgeEven.Location = New System.Drawing.Point(19, 38)
        Me.RadioButtonLeftEdgeEven.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLeftEdgeEven.Name = "RadioButtonLeftEdgeEven"
        Me.RadioButtonLeftEdgeEven.Size = New System.Drawing.Size(90, 21)
        Me.RadioButtonLeftEdgeEven.TabIndex = 6
        Me.RadioButtonLeftEdgeEven.TabStop = True
        Me.RadioButtonLeftEdgeEven.Text = "Left Edge"
        Me.RadioButtonLeftEdgeEven.UseVisualStyleBackColor = True
        '
        'RadioButtonRightEdgeEven
        '
        Me.RadioButtonRightEdgeEven.AutoSize = True
        Me.RadioButtonRightEdgeEven.Location = New System.Drawing.Point(19, 213)
        Me.RadioButtonRightEdgeEven.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonRightEdgeEven.Name = "RadioButtonRightEdgeEven"
        Me.RadioButtonRightEdgeEven.Size = New System.Drawing.Size(99, 21)
        Me.RadioButtonRightEdgeEven.TabIndex = 5
        Me.RadioButtonRightEdgeEven.TabStop = True
        Me.RadioButtonRightEdgeEven.Text = "Right Edge"
        Me.RadioButtonRightEdgeEven.UseVisualStyleBackColor = True
        '
        'RadioButtonRightMarginEven
        '
        Me.RadioButtonRightMarginEven.AutoSize = True
        Me.RadioButtonRightMarginEven.Checked = True
        Me.RadioButtonRightMarginEven.Location = New System.Drawing.Point(19, 184)
        Me.RadioButtonRightMarginEven.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonRightMarginEven.Name = "RadioButtonRightMarginEven"
        Me.RadioButtonRightMarginEven.Size = New System.Drawing.Size(109, 21)
        Me.RadioButtonRightMarginEven.TabIndex = 4
        Me.RadioButtonRightMarginEven.TabStop = True
        Me.RadioButtonRightMarginEven.Text = "Right Margin"
        Me.RadioButtonRightMarginEven.UseVisualStyleBackColor = True
        '
        'RadioButtonMidRightEven
        '
        Me.RadioButtonMidRightEven.AutoSize = True
        Me.RadioButtonMidRightEven.Location = New System.Drawing.Point(19, 155)
        Me.RadioButtonMidRightEven.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonMidRightEven.Name = "RadioButtonMidRightEven"
        Me.RadioButtonMidRightEven.Size = New System.Drawing.Size(88, 21)
        Me.RadioButtonMidRightEven.TabIndex = 3
        Me.RadioButtonMidRightEven.Text = "Mid Right"
        Me.RadioButtonMidRightEven.UseVisualStyleBackColor = True
        '
        'RadioButtonCenterEven
        '
        Me.RadioButtonCenterEven.AutoSize = True
        Me.RadioButtonCenterEven.Location = New System.Drawing.Point(19, 126)
        Me.RadioButtonCenterEven.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonCenterEven.Name = "RadioButtonCenterEven"
        Me.RadioButtonCenterEven.Size = New System.Drawing.Size(71, 21)
        Me.RadioButtonCenterEven.TabIndex = 2
        Me.RadioButtonCenterEven.Text = "Center"
        Me.RadioButtonCenterEven.UseVisualStyleBackColor = True
        '
        'RadioButtonMidLeftEven
        '
        Me.RadioButtonMidLeftEven.AutoSize = True
        Me.RadioButtonMidLeftEven.Location = New System.Drawing.Point(19, 97)
        Me.RadioButtonMidLeftEven.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonMidLeftEven.Name = "RadioButtonMidLeftEven"
        Me.RadioButtonMidLeftEven.Size = New System.Drawing.Size(79, 21)
        Me.RadioButtonMidLeftEven.TabIndex = 1
        Me.RadioButtonMidLeftEven.Text = "Mid Left"
        Me.RadioButtonMidLeftEven.UseVisualStyleBackColor = True
        '
        'RadioButtonLeftMarginEven
        '
        Me.RadioButtonLeftMarginEven.AutoSize = True
        Me.RadioButtonLeftMarginEven.Location = New System.Drawing.Point(19, 67)
        Me.RadioButtonLeftMarginEven.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButtonLeftMarginEven.Name = "RadioButtonLeftMarginEven"
        Me.RadioButtonLeftMarginEven.Size = New System.Drawing.Size(100, 21)
        Me.RadioButtonLeftMarginEven.TabIndex = 0
        Me.RadioButtonLeftMarginEven.Text = "Left Margin"
        Me.RadioButtonLeftMarginEven.UseVisualStyleBackColor = True
        '
        'ComboBoxNumberFieldDigits
        '
        Me.ComboBoxNumberFieldDigits.FormattingEnabled = True
        Me.ComboBoxNumberFieldDigits.Items.AddRange(New Object() {"2", "3", "4", "5", "6"})
        Me.ComboBoxNumberFieldDigits.Location = New System.Drawing.Point(180, 5)
        Me.ComboBoxNumberFieldDigits.Margin = New System.Windows.Forms.Padding(4)
        Me.ComboBoxNumberFieldDigits.Name = "ComboBoxNumberFieldDigits"
        Me.ComboBoxNumberFieldDigits.Size = New System.Drawing.Size(46, 24)
        Me.ComboBoxNumberFieldDigits.TabIndex = 6
        Me.ComboBoxNumberFieldDigits.Text = "6"
        '
        'LabelDigitNumberField
        '
        Me.LabelDigitNumberField.AutoSize = True
        Me.LabelDigitNumberField.Location = New System.Drawing.Point(230, 8)
        Me.LabelDigitNumberField.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelDigitNumberField.Name = "LabelDigitNumberField"
        Me.LabelDigitNumberField.Size = New System.Drawing.Size(124, 17)
        Me.LabelDigitNumberField.TabIndex = 34
        Me.LabelDigitNumberField.Text = "Digit Number Field"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBoxLeadingZeros)
        Me.Panel1.Controls.Add(Me.LabelDigitNumberField)
        Me.Panel1.Controls.Add(Me.ComboBoxNumberFieldDigits)
        Me.Panel1.Location = New System.Drawing.Point(12, 200)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(421, 44)
        Me.Panel1.TabIndex = 35
        '
        'PrintDocument10
        '
        '
        'PrintDocument11
        '
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.LabelPrintAll)
        Me.Panel2.Controls.Add(Me.LabelPrintNext)
        Me.Panel2.Controls.Add(Me.LabelPaperAndLabelNumbering)
        Me.Panel2.Controls.Add(Me.GroupBoxPaperSize)
        Me.Panel2.Controls.Add(Me.ButtonPrintNext)
        Me.Panel2.Controls.Add(Me.ButtonPrintAll)
        Me.Panel2.Location = New System.Drawing.Point(12, 337)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(321, 394)
        Me.Panel2.TabIndex = 36
        '
        'LabelPrintAll
        '
        Me.LabelPrintAll.AutoSize = True
        Me.LabelPrintAll.Location = New System.Drawing.Point(125, 353)
        Me.LabelPrintAll.Name = "LabelPrintAll"
        Me.LabelPrintAll.Size = New System.Drawing.Size(146, 17)
        Me.LabelPrintAll.TabIndex = 16
        Me.LabelPrintAll.Text = "Print All Pages/Labels"
        '
        'LabelPrintNext
        '
        Me.LabelPrintNext.AutoSize = True
        Me.LabelPrintNext.Location = New System.Drawing.Point(123, 309)
        Me.LabelPrintNext.Name = "LabelPrintNext"
        Me.LabelPrintNext.Size = New System.Drawing.Size(145, 17)
        Me.LabelPrintNext.TabIndex = 15
        Me.LabelPrintNext.Text = "Print Next Page/Label"
        '
        'LabelPaperAndLabelNumbering
        '
        Me.LabelPaperAndLabelNumbering.AutoSize = True
        Me.LabelPaperAndLabelNumbering.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPaperAndLabelNumbering.Location = New System.Drawing.Point(3, 3)
        Me.LabelPaperAndLabelNumbering.Name = "LabelPaperAndLabelNumbering"
        Me.LabelPaperAndLabelNumbering.Size = New System.Drawing.Size(222, 17)
        Me.LabelPaperAndLabelNumbering.TabIndex = 14
        Me.LabelPaperAndLabelNumbering.Text = "  Paper And Label Numbering"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.ProgressBar1)
        Me.Panel3.Controls.Add(Me.LabelMerge)
        Me.Panel3.Controls.Add(Me.LabelBrowse)
        Me.Panel3.Controls.Add(Me.ButtonSaveProjectAsNewPDFFile)
        Me.Panel3.Controls.Add(Me.ButtonAddPDFFileToProject)
        Me.Panel3.Controls.Add(Me.ListBoxPDFFilesInProject)
        Me.Panel3.Controls.Add(Me.LabelPDFFileNumbering)
        Me.Panel3.Location = New System.Drawing.Point(352, 337)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(760, 394)
        Me.Panel3.TabIndex = 37
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(367, 3)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(363, 23)
        Me.ProgressBar1.TabIndex = 6
        Me.ProgressBar1.Visible = False
        '
        'LabelMerge
        '
        Me.LabelMerge.AutoSize = True
        Me.LabelMerge.Location = New System.Drawing.Point(233, 353)
        Me.LabelMerge.Name = "LabelMerge"
        Me.LabelMerge.Size = New System.Drawing.Size(460, 17)
        Me.LabelMerge.TabIndex = 5
        Me.LabelMerge.Text = "Merge Files in Project, Number All Pages, Save Project as New PDF File"
        '
        'LabelBrowse
        '
        Me.LabelBrowse.AutoSize = True
        Me.LabelBrowse.Location = New System.Drawing.Point(233, 309)
        Me.LabelBrowse.Name = "LabelBrowse"
        Me.LabelBrowse.Size = New System.Drawing.Size(264, 17)
        Me.LabelBrowse.TabIndex = 4
        Me.LabelBrowse.Text = "Browse For and Add PDF Files to Project"
        '
        'ButtonSaveProjectAsNewPDFFile
        '
        Me.ButtonSaveProjectAsNewPDFFile.Location = New System.Drawing.Point(19, 346)
        Me.ButtonSaveProjectAsNewPDFFile.Name = "ButtonSaveProjectAsNewPDFFile"
        Me.ButtonSaveProjectAsNewPDFFile.Size = New System.Drawing.Size(205, 30)
        Me.ButtonSaveProjectAsNewPDFFile.TabIndex = 3
        Me.ButtonSaveProjectAsNewPDFFile.Text = "Save Project as New PDF File"
        Me.ButtonSaveProjectAsNewPDFFile.UseVisualStyleBackColor = True
        '
        'ButtonAddPDFFileToProject
        '
        Me.ButtonAddPDFFileToProject.Location = New System.Drawing.Point(19, 302)
        Me.ButtonAddPDFFileToProject.Name = "ButtonAddPDFFileToProject"
        Me.ButtonAddPDFFileToProject.Size = New System.Drawing.Size(205, 30)
        Me.ButtonAddPDFFileToProject.TabIndex = 2
        Me.ButtonAddPDFFileToProject.Text = "Add PDF File to Project"
        Me.ButtonAddPDFFileToProject.UseVisualStyleBackColor = True
        '
        'ListBoxPDFFilesInProject
        '
        Me.ListBoxPDFFilesInProject.FormattingEnabled = True
        Me.ListBoxPDFFilesInProject.HorizontalScrollbar = True
        Me.ListBoxPDFFilesInProject.ItemHeight = 16
        Me.ListBoxPDFFilesInProject.Location = New System.Drawing.Point(3, 30)
        Me.ListBoxPDFFilesInProject.Name = "ListBoxPDFFilesInProject"
        Me.ListBoxPDFFilesInProject.ScrollAlwaysVisible = True
        Me.ListBoxPDFFilesInProject.Size = New System.Drawing.Size(752, 260)
        Me.ListBoxPDFFilesInProject.TabIndex = 1
        '
        'LabelPDFFileNumbering
        '
        Me.LabelPDFFileNumbering.AutoSize = True
        Me.LabelPDFFileNumbering.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPDFFileNumbering.Location = New System.Drawing.Point(3, 3)
        Me.LabelPDFFileNumbering.Name = "LabelPDFFileNumbering"
        Me.LabelPDFFileNumbering.Size = New System.Drawing.Size(301, 17)
        Me.LabelPDFFileNumbering.TabIndex = 0
        Me.LabelPDFFileNumbering.Text = "PDF File Numbering - No Files In Project"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Multiselect = True
        '
        'LabelOmit
        '
        Me.LabelOmit.AutoSize = True
        Me.LabelOmit.Location = New System.Drawing.Point(301, 102)
        Me.LabelOmit.Name = "LabelOmit"
        Me.LabelOmit.Size = New System.Drawing.Size(132, 17)
        Me.LabelOmit.TabIndex = 38
        Me.LabelOmit.Text = "(Omit for PDF Files)"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.ButtonExit
        Me.ClientSize = New System.Drawing.Size(1129, 763)
        Me.Controls.Add(Me.LabelOmit)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBoxHPEven)
        Me.Controls.Add(Me.GroupBoxHPOdd)
        Me.Controls.Add(Me.TextBoxTextToFollowPageNumber)
        Me.Controls.Add(Me.LabelTextToFollowPageNumber)
        Me.Controls.Add(Me.TextBoxTextToPrecedePageNumber)
        Me.Controls.Add(Me.LabelCopyright)
        Me.Controls.Add(Me.GroupBoxVerticalPosition)
        Me.Controls.Add(Me.MaskedTextBoxEndingPageNumber)
        Me.Controls.Add(Me.MaskedTextBoxBeginningPageNumber)
        Me.Controls.Add(Me.ButtonSelectFont)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.LabelTextToPrecedePageNumber)
        Me.Controls.Add(Me.LabelEndingPageNumber)
        Me.Controls.Add(Me.LabelBeginningPageNumber)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpKeyword(Me, "")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ezBates Special Edition 6.1 Demo -- Page Numbering Software for Paper Docs, L" & _
    "abels, and PDF Files"
        Me.GroupBoxVerticalPosition.ResumeLayout(False)
        Me.GroupBoxVerticalPosition.PerformLayout()
        Me.GroupBoxPaperSize.ResumeLayout(False)
        Me.GroupBoxPaperSize.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBoxHPOdd.ResumeLayout(False)
        Me.GroupBoxHPOdd.PerformLayout()
        Me.GroupBoxHPEven.ResumeLayout(False)
        Me.GroupBoxHPEven.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
