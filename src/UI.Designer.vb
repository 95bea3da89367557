<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UI
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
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
        Me.threadReadText = New System.ComponentModel.BackgroundWorker()
        Me.pnlTop = New System.Windows.Forms.Panel()
        Me.pnlMenu = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.picNav = New System.Windows.Forms.PictureBox()
        Me.cboSyntax = New System.Windows.Forms.ComboBox()
        Me.picLoader = New System.Windows.Forms.PictureBox()
        Me.picMinimize = New System.Windows.Forms.PictureBox()
        Me.picClose = New System.Windows.Forms.PictureBox()
        Me.pnlSidebar = New System.Windows.Forms.Panel()
        Me.pnlLittleSide = New System.Windows.Forms.Panel()
        Me.pnlBottom = New System.Windows.Forms.Panel()
        Me.picBottomCorner = New System.Windows.Forms.PictureBox()
        Me.pnlMargin = New System.Windows.Forms.Panel()
        Me.pnlRightMargin = New System.Windows.Forms.Panel()
        Me.pnlRichTextToolbar = New System.Windows.Forms.Panel()
        Me.pnlInnerToolbar = New System.Windows.Forms.Panel()
        Me.cboFonts = New System.Windows.Forms.ComboBox()
        Me.cboFontSize = New System.Windows.Forms.ComboBox()
        Me.pnlHideMarginTop = New System.Windows.Forms.Panel()
        Me.pnlHideMarginLeft = New System.Windows.Forms.Panel()
        Me.pnlHideMarginBottom = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.RichTextBox()
        Me.highlighter = New ScintillaNET.Scintilla()
        Me.pnlTop.SuspendLayout()
        Me.pnlMenu.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlRichTextToolbar.SuspendLayout()
        Me.pnlInnerToolbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.pnlTop.Controls.Add(Me.picLoader)
        Me.pnlTop.Controls.Add(Me.cboSyntax)
        Me.pnlTop.Controls.Add(Me.picMinimize)
        Me.pnlTop.Controls.Add(Me.picClose)
        Me.pnlTop.Controls.Add(Me.pnlMenu)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(860, 30)
        '
        'pnlMenu
        '
        Me.pnlMenu.Controls.Add(Me.MenuStrip1)
        Me.pnlMenu.Controls.Add(Me.picNav)
        Me.pnlMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMenu.Name = "pnlMenu"
        Me.pnlMenu.Size = New System.Drawing.Size(270, 30)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Enabled = False
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'picNav
        '
        Me.picNav.Dock = System.Windows.Forms.DockStyle.Left
        Me.picNav.Image = My.Resources.forward
        Me.picNav.Name = "picNav"
        Me.picNav.Size = New System.Drawing.Size(30, 30)
        Me.picNav.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'cboSyntax
        '
        Me.cboSyntax.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSyntax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboSyntax.Items.AddRange(New Object() {"Plain Text", "Rich Text"})
        Me.cboSyntax.Location = New System.Drawing.Point(280, 4)
        Me.cboSyntax.Name = "cboSyntax"
        Me.cboSyntax.Size = New System.Drawing.Size(121, 23)
        '
        'picLoader
        '
        Me.picLoader.Location = New System.Drawing.Point(410, 7)
        Me.picLoader.Name = "picLoader"
        Me.picLoader.Size = New System.Drawing.Size(16, 16)
        Me.picLoader.Visible = False
        '
        'picMinimize
        '
        Me.picMinimize.Dock = System.Windows.Forms.DockStyle.Right
        Me.picMinimize.Image = My.Resources.minimize
        Me.picMinimize.Name = "picMinimize"
        Me.picMinimize.Size = New System.Drawing.Size(30, 30)
        Me.picMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'picClose
        '
        Me.picClose.Dock = System.Windows.Forms.DockStyle.Right
        Me.picClose.Image = My.Resources.close
        Me.picClose.Name = "picClose"
        Me.picClose.Size = New System.Drawing.Size(30, 30)
        Me.picClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'pnlSidebar
        '
        Me.pnlSidebar.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.pnlSidebar.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlSidebar.Name = "pnlSidebar"
        Me.pnlSidebar.Size = New System.Drawing.Size(270, 660)
        Me.pnlSidebar.Visible = False
        '
        'pnlLittleSide
        '
        Me.pnlLittleSide.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.pnlLittleSide.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLittleSide.Name = "pnlLittleSide"
        Me.pnlLittleSide.Size = New System.Drawing.Size(4, 660)
        '
        'pnlBottom
        '
        Me.pnlBottom.Controls.Add(Me.picBottomCorner)
        Me.pnlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(860, 12)
        '
        'picBottomCorner
        '
        Me.picBottomCorner.Dock = System.Windows.Forms.DockStyle.Right
        Me.picBottomCorner.Name = "picBottomCorner"
        Me.picBottomCorner.Size = New System.Drawing.Size(12, 12)
        '
        'pnlMargin
        '
        Me.pnlMargin.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlMargin.Name = "pnlMargin"
        Me.pnlMargin.Size = New System.Drawing.Size(8, 458)
        '
        'pnlRightMargin
        '
        Me.pnlRightMargin.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlRightMargin.Name = "pnlRightMargin"
        Me.pnlRightMargin.Size = New System.Drawing.Size(8, 458)
        '
        'pnlRichTextToolbar
        '
        Me.pnlRichTextToolbar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlRichTextToolbar.Controls.Add(Me.pnlInnerToolbar)
        Me.pnlRichTextToolbar.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlRichTextToolbar.Name = "pnlRichTextToolbar"
        Me.pnlRichTextToolbar.Size = New System.Drawing.Size(784, 30)
        Me.pnlRichTextToolbar.Visible = False
        '
        'pnlInnerToolbar
        '
        Me.pnlInnerToolbar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlInnerToolbar.Controls.Add(Me.cboFontSize)
        Me.pnlInnerToolbar.Controls.Add(Me.cboFonts)
        Me.pnlInnerToolbar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInnerToolbar.Name = "pnlInnerToolbar"
        '
        'cboFonts
        '
        Me.cboFonts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboFonts.Location = New System.Drawing.Point(3, 3)
        Me.cboFonts.Name = "cboFonts"
        Me.cboFonts.Size = New System.Drawing.Size(160, 23)
        '
        'cboFontSize
        '
        Me.cboFontSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboFontSize.Location = New System.Drawing.Point(169, 3)
        Me.cboFontSize.Name = "cboFontSize"
        Me.cboFontSize.Size = New System.Drawing.Size(50, 23)
        '
        'pnlHideMarginTop
        '
        Me.pnlHideMarginTop.BackColor = System.Drawing.Color.White
        Me.pnlHideMarginTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHideMarginTop.Name = "pnlHideMarginTop"
        Me.pnlHideMarginTop.Size = New System.Drawing.Size(784, 2)
        '
        'pnlHideMarginLeft
        '
        Me.pnlHideMarginLeft.BackColor = System.Drawing.Color.White
        Me.pnlHideMarginLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlHideMarginLeft.Name = "pnlHideMarginLeft"
        Me.pnlHideMarginLeft.Size = New System.Drawing.Size(2, 454)
        '
        'pnlHideMarginBottom
        '
        Me.pnlHideMarginBottom.BackColor = System.Drawing.Color.White
        Me.pnlHideMarginBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlHideMarginBottom.Name = "pnlHideMarginBottom"
        Me.pnlHideMarginBottom.Size = New System.Drawing.Size(784, 2)
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.TextBox1.Visible = False
        Me.TextBox1.WordWrap = False
        '
        'highlighter
        '
        Me.highlighter.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.highlighter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.highlighter.Name = "highlighter"
        '
        'UI
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(860, 690)
        Me.Controls.Add(Me.highlighter)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.pnlHideMarginLeft)
        Me.Controls.Add(Me.pnlHideMarginBottom)
        Me.Controls.Add(Me.pnlHideMarginTop)
        Me.Controls.Add(Me.pnlRichTextToolbar)
        Me.Controls.Add(Me.pnlMargin)
        Me.Controls.Add(Me.pnlRightMargin)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.pnlLittleSide)
        Me.Controls.Add(Me.pnlSidebar)
        Me.Controls.Add(Me.pnlTop)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "UI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MetroTextual"
        Me.pnlTop.ResumeLayout(False)
        Me.pnlMenu.ResumeLayout(False)
        Me.pnlMenu.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlRichTextToolbar.ResumeLayout(False)
        Me.pnlInnerToolbar.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents threadReadText As System.ComponentModel.BackgroundWorker
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlMenu As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picNav As System.Windows.Forms.PictureBox
    Friend WithEvents cboSyntax As System.Windows.Forms.ComboBox
    Friend WithEvents picLoader As System.Windows.Forms.PictureBox
    Friend WithEvents picMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents picClose As System.Windows.Forms.PictureBox
    Friend WithEvents pnlSidebar As System.Windows.Forms.Panel
    Friend WithEvents pnlLittleSide As System.Windows.Forms.Panel
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents picBottomCorner As System.Windows.Forms.PictureBox
    Friend WithEvents pnlMargin As System.Windows.Forms.Panel
    Friend WithEvents pnlRightMargin As System.Windows.Forms.Panel
    Friend WithEvents pnlRichTextToolbar As System.Windows.Forms.Panel
    Friend WithEvents pnlInnerToolbar As System.Windows.Forms.Panel
    Friend WithEvents cboFonts As System.Windows.Forms.ComboBox
    Friend WithEvents cboFontSize As System.Windows.Forms.ComboBox
    Friend WithEvents pnlHideMarginTop As System.Windows.Forms.Panel
    Friend WithEvents pnlHideMarginLeft As System.Windows.Forms.Panel
    Friend WithEvents pnlHideMarginBottom As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents highlighter As ScintillaNET.Scintilla
End Class
