<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(settings))
        Me.Program = New System.Windows.Forms.TabControl()
        Me.docsettings = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.wbsettings = New System.Windows.Forms.TabPage()
        Me.bt_default = New System.Windows.Forms.Button()
        Me.bt_none = New System.Windows.Forms.Button()
        Me.bt_current = New System.Windows.Forms.Button()
        Me.homepage_txt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.progtab = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cb_showstartup = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.bt_cancel = New System.Windows.Forms.Button()
        Me.bt_save = New System.Windows.Forms.Button()
        Me.Program.SuspendLayout()
        Me.docsettings.SuspendLayout()
        Me.wbsettings.SuspendLayout()
        Me.progtab.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Program
        '
        Me.Program.Controls.Add(Me.docsettings)
        Me.Program.Controls.Add(Me.wbsettings)
        Me.Program.Controls.Add(Me.progtab)
        Me.Program.Location = New System.Drawing.Point(0, 0)
        Me.Program.Name = "Program"
        Me.Program.SelectedIndex = 0
        Me.Program.Size = New System.Drawing.Size(519, 88)
        Me.Program.TabIndex = 0
        '
        'docsettings
        '
        Me.docsettings.AccessibleName = "Document"
        Me.docsettings.Controls.Add(Me.Label2)
        Me.docsettings.Location = New System.Drawing.Point(4, 22)
        Me.docsettings.Name = "docsettings"
        Me.docsettings.Padding = New System.Windows.Forms.Padding(3)
        Me.docsettings.Size = New System.Drawing.Size(511, 62)
        Me.docsettings.TabIndex = 0
        Me.docsettings.Text = "Document"
        Me.docsettings.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AccessibleName = "We currently don't have any settings for the document creator, bt we do have a se" & _
    "tting for the web browser!"
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(505, 56)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "We currently don't have any settings for the document creator, bt we do have a se" & _
    "tting for the web browser!"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wbsettings
        '
        Me.wbsettings.AccessibleName = "Browser"
        Me.wbsettings.Controls.Add(Me.bt_default)
        Me.wbsettings.Controls.Add(Me.bt_none)
        Me.wbsettings.Controls.Add(Me.bt_current)
        Me.wbsettings.Controls.Add(Me.homepage_txt)
        Me.wbsettings.Controls.Add(Me.Label1)
        Me.wbsettings.Location = New System.Drawing.Point(4, 22)
        Me.wbsettings.Name = "wbsettings"
        Me.wbsettings.Padding = New System.Windows.Forms.Padding(3)
        Me.wbsettings.Size = New System.Drawing.Size(511, 62)
        Me.wbsettings.TabIndex = 1
        Me.wbsettings.Text = "Browser"
        Me.wbsettings.UseVisualStyleBackColor = True
        '
        'bt_default
        '
        Me.bt_default.AccessibleName = "Default"
        Me.bt_default.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_default.Location = New System.Drawing.Point(241, 35)
        Me.bt_default.Name = "bt_default"
        Me.bt_default.Size = New System.Drawing.Size(75, 23)
        Me.bt_default.TabIndex = 4
        Me.bt_default.Text = "&Default"
        Me.bt_default.UseVisualStyleBackColor = True
        '
        'bt_none
        '
        Me.bt_none.AccessibleName = "None"
        Me.bt_none.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_none.Location = New System.Drawing.Point(160, 35)
        Me.bt_none.Name = "bt_none"
        Me.bt_none.Size = New System.Drawing.Size(75, 23)
        Me.bt_none.TabIndex = 3
        Me.bt_none.Text = "&None"
        Me.bt_none.UseVisualStyleBackColor = True
        '
        'bt_current
        '
        Me.bt_current.AccessibleName = "Current"
        Me.bt_current.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_current.Location = New System.Drawing.Point(79, 35)
        Me.bt_current.Name = "bt_current"
        Me.bt_current.Size = New System.Drawing.Size(75, 23)
        Me.bt_current.TabIndex = 2
        Me.bt_current.Text = "&Current"
        Me.bt_current.UseVisualStyleBackColor = True
        '
        'homepage_txt
        '
        Me.homepage_txt.AccessibleName = "Home page:"
        Me.homepage_txt.Location = New System.Drawing.Point(79, 9)
        Me.homepage_txt.Name = "homepage_txt"
        Me.homepage_txt.Size = New System.Drawing.Size(424, 20)
        Me.homepage_txt.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AccessibleName = "HomePage:"
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&Home page:"
        '
        'progtab
        '
        Me.progtab.AccessibleName = "Program"
        Me.progtab.Controls.Add(Me.GroupBox1)
        Me.progtab.Location = New System.Drawing.Point(4, 22)
        Me.progtab.Name = "progtab"
        Me.progtab.Padding = New System.Windows.Forms.Padding(3)
        Me.progtab.Size = New System.Drawing.Size(511, 62)
        Me.progtab.TabIndex = 2
        Me.progtab.Text = "Program"
        Me.progtab.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleName = "Startup Behavior"
        Me.GroupBox1.Controls.Add(Me.cb_showstartup)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(495, 50)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Startup Behavior"
        '
        'cb_showstartup
        '
        Me.cb_showstartup.AccessibleName = "Show startup window"
        Me.cb_showstartup.AutoSize = True
        Me.cb_showstartup.Location = New System.Drawing.Point(6, 19)
        Me.cb_showstartup.Name = "cb_showstartup"
        Me.cb_showstartup.Size = New System.Drawing.Size(127, 17)
        Me.cb_showstartup.TabIndex = 0
        Me.cb_showstartup.Text = "Show startup window"
        Me.cb_showstartup.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.bt_cancel)
        Me.Panel1.Controls.Add(Me.bt_save)
        Me.Panel1.Location = New System.Drawing.Point(0, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 36)
        Me.Panel1.TabIndex = 1
        '
        'bt_cancel
        '
        Me.bt_cancel.AccessibleName = "Cancel"
        Me.bt_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bt_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bt_cancel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_cancel.Location = New System.Drawing.Point(353, 6)
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.Size = New System.Drawing.Size(75, 23)
        Me.bt_cancel.TabIndex = 1
        Me.bt_cancel.Text = "C&ancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'bt_save
        '
        Me.bt_save.AccessibleName = "Save"
        Me.bt_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bt_save.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_save.Location = New System.Drawing.Point(434, 6)
        Me.bt_save.Name = "bt_save"
        Me.bt_save.Size = New System.Drawing.Size(75, 23)
        Me.bt_save.TabIndex = 0
        Me.bt_save.Text = "&Save"
        Me.bt_save.UseVisualStyleBackColor = True
        '
        'settings
        '
        Me.AcceptButton = Me.bt_save
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bt_cancel
        Me.ClientSize = New System.Drawing.Size(519, 124)
        Me.Controls.Add(Me.Program)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "settings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "OfficeMonkey Configuration"
        Me.Program.ResumeLayout(False)
        Me.docsettings.ResumeLayout(False)
        Me.wbsettings.ResumeLayout(False)
        Me.wbsettings.PerformLayout()
        Me.progtab.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Program As System.Windows.Forms.TabControl
    Friend WithEvents docsettings As System.Windows.Forms.TabPage
    Friend WithEvents wbsettings As System.Windows.Forms.TabPage
    Friend WithEvents bt_default As System.Windows.Forms.Button
    Friend WithEvents bt_none As System.Windows.Forms.Button
    Friend WithEvents bt_current As System.Windows.Forms.Button
    Friend WithEvents homepage_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bt_cancel As System.Windows.Forms.Button
    Friend WithEvents bt_save As System.Windows.Forms.Button
    Friend WithEvents progtab As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cb_showstartup As System.Windows.Forms.CheckBox
End Class
