' Declares the controls and state of a Windows Forms window built around a tab control with ten
' pages, each holding a rich text box, plus a status strip, a master password prompt, formatting
' and print panels, print dialogs and a save timer. A few private fields hold per-window state,
' among them a filename, a page divider marker, a master password string and a dirty flag. The
' constructor runs InitializeComponent before anything else touches these controls. Dispose
' releases the designer's component container and then hands off to the base form.
#Region " Imports "

Imports System.Security.Cryptography
Imports System.Runtime.InteropServices

Imports System.ComponentModel

Imports System.Threading

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The tab pages and rich text boxes are declared in pairs, one box per page for ten pages;
    ''' WithEvents lets Handles clauses bind to them, and assigning a new object to a field moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents dateTimeLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RegCodeLabel As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The master password is typed into this text box; the MasterPW field below starts empty and
    ''' is separate from the box's text.
    ''' </summary>
    Friend WithEvents EnterYourMasterPasswordPromtLabel As System.Windows.Forms.Label
    Friend WithEvents txtMasterPassword As System.Windows.Forms.TextBox
    Friend WithEvents PathLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SavedLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CopyrightLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents FontPanel As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PanelFrame As System.Windows.Forms.Panel
    Friend WithEvents SearchPanel As System.Windows.Forms.Panel
    Friend WithEvents BoldPanel As System.Windows.Forms.Panel
    Friend WithEvents UnderlinePanel As System.Windows.Forms.Panel
    Friend WithEvents ItalicsPanel As System.Windows.Forms.Panel
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents mnuDocumentation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLargeText As System.Windows.Forms.Label
    Friend WithEvents LabelMediumText As System.Windows.Forms.Label
    Friend WithEvents LabelSmallText As System.Windows.Forms.Label
    Friend WithEvents PrintPanel As System.Windows.Forms.Panel
    Friend WithEvents mnuSetDefaultFont As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetDefaultColor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetPageTitles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This is a Windows Forms timer, so its Tick handler runs on the UI thread and can touch the
    ''' controls directly.
    ''' </summary>
    Friend WithEvents SaveTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator

    Private ButtonSaveCount As Integer = 0
    Private tabIndexValue As Integer = 0

    Dim fname As String
    Dim Filename As String = ""
    ''' <summary>
    ''' A per-instance field rather than a constant, so any code that reads or writes this marker
    ''' must see the same value for a given window.
    ''' </summary>
    Dim pageDivider As String = "~pg##~"
    Dim MasterPW As String = ""
    ''' <summary>
    ''' Starts False for each new window.
    ''' </summary>
    Dim isDirty As Boolean = False
    ''' <summary>
    ''' Typed As Object, so member calls on it are late-bound and resolved only at run time.
    ''' </summary>
    Friend Editor As Object

    ''' <summary>
    ''' Controls declared WithEvents above stay Nothing until InitializeComponent runs, so any setup
    ''' added here belongs after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the components throws.
        Try
            ' Managed components are released only on an explicit Dispose; on the finalizer path
            ' disposing is False and they are left alone. The container can also be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Calling the base class last lets it free the window handle and child controls after
            ' this form's own components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
