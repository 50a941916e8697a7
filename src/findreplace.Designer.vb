<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class findreplace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(findreplace))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_find = New System.Windows.Forms.TextBox()
        Me.txt_replace = New System.Windows.Forms.TextBox()
        Me.ReplaceLabel = New System.Windows.Forms.Label()
        Me.FindLabel = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FindDlgCancelBtn = New System.Windows.Forms.Button()
        Me.FindDlgGoBtn = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txt_find)
        Me.Panel1.Controls.Add(Me.txt_replace)
        Me.Panel1.Controls.Add(Me.ReplaceLabel)
        Me.Panel1.Controls.Add(Me.FindLabel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(258, 61)
        Me.Panel1.TabIndex = 0
        '
        'txt_find
        '
        Me.txt_find.AccessibleName = "Find:"
        Me.txt_find.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.txt_find.Location = New System.Drawing.Point(71, 6)
        Me.txt_find.Name = "txt_find"
        Me.txt_find.Size = New System.Drawing.Size(181, 20)
        Me.txt_find.TabIndex = 1
        '
        'txt_replace
        '
        Me.txt_replace.AccessibleName = "Replace with:"
        Me.txt_replace.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.txt_replace.Location = New System.Drawing.Point(71, 32)
        Me.txt_replace.Name = "txt_replace"
        Me.txt_replace.Size = New System.Drawing.Size(181, 20)
        Me.txt_replace.TabIndex = 2
        '
        'ReplaceLabel
        '
        Me.ReplaceLabel.AccessibleName = "Replace:"
        Me.ReplaceLabel.AccessibleRole = System.Windows.Forms.AccessibleRole.Text
        Me.ReplaceLabel.AutoSize = True
        Me.ReplaceLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceLabel.Location = New System.Drawing.Point(12, 35)
        Me.ReplaceLabel.Name = "ReplaceLabel"
        Me.ReplaceLabel.Size = New System.Drawing.Size(52, 13)
        Me.ReplaceLabel.TabIndex = 1
        Me.ReplaceLabel.Text = "&Replace: "
        '
        'FindLabel
        '
        Me.FindLabel.AccessibleName = "Find:"
        Me.FindLabel.AutoSize = True
        Me.FindLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindLabel.Location = New System.Drawing.Point(32, 9)
        Me.FindLabel.Name = "FindLabel"
        Me.FindLabel.Size = New System.Drawing.Size(31, 13)
        Me.FindLabel.TabIndex = 0
        Me.FindLabel.Text = "&Find:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.FindDlgCancelBtn)
        Me.Panel2.Controls.Add(Me.FindDlgGoBtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(258, 28)
        Me.Panel2.TabIndex = 1
        '
        'FindDlgCancelBtn
        '
        Me.FindDlgCancelBtn.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.FindDlgCancelBtn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindDlgCancelBtn.Location = New System.Drawing.Point(140, 0)
        Me.FindDlgCancelBtn.Name = "FindDlgCancelBtn"
        Me.FindDlgCancelBtn.Size = New System.Drawing.Size(75, 23)
        Me.FindDlgCancelBtn.TabIndex = 4
        Me.FindDlgCancelBtn.Text = "&Close"
        Me.FindDlgCancelBtn.UseVisualStyleBackColor = True
        '
        'FindDlgGoBtn
        '
        Me.FindDlgGoBtn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FindDlgGoBtn.Location = New System.Drawing.Point(59, 0)
        Me.FindDlgGoBtn.Name = "FindDlgGoBtn"
        Me.FindDlgGoBtn.Size = New System.Drawing.Size(75, 23)
        Me.FindDlgGoBtn.TabIndex = 3
        Me.FindDlgGoBtn.Text = "&Go"
        Me.FindDlgGoBtn.UseVisualStyleBackColor = True
        '
        'findreplace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.FindDlgCancelBtn
        Me.ClientSize = New System.Drawing.Size(258, 89)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "findreplace"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find and Replace"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txt_replace As System.Windows.Forms.TextBox
    Friend WithEvents ReplaceLabel As System.Windows.Forms.Label
    Friend WithEvents txt_find As System.Windows.Forms.TextBox
    Friend WithEvents FindLabel As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents FindDlgGoBtn As System.Windows.Forms.Button
    Friend WithEvents FindDlgCancelBtn As System.Windows.Forms.Button

End Class
