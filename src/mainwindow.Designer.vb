<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainwindow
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.printmenuoption = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Main = New System.Windows.Forms.ToolStrip()
        Me.tsbt_new = New System.Windows.Forms.ToolStripButton()
        Me.tsbt_open = New System.Windows.Forms.ToolStripButton()
        Me.tsbt_save = New System.Windows.Forms.ToolStripButton()
        Me.tsbt_saveas = New System.Windows.Forms.ToolStripButton()
        Me.cut_ts = New System.Windows.Forms.ToolStripButton()
        Me.undo_ts = New System.Windows.Forms.ToolStripButton()
        Me.Browser = New System.Windows.Forms.ToolStrip()
        Me.txt_url = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbt_go = New System.Windows.Forms.ToolStripButton()
        Me.MainTabGroup = New System.Windows.Forms.TabControl()
        Me.DocTab = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.BrowserTab = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.MenuStrip1.SuspendLayout()
        Me.Main.SuspendLayout()
        Me.Browser.SuspendLayout()
        Me.MainTabGroup.SuspendLayout()
        Me.DocTab.SuspendLayout()
        Me.BrowserTab.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.BrowserToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.printmenuoption})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "&Open..."
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As..."
        '
        'printmenuoption
        '
        Me.printmenuoption.Name = "printmenuoption"
        Me.printmenuoption.Size = New System.Drawing.Size(152, 22)
        Me.printmenuoption.Text = "&Print"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.CutToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.FindToolStripMenuItem.Text = "&Find..."
        '
        'BrowserToolStripMenuItem
        '
        Me.BrowserToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.BrowserToolStripMenuItem.Name = "BrowserToolStripMenuItem"
        Me.BrowserToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.BrowserToolStripMenuItem.Text = "&Browser"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = Global.OfficeMonkey.My.Resources.Resources.cog
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SettingsToolStripMenuItem.Text = "&Settings..."
        '
        'Main
        '
        Me.Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbt_new, Me.tsbt_open, Me.tsbt_save, Me.tsbt_saveas, Me.cut_ts, Me.undo_ts})
        Me.Main.Location = New System.Drawing.Point(0, 24)
        Me.Main.Name = "Main"
        Me.Main.Size = New System.Drawing.Size(784, 25)
        Me.Main.TabIndex = 1
        Me.Main.Text = "Main"
        '
        'tsbt_new
        '
        Me.tsbt_new.Image = Global.OfficeMonkey.My.Resources.Resources.filenew
        Me.tsbt_new.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbt_new.Name = "tsbt_new"
        Me.tsbt_new.Size = New System.Drawing.Size(51, 22)
        Me.tsbt_new.Text = "&New"
        '
        'tsbt_open
        '
        Me.tsbt_open.Image = Global.OfficeMonkey.My.Resources.Resources.folder_add
        Me.tsbt_open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbt_open.Name = "tsbt_open"
        Me.tsbt_open.Size = New System.Drawing.Size(56, 22)
        Me.tsbt_open.Text = "&Open"
        '
        'tsbt_save
        '
        Me.tsbt_save.Image = Global.OfficeMonkey.My.Resources.Resources.disk
        Me.tsbt_save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbt_save.Name = "tsbt_save"
        Me.tsbt_save.Size = New System.Drawing.Size(51, 22)
        Me.tsbt_save.Text = "&Save"
        '
        'tsbt_saveas
        '
        Me.tsbt_saveas.Image = Global.OfficeMonkey.My.Resources.Resources.disk_multiple
        Me.tsbt_saveas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbt_saveas.Name = "tsbt_saveas"
        Me.tsbt_saveas.Size = New System.Drawing.Size(67, 22)
        Me.tsbt_saveas.Text = "Save &As"
        '
        'cut_ts
        '
        Me.cut_ts.Image = Global.OfficeMonkey.My.Resources.Resources.cut
        Me.cut_ts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cut_ts.Name = "cut_ts"
        Me.cut_ts.Size = New System.Drawing.Size(46, 22)
        Me.cut_ts.Text = "Cu&t"
        '
        'undo_ts
        '
        Me.undo_ts.Image = Global.OfficeMonkey.My.Resources.Resources.undo
        Me.undo_ts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.undo_ts.Name = "undo_ts"
        Me.undo_ts.Size = New System.Drawing.Size(56, 22)
        Me.undo_ts.Text = "&Undo"
        '
        'Browser
        '
        Me.Browser.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.txt_url, Me.tsbt_go})
        Me.Browser.Location = New System.Drawing.Point(0, 49)
        Me.Browser.Name = "Browser"
        Me.Browser.Size = New System.Drawing.Size(784, 25)
        Me.Browser.TabIndex = 2
        Me.Browser.Text = "Browser"
        '
        'txt_url
        '
        Me.txt_url.AccessibleName = "Address"
        Me.txt_url.Name = "txt_url"
        Me.txt_url.Size = New System.Drawing.Size(500, 25)
        '
        'tsbt_go
        '
        Me.tsbt_go.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbt_go.Image = Global.OfficeMonkey.My.Resources.Resources.world_go
        Me.tsbt_go.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbt_go.Name = "tsbt_go"
        Me.tsbt_go.Size = New System.Drawing.Size(42, 22)
        Me.tsbt_go.Text = "&Go"
        '
        'MainTabGroup
        '
        Me.MainTabGroup.Controls.Add(Me.DocTab)
        Me.MainTabGroup.Controls.Add(Me.BrowserTab)
        Me.MainTabGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTabGroup.Location = New System.Drawing.Point(0, 74)
        Me.MainTabGroup.Name = "MainTabGroup"
        Me.MainTabGroup.SelectedIndex = 0
        Me.MainTabGroup.Size = New System.Drawing.Size(784, 466)
        Me.MainTabGroup.TabIndex = 3
        '
        'DocTab
        '
        Me.DocTab.Controls.Add(Me.RichTextBox1)
        Me.DocTab.Location = New System.Drawing.Point(4, 22)
        Me.DocTab.Name = "DocTab"
        Me.DocTab.Size = New System.Drawing.Size(776, 440)
        Me.DocTab.TabIndex = 0
        Me.DocTab.Text = "Document"
        Me.DocTab.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.HideSelection = False
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(776, 440)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'BrowserTab
        '
        Me.BrowserTab.Controls.Add(Me.WebBrowser1)
        Me.BrowserTab.Location = New System.Drawing.Point(4, 22)
        Me.BrowserTab.Name = "BrowserTab"
        Me.BrowserTab.Size = New System.Drawing.Size(776, 440)
        Me.BrowserTab.TabIndex = 1
        Me.BrowserTab.Text = "Browser"
        Me.BrowserTab.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(776, 440)
        Me.WebBrowser1.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Rich Text Format (*.rtf)|*.rtf|Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        '
        'mainwindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.MainTabGroup)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Browser)
        Me.Controls.Add(Me.Main)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "mainwindow"
        Me.Text = "OfficeMonkey"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Main.ResumeLayout(False)
        Me.Main.PerformLayout()
        Me.Browser.ResumeLayout(False)
        Me.Browser.PerformLayout()
        Me.MainTabGroup.ResumeLayout(False)
        Me.DocTab.ResumeLayout(False)
        Me.BrowserTab.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents printmenuoption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Main As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbt_new As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbt_open As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbt_save As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbt_saveas As System.Windows.Forms.ToolStripButton
    Friend WithEvents cut_ts As System.Windows.Forms.ToolStripButton
    Friend WithEvents undo_ts As System.Windows.Forms.ToolStripButton
    Friend WithEvents Browser As System.Windows.Forms.ToolStrip
    Friend WithEvents txt_url As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbt_go As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainTabGroup As System.Windows.Forms.TabControl
    Friend WithEvents DocTab As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents BrowserTab As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
