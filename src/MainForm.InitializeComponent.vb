Imports System.Threading
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Drawing.Color
Imports Microsoft.VisualBasic
Imports System.io
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Editor2 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPageSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.nmuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRedo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInsertTimeDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFormat = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetDefaultFont = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetDefaultColor = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSetFont = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWordWrap = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConvertToUpper = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConvertToLower = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSetPageTitles = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDocumentation = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.UndoToolButton = New System.Windows.Forms.ToolStripButton()
        Me.RedoToolButton = New System.Windows.Forms.ToolStripButton()
        Me.CutToolButton = New System.Windows.Forms.ToolStripButton()
        Me.CopyToolButton = New System.Windows.Forms.ToolStripButton()
        Me.PasteToolButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuBold = New System.Windows.Forms.ToolStripButton()
        Me.mnuItalic = New System.Windows.Forms.ToolStripButton()
        Me.mnuUnderline = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.FindToolButton = New System.Windows.Forms.ToolStripButton()
        Me.HelpToolButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.EncodeButton = New System.Windows.Forms.Button()
        Me.decodeButton = New System.Windows.Forms.Button()
        Me.DecryptButton = New System.Windows.Forms.Button()
        Me.EncryptButton = New System.Windows.Forms.Button()
        Me.FontsComboBox = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.dateTimeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RegCodeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PathLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CopyrightLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EnterYourMasterPasswordPromtLabel = New System.Windows.Forms.Label()
        Me.txtMasterPassword = New System.Windows.Forms.TextBox()
        Me.ButnSave = New System.Windows.Forms.Button()
        Me.SavedLabel = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorButtonPanel = New System.Windows.Forms.Panel()
        Me.FontPanel = New System.Windows.Forms.Panel()
        Me.PanelFrame = New System.Windows.Forms.Panel()
        Me.PrintPanel = New System.Windows.Forms.Panel()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.BoldPanel = New System.Windows.Forms.Panel()
        Me.UnderlinePanel = New System.Windows.Forms.Panel()
        Me.ItalicsPanel = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ResetCounterButton = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelLargeText = New System.Windows.Forms.Label()
        Me.LabelMediumText = New System.Windows.Forms.Label()
        Me.LabelSmallText = New System.Windows.Forms.Label()
        Me.ColorPictureBox = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SaveTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PanelFrame.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ColorPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Editor2
        '
        Me.Editor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Editor2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Editor2.Location = New System.Drawing.Point(839, 246)
        Me.Editor2.Name = "Editor2"
        Me.Editor2.Size = New System.Drawing.Size(60, 74)
        Me.Editor2.TabIndex = 0
        Me.Editor2.Text = ""
        Me.Editor2.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuFormat, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(969, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.mnuPageSetup, Me.ToolStripSeparator25, Me.ToolStripSeparator26, Me.mnuPreview, Me.mnuPrint, Me.ToolStripSeparator3, Me.nmuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "File"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(130, 6)
        '
        'mnuPageSetup
        '
        Me.mnuPageSetup.Name = "mnuPageSetup"
        Me.mnuPageSetup.Size = New System.Drawing.Size(133, 22)
        Me.mnuPageSetup.Text = "Page Setup"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(130, 6)
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(130, 6)
        '
        'mnuPreview
        '
        Me.mnuPreview.Name = "mnuPreview"
        Me.mnuPreview.Size = New System.Drawing.Size(133, 22)
        Me.mnuPreview.Text = "Preview"
        '
        'mnuPrint
        '
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(133, 22)
        Me.mnuPrint.Text = "Print"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(130, 6)
        '
        'nmuExit
        '
        Me.nmuExit.Name = "nmuExit"
        Me.nmuExit.Size = New System.Drawing.Size(133, 22)
        Me.nmuExit.Text = "Exit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUndo, Me.mnuRedo, Me.ToolStripSeparator4, Me.mnuCut, Me.mnuCopy, Me.mnuPaste, Me.mnuDelete, Me.ToolStripSeparator5, Me.mnuFind, Me.ToolStripSeparator6, Me.mnuSelectAll, Me.mnuInsertTimeDate})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnuEdit.Text = "Edit"
        '
        'mnuUndo
        '
        Me.mnuUndo.Name = "mnuUndo"
        Me.mnuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.mnuUndo.Size = New System.Drawing.Size(164, 22)
        Me.mnuUndo.Text = "Undo"
        '
        'mnuRedo
        '
        Me.mnuRedo.Name = "mnuRedo"
        Me.mnuRedo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.mnuRedo.Size = New System.Drawing.Size(164, 22)
        Me.mnuRedo.Text = "Redo"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(161, 6)
        '
        'mnuCut
        '
        Me.mnuCut.Name = "mnuCut"
        Me.mnuCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuCut.Size = New System.Drawing.Size(164, 22)
        Me.mnuCut.Text = "Cut"
        '
        'mnuCopy
        '
        Me.mnuCopy.Name = "mnuCopy"
        Me.mnuCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuCopy.Size = New System.Drawing.Size(164, 22)
        Me.mnuCopy.Text = "Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPaste.Size = New System.Drawing.Size(164, 22)
        Me.mnuPaste.Text = "Paste"
        '
        'mnuDelete
        '
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.mnuDelete.Size = New System.Drawing.Size(164, 22)
        Me.mnuDelete.Text = "Delete"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(161, 6)
        '
        'mnuFind
        '
        Me.mnuFind.Name = "mnuFind"
        Me.mnuFind.Size = New System.Drawing.Size(164, 22)
        Me.mnuFind.Text = "Find"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(161, 6)
        '
        'mnuSelectAll
        '
        Me.mnuSelectAll.Name = "mnuSelectAll"
        Me.mnuSelectAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuSelectAll.Size = New System.Drawing.Size(164, 22)
        Me.mnuSelectAll.Text = "Select All"
        '
        'mnuInsertTimeDate
        '
        Me.mnuInsertTimeDate.Name = "mnuInsertTimeDate"
        Me.mnuInsertTimeDate.Size = New System.Drawing.Size(164, 22)
        Me.mnuInsertTimeDate.Text = "Insert Time/Date"
        '
        'mnuFormat
        '
        Me.mnuFormat.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetDefaultFont, Me.mnuSetDefaultColor, Me.ToolStripSeparator7, Me.mnuSetFont, Me.mnuWordWrap, Me.mnuConvertToUpper, Me.mnuConvertToLower, Me.ToolStripSeparator19, Me.mnuSetPageTitles})
        Me.mnuFormat.Name = "mnuFormat"
        Me.mnuFormat.Size = New System.Drawing.Size(57, 20)
        Me.mnuFormat.Text = "Format"
        '
        'mnuSetDefaultFont
        '
        Me.mnuSetDefaultFont.Name = "mnuSetDefaultFont"
        Me.mnuSetDefaultFont.Size = New System.Drawing.Size(207, 22)
        Me.mnuSetDefaultFont.Text = "Set Default Font"
        '
        'mnuSetDefaultColor
        '
        Me.mnuSetDefaultColor.Name = "mnuSetDefaultColor"
        Me.mnuSetDefaultColor.Size = New System.Drawing.Size(207, 22)
        Me.mnuSetDefaultColor.Text = "Set Default Color"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(204, 6)
        '
        'mnuSetFont
        '
        Me.mnuSetFont.Name = "mnuSetFont"
        Me.mnuSetFont.Size = New System.Drawing.Size(207, 22)
        Me.mnuSetFont.Text = "Font"
        '
        'mnuWordWrap
        '
        Me.mnuWordWrap.Name = "mnuWordWrap"
        Me.mnuWordWrap.Size = New System.Drawing.Size(207, 22)
        Me.mnuWordWrap.Text = "Word Wrap"
        '
        'mnuConvertToUpper
        '
        Me.mnuConvertToUpper.Name = "mnuConvertToUpper"
        Me.mnuConvertToUpper.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.mnuConvertToUpper.Size = New System.Drawing.Size(207, 22)
        Me.mnuConvertToUpper.Text = "Convert to Upper"
        '
        'mnuConvertToLower
        '
        Me.mnuConvertToLower.Name = "mnuConvertToLower"
        Me.mnuConvertToLower.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuConvertToLower.Size = New System.Drawing.Size(207, 22)
        Me.mnuConvertToLower.Text = "Convert to Lower"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(204, 6)
        '
        'mnuSetPageTitles
        '
        Me.mnuSetPageTitles.Name = "mnuSetPageTitles"
        Me.mnuSetPageTitles.Size = New System.Drawing.Size(207, 22)
        Me.mnuSetPageTitles.Text = "Set Page Titles"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout, Me.mnuDocumentation})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(157, 22)
        Me.mnuAbout.Text = "About"
        '
        'mnuDocumentation
        '
        Me.mnuDocumentation.Name = "mnuDocumentation"
        Me.mnuDocumentation.Size = New System.Drawing.Size(157, 22)
        Me.mnuDocumentation.Text = "Documentation"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.SaveToolButton, Me.PrintToolButton, Me.toolStripSeparator, Me.UndoToolButton, Me.RedoToolButton, Me.CutToolButton, Me.CopyToolButton, Me.PasteToolButton, Me.toolStripSeparator1, Me.mnuBold, Me.mnuItalic, Me.mnuUnderline, Me.ToolStripSeparator16, Me.FindToolButton, Me.HelpToolButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(969, 60)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = False
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(55, 57)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'SaveToolButton
        '
        Me.SaveToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolButton.Image = CType(resources.GetObject("SaveToolButton.Image"), System.Drawing.Image)
        Me.SaveToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolButton.Name = "SaveToolButton"
        Me.SaveToolButton.Size = New System.Drawing.Size(23, 57)
        Me.SaveToolButton.Text = "&Save"
        Me.SaveToolButton.ToolTipText = "Save "
        '
        'PrintToolButton
        '
        Me.PrintToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolButton.Image = CType(resources.GetObject("PrintToolButton.Image"), System.Drawing.Image)
        Me.PrintToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolButton.Name = "PrintToolButton"
        Me.PrintToolButton.Size = New System.Drawing.Size(23, 57)
        Me.PrintToolButton.Text = "&Print"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 60)
        '
        'UndoToolButton
        '
        Me.UndoToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UndoToolButton.Image = CType(resources.GetObject("UndoToolButton.Image"), System.Drawing.Image)
        Me.UndoToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UndoToolButton.Name = "UndoToolButton"
        Me.UndoToolButton.Size = New System.Drawing.Size(23, 57)
        Me.UndoToolButton.Text = "&Undo"
        '
        'RedoToolButton
        '
        Me.RedoToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RedoToolButton.Image = CType(resources.GetObject("RedoToolButton.Image"), System.Drawing.Image)
        Me.RedoToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RedoToolButton.Name = "RedoToolButton"
        Me.RedoToolButton.Size = New System.Drawing.Size(23, 57)
        Me.RedoToolButton.Text = "&Redo"
        '
        'CutToolButton
        '
        Me.CutToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolButton.Image = CType(resources.GetObject("CutToolButton.Image"), System.Drawing.Image)
        Me.CutToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolButton.Name = "CutToolButton"
        Me.CutToolButton.Size = New System.Drawing.Size(23, 57)
        Me.CutToolButton.Text = "C&ut"
        '
        'CopyToolButton
        '
        Me.CopyToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolButton.Image = CType(resources.GetObject("CopyToolButton.Image"), System.Drawing.Image)
        Me.CopyToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolButton.Name = "CopyToolButton"
        Me.CopyToolButton.Size = New System.Drawing.Size(23, 57)
        Me.CopyToolButton.Text = "&Copy"
        '
        'PasteToolButton
        '
        Me.PasteToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolButton.Image = CType(resources.GetObject("PasteToolButton.Image"), System.Drawing.Image)
        Me.PasteToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolButton.Name = "PasteToolButton"
        Me.PasteToolButton.Size = New System.Drawing.Size(23, 57)
        Me.PasteToolButton.Text = "&Paste"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 60)
        '
        'mnuBold
        '
        Me.mnuBold.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuBold.Image = CType(resources.GetObject("mnuBold.Image"), System.Drawing.Image)
        Me.mnuBold.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.mnuBold.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuBold.Name = "mnuBold"
        Me.mnuBold.Size = New System.Drawing.Size(23, 57)
        Me.mnuBold.ToolTipText = "Bold"
        '
        'mnuItalic
        '
        Me.mnuItalic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuItalic.Image = CType(resources.GetObject("mnuItalic.Image"), System.Drawing.Image)
        Me.mnuItalic.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuItalic.Name = "mnuItalic"
        Me.mnuItalic.Size = New System.Drawing.Size(23, 57)
        Me.mnuItalic.ToolTipText = "Italic"
        '
        'mnuUnderline
        '
        Me.mnuUnderline.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.mnuUnderline.Image = CType(resources.GetObject("mnuUnderline.Image"), System.Drawing.Image)
        Me.mnuUnderline.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuUnderline.Name = "mnuUnderline"
        Me.mnuUnderline.Size = New System.Drawing.Size(23, 57)
        Me.mnuUnderline.ToolTipText = "Underline"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 60)
        '
        'FindToolButton
        '
        Me.FindToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FindToolButton.Image = CType(resources.GetObject("FindToolButton.Image"), System.Drawing.Image)
        Me.FindToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FindToolButton.Name = "FindToolButton"
        Me.FindToolButton.Size = New System.Drawing.Size(23, 57)
        Me.FindToolButton.ToolTipText = "Find"
        '
        'HelpToolButton
        '
        Me.HelpToolButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolButton.Image = CType(resources.GetObject("HelpToolButton.Image"), System.Drawing.Image)
        Me.HelpToolButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolButton.Name = "HelpToolButton"
        Me.HelpToolButton.Size = New System.Drawing.Size(23, 57)
        Me.HelpToolButton.Text = "He&lp"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FontDialog1
        '
        Me.FontDialog1.ShowApply = True
        Me.FontDialog1.ShowColor = True
        '
        'EncodeButton
        '
        Me.EncodeButton.Location = New System.Drawing.Point(1010, 215)
        Me.EncodeButton.Name = "EncodeButton"
        Me.EncodeButton.Size = New System.Drawing.Size(63, 23)
        Me.EncodeButton.TabIndex = 7
        Me.EncodeButton.Text = "Encode"
        Me.EncodeButton.UseVisualStyleBackColor = True
        '
        'decodeButton
        '
        Me.decodeButton.Location = New System.Drawing.Point(1008, 189)
        Me.decodeButton.Name = "decodeButton"
        Me.decodeButton.Size = New System.Drawing.Size(65, 23)
        Me.decodeButton.TabIndex = 8
        Me.decodeButton.Text = "decode"
        Me.decodeButton.UseVisualStyleBackColor = True
        '
        'DecryptButton
        '
        Me.DecryptButton.Location = New System.Drawing.Point(1010, 273)
        Me.DecryptButton.Name = "DecryptButton"
        Me.DecryptButton.Size = New System.Drawing.Size(107, 23)
        Me.DecryptButton.TabIndex = 12
        Me.DecryptButton.Text = "VB.Net Decrypt"
        Me.DecryptButton.UseVisualStyleBackColor = True
        '
        'EncryptButton
        '
        Me.EncryptButton.Location = New System.Drawing.Point(1010, 244)
        Me.EncryptButton.Name = "EncryptButton"
        Me.EncryptButton.Size = New System.Drawing.Size(98, 23)
        Me.EncryptButton.TabIndex = 13
        Me.EncryptButton.Text = "VB.Net Encrypt"
        Me.EncryptButton.UseVisualStyleBackColor = True
        '
        'FontsComboBox
        '
        Me.FontsComboBox.FormattingEnabled = True
        Me.FontsComboBox.Location = New System.Drawing.Point(87, 84)
        Me.FontsComboBox.Name = "FontsComboBox"
        Me.FontsComboBox.Size = New System.Drawing.Size(257, 21)
        Me.FontsComboBox.TabIndex = 16
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 161)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(815, 477)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 17
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.SteelBlue
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(807, 445)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(799, 437)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Tag = "RTB1"
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.WordWrap = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 28)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(807, 445)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(3, 3)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(801, 439)
        Me.RichTextBox2.TabIndex = 2
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.WordWrap = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RichTextBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 28)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(807, 445)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox3.TabIndex = 2
        Me.RichTextBox3.Text = ""
        Me.RichTextBox3.WordWrap = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.RichTextBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(807, 445)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox4.TabIndex = 2
        Me.RichTextBox4.Text = ""
        Me.RichTextBox4.WordWrap = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.RichTextBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 28)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(807, 445)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox5.TabIndex = 2
        Me.RichTextBox5.Text = ""
        Me.RichTextBox5.WordWrap = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.RichTextBox6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(807, 445)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox6.TabIndex = 2
        Me.RichTextBox6.Text = ""
        Me.RichTextBox6.WordWrap = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.RichTextBox7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 28)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(807, 445)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox7.TabIndex = 2
        Me.RichTextBox7.Text = ""
        Me.RichTextBox7.WordWrap = False
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.RichTextBox8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 28)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(807, 445)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox8.TabIndex = 2
        Me.RichTextBox8.Text = ""
        Me.RichTextBox8.WordWrap = False
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.RichTextBox9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 28)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(807, 445)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox9.TabIndex = 2
        Me.RichTextBox9.Text = ""
        Me.RichTextBox9.WordWrap = False
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.RichTextBox10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 28)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(807, 445)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'RichTextBox10
        '
        Me.RichTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.Size = New System.Drawing.Size(807, 445)
        Me.RichTextBox10.TabIndex = 2
        Me.RichTextBox10.Text = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dateTimeLabel, Me.ToolStripStatusLabel1, Me.RegCodeLabel, Me.ToolStripStatusLabel2, Me.PathLabel, Me.CopyrightLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 640)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(969, 22)
        Me.StatusStrip1.TabIndex = 18
        '
        'dateTimeLabel
        '
        Me.dateTimeLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.dateTimeLabel.Name = "dateTimeLabel"
        Me.dateTimeLabel.Size = New System.Drawing.Size(86, 17)
        Me.dateTimeLabel.Text = "DateTimeLabel"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(49, 17)
        Me.ToolStripStatusLabel1.Text = "              "
        '
        'RegCodeLabel
        '
        Me.RegCodeLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RegCodeLabel.BorderStyle = System.Windows.Forms.Border3DStyle.Raised
        Me.RegCodeLabel.Name = "RegCodeLabel"
        Me.RegCodeLabel.Size = New System.Drawing.Size(83, 17)
        Me.RegCodeLabel.Text = "RegCodeLabel"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(52, 17)
        Me.ToolStripStatusLabel2.Text = "               "
        '
        'PathLabel
        '
        Me.PathLabel.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PathLabel.Name = "PathLabel"
        Me.PathLabel.Size = New System.Drawing.Size(342, 17)
        Me.PathLabel.Spring = True
        Me.PathLabel.Text = "PathLabel"
        Me.PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CopyrightLabel
        '
        Me.CopyrightLabel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyrightLabel.Name = "CopyrightLabel"
        Me.CopyrightLabel.Size = New System.Drawing.Size(342, 17)
        Me.CopyrightLabel.Spring = True
        Me.CopyrightLabel.Text = "             Written by Jane Roe © "
        Me.CopyrightLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(9, 87)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(65, 35)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Master Password"
        '
        'EnterYourMasterPasswordPromtLabel
        '
        Me.EnterYourMasterPasswordPromtLabel.AutoSize = True
        Me.EnterYourMasterPasswordPromtLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterYourMasterPasswordPromtLabel.ForeColor = System.Drawing.Color.Tomato
        Me.EnterYourMasterPasswordPromtLabel.Location = New System.Drawing.Point(78, 126)
        Me.EnterYourMasterPasswordPromtLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EnterYourMasterPasswordPromtLabel.Name = "EnterYourMasterPasswordPromtLabel"
        Me.EnterYourMasterPasswordPromtLabel.Size = New System.Drawing.Size(318, 16)
        Me.EnterYourMasterPasswordPromtLabel.TabIndex = 20
        Me.EnterYourMasterPasswordPromtLabel.Text = "Enter your master password and press the Enter Key"
        '
        'txtMasterPassword
        '
        Me.txtMasterPassword.AcceptsReturn = True
        Me.txtMasterPassword.BackColor = System.Drawing.Color.NavajoWhite
        Me.txtMasterPassword.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMasterPassword.Location = New System.Drawing.Point(84, 95)
        Me.txtMasterPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMasterPassword.Name = "txtMasterPassword"
        Me.txtMasterPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtMasterPassword.Size = New System.Drawing.Size(180, 26)
        Me.txtMasterPassword.TabIndex = 0
        '
        'ButnSave
        '
        Me.ButnSave.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ButnSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButnSave.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButnSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButnSave.Location = New System.Drawing.Point(839, 161)
        Me.ButnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.ButnSave.Name = "ButnSave"
        Me.ButnSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButnSave.Size = New System.Drawing.Size(113, 30)
        Me.ButnSave.TabIndex = 22
        Me.ButnSave.Text = "&Save Changes"
        Me.ButnSave.UseVisualStyleBackColor = False
        Me.ButnSave.Visible = False
        '
        'SavedLabel
        '
        Me.SavedLabel.AutoSize = True
        Me.SavedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLabel.ForeColor = System.Drawing.Color.Salmon
        Me.SavedLabel.Location = New System.Drawing.Point(35, 49)
        Me.SavedLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SavedLabel.Name = "SavedLabel"
        Me.SavedLabel.Size = New System.Drawing.Size(55, 16)
        Me.SavedLabel.TabIndex = 23
        Me.SavedLabel.Text = "...saved"
        Me.SavedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SavedLabel.Visible = False
        '
        'CloseButton
        '
        Me.CloseButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CloseButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CloseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CloseButton.Location = New System.Drawing.Point(17, 5)
        Me.CloseButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(73, 40)
        Me.CloseButton.TabIndex = 24
        Me.CloseButton.Text = "Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ColorButtonPanel
        '
        Me.ColorButtonPanel.BackgroundImage = CType(resources.GetObject("ColorButtonPanel.BackgroundImage"), System.Drawing.Image)
        Me.ColorButtonPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ColorButtonPanel.Location = New System.Drawing.Point(3, 6)
        Me.ColorButtonPanel.Name = "ColorButtonPanel"
        Me.ColorButtonPanel.Size = New System.Drawing.Size(32, 29)
        Me.ColorButtonPanel.TabIndex = 198
        Me.ToolTip1.SetToolTip(Me.ColorButtonPanel, "Color Selector")
        '
        'FontPanel
        '
        Me.FontPanel.BackgroundImage = CType(resources.GetObject("FontPanel.BackgroundImage"), System.Drawing.Image)
        Me.FontPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FontPanel.Location = New System.Drawing.Point(39, 6)
        Me.FontPanel.Name = "FontPanel"
        Me.FontPanel.Size = New System.Drawing.Size(32, 29)
        Me.FontPanel.TabIndex = 199
        Me.ToolTip1.SetToolTip(Me.FontPanel, "Font Selector")
        '
        'PanelFrame
        '
        Me.PanelFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFrame.Controls.Add(Me.PrintPanel)
        Me.PanelFrame.Controls.Add(Me.SearchPanel)
        Me.PanelFrame.Controls.Add(Me.BoldPanel)
        Me.PanelFrame.Controls.Add(Me.UnderlinePanel)
        Me.PanelFrame.Controls.Add(Me.ItalicsPanel)
        Me.PanelFrame.Controls.Add(Me.ColorButtonPanel)
        Me.PanelFrame.Controls.Add(Me.FontPanel)
        Me.PanelFrame.Location = New System.Drawing.Point(87, 18)
        Me.PanelFrame.Name = "PanelFrame"
        Me.PanelFrame.Size = New System.Drawing.Size(257, 40)
        Me.PanelFrame.TabIndex = 200
        '
        'PrintPanel
        '
        Me.PrintPanel.BackgroundImage = CType(resources.GetObject("PrintPanel.BackgroundImage"), System.Drawing.Image)
        Me.PrintPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintPanel.Location = New System.Drawing.Point(220, 6)
        Me.PrintPanel.Name = "PrintPanel"
        Me.PrintPanel.Size = New System.Drawing.Size(32, 29)
        Me.PrintPanel.TabIndex = 203
        Me.ToolTip1.SetToolTip(Me.PrintPanel, "Print")
        '
        'SearchPanel
        '
        Me.SearchPanel.BackgroundImage = CType(resources.GetObject("SearchPanel.BackgroundImage"), System.Drawing.Image)
        Me.SearchPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPanel.Location = New System.Drawing.Point(186, 6)
        Me.SearchPanel.Name = "SearchPanel"
        Me.SearchPanel.Size = New System.Drawing.Size(32, 29)
        Me.SearchPanel.TabIndex = 202
        Me.ToolTip1.SetToolTip(Me.SearchPanel, "Find")
        '
        'BoldPanel
        '
        Me.BoldPanel.BackgroundImage = CType(resources.GetObject("BoldPanel.BackgroundImage"), System.Drawing.Image)
        Me.BoldPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BoldPanel.Location = New System.Drawing.Point(76, 6)
        Me.BoldPanel.Name = "BoldPanel"
        Me.BoldPanel.Size = New System.Drawing.Size(32, 29)
        Me.BoldPanel.TabIndex = 200
        Me.ToolTip1.SetToolTip(Me.BoldPanel, "Bold Text")
        '
        'UnderlinePanel
        '
        Me.UnderlinePanel.BackgroundImage = CType(resources.GetObject("UnderlinePanel.BackgroundImage"), System.Drawing.Image)
        Me.UnderlinePanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UnderlinePanel.Location = New System.Drawing.Point(148, 6)
        Me.UnderlinePanel.Name = "UnderlinePanel"
        Me.UnderlinePanel.Size = New System.Drawing.Size(32, 29)
        Me.UnderlinePanel.TabIndex = 201
        Me.ToolTip1.SetToolTip(Me.UnderlinePanel, "Underline Text")
        '
        'ItalicsPanel
        '
        Me.ItalicsPanel.BackgroundImage = CType(resources.GetObject("ItalicsPanel.BackgroundImage"), System.Drawing.Image)
        Me.ItalicsPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ItalicsPanel.Location = New System.Drawing.Point(112, 6)
        Me.ItalicsPanel.Name = "ItalicsPanel"
        Me.ItalicsPanel.Size = New System.Drawing.Size(32, 29)
        Me.ItalicsPanel.TabIndex = 200
        Me.ToolTip1.SetToolTip(Me.ItalicsPanel, "Italic Text")
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ResetCounterButton
        '
        Me.ResetCounterButton.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ResetCounterButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.ResetCounterButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetCounterButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ResetCounterButton.Location = New System.Drawing.Point(839, 199)
        Me.ResetCounterButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ResetCounterButton.Name = "ResetCounterButton"
        Me.ResetCounterButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ResetCounterButton.Size = New System.Drawing.Size(71, 40)
        Me.ResetCounterButton.TabIndex = 201
        Me.ResetCounterButton.Text = "Reset Counter"
        Me.ResetCounterButton.UseVisualStyleBackColor = False
        Me.ResetCounterButton.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelLargeText)
        Me.GroupBox3.Controls.Add(Me.LabelMediumText)
        Me.GroupBox3.Controls.Add(Me.LabelSmallText)
        Me.GroupBox3.Font = New System.Drawing.Font("Calibri", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(75, 74)
        Me.GroupBox3.TabIndex = 202
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Text Size"
        '
        'LabelLargeText
        '
        Me.LabelLargeText.AutoSize = True
        Me.LabelLargeText.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLargeText.Location = New System.Drawing.Point(8, 54)
        Me.LabelLargeText.Name = "LabelLargeText"
        Me.LabelLargeText.Size = New System.Drawing.Size(36, 14)
        Me.LabelLargeText.TabIndex = 2
        Me.LabelLargeText.Text = "Large"
        '
        'LabelMediumText
        '
        Me.LabelMediumText.AutoSize = True
        Me.LabelMediumText.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMediumText.Location = New System.Drawing.Point(8, 37)
        Me.LabelMediumText.Name = "LabelMediumText"
        Me.LabelMediumText.Size = New System.Drawing.Size(52, 14)
        Me.LabelMediumText.TabIndex = 1
        Me.LabelMediumText.Text = "Medium"
        '
        'LabelSmallText
        '
        Me.LabelSmallText.AutoSize = True
        Me.LabelSmallText.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSmallText.Location = New System.Drawing.Point(8, 20)
        Me.LabelSmallText.Name = "LabelSmallText"
        Me.LabelSmallText.Size = New System.Drawing.Size(38, 14)
        Me.LabelSmallText.TabIndex = 0
        Me.LabelSmallText.Text = "Small"
        '
        'ColorPictureBox
        '
        Me.ColorPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorPictureBox.Image = CType(resources.GetObject("ColorPictureBox.Image"), System.Drawing.Image)
        Me.ColorPictureBox.Location = New System.Drawing.Point(87, 63)
        Me.ColorPictureBox.Name = "ColorPictureBox"
        Me.ColorPictureBox.Size = New System.Drawing.Size(257, 16)
        Me.ColorPictureBox.TabIndex = 209
        Me.ColorPictureBox.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CloseButton)
        Me.Panel1.Controls.Add(Me.SavedLabel)
        Me.Panel1.Location = New System.Drawing.Point(833, 66)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(119, 70)
        Me.Panel1.TabIndex = 210
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.FontsComboBox)
        Me.GroupBox1.Controls.Add(Me.ColorPictureBox)
        Me.GroupBox1.Controls.Add(Me.PanelFrame)
        Me.GroupBox1.Location = New System.Drawing.Point(463, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 112)
        Me.GroupBox1.TabIndex = 211
        Me.GroupBox1.TabStop = False
        '
        'SaveTimer
        '
        Me.SaveTimer.Interval = 300000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 662)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ResetCounterButton)
        Me.Controls.Add(Me.ButnSave)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.EnterYourMasterPasswordPromtLabel)
        Me.Controls.Add(Me.txtMasterPassword)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.EncryptButton)
        Me.Controls.Add(Me.DecryptButton)
        Me.Controls.Add(Me.decodeButton)
        Me.Controls.Add(Me.EncodeButton)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Editor2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PasswordKeeperPlus"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PanelFrame.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ColorPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
