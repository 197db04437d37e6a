<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdvancedSettings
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
        Me.btnExportsBrowse = New System.Windows.Forms.Button()
        Me.btnTemplatesBrowse = New System.Windows.Forms.Button()
        Me.btnMeetsBrowse = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtExports = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTemplates = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMeets = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExportsBrowse
        '
        Me.btnExportsBrowse.Location = New System.Drawing.Point(430, 169)
        Me.btnExportsBrowse.Name = "btnExportsBrowse"
        Me.btnExportsBrowse.Size = New System.Drawing.Size(75, 20)
        Me.btnExportsBrowse.TabIndex = 96
        Me.btnExportsBrowse.Text = "Browse..."
        Me.btnExportsBrowse.UseVisualStyleBackColor = True
        '
        'btnTemplatesBrowse
        '
        Me.btnTemplatesBrowse.Location = New System.Drawing.Point(430, 135)
        Me.btnTemplatesBrowse.Name = "btnTemplatesBrowse"
        Me.btnTemplatesBrowse.Size = New System.Drawing.Size(75, 20)
        Me.btnTemplatesBrowse.TabIndex = 95
        Me.btnTemplatesBrowse.Text = "Browse..."
        Me.btnTemplatesBrowse.UseVisualStyleBackColor = True
        '
        'btnMeetsBrowse
        '
        Me.btnMeetsBrowse.Location = New System.Drawing.Point(430, 85)
        Me.btnMeetsBrowse.Name = "btnMeetsBrowse"
        Me.btnMeetsBrowse.Size = New System.Drawing.Size(75, 20)
        Me.btnMeetsBrowse.TabIndex = 94
        Me.btnMeetsBrowse.Text = "Browse..."
        Me.btnMeetsBrowse.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "Exports Folder:"
        '
        'txtExports
        '
        Me.txtExports.Location = New System.Drawing.Point(23, 188)
        Me.txtExports.Name = "txtExports"
        Me.txtExports.ReadOnly = True
        Me.txtExports.Size = New System.Drawing.Size(407, 20)
        Me.txtExports.TabIndex = 92
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Templates Folder:"
        '
        'txtTemplates
        '
        Me.txtTemplates.Location = New System.Drawing.Point(20, 136)
        Me.txtTemplates.Name = "txtTemplates"
        Me.txtTemplates.ReadOnly = True
        Me.txtTemplates.Size = New System.Drawing.Size(407, 20)
        Me.txtTemplates.TabIndex = 90
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Meets Folder:"
        '
        'txtMeets
        '
        Me.txtMeets.Location = New System.Drawing.Point(17, 85)
        Me.txtMeets.Name = "txtMeets"
        Me.txtMeets.ReadOnly = True
        Me.txtMeets.Size = New System.Drawing.Size(407, 20)
        Me.txtMeets.TabIndex = 88
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 488)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(697, 61)
        Me.Panel2.TabIndex = 87
        '
        'btnCancel
        '
        Me.btnCancel.BackgroundImage = My.Resources.Resources.button_small
        Me.btnCancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.FlatAppearance.BorderSize = 0
        Me.btnCancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(391, 10)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(148, 41)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.BackgroundImage = My.Resources.Resources.button_small
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(539, 10)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(148, 41)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblTitle)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(697, 44)
        Me.Panel3.TabIndex = 86
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Firebrick
        Me.lblTitle.Location = New System.Drawing.Point(12, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(264, 29)
        Me.lblTitle.TabIndex = 21
        Me.lblTitle.Text = "Advanced Settings"
        '
        'frmAdvancedSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 549)
        Me.Controls.Add(Me.btnExportsBrowse)
        Me.Controls.Add(Me.btnTemplatesBrowse)
        Me.Controls.Add(Me.btnMeetsBrowse)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtExports)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTemplates)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMeets)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "frmAdvanced"
        Me.Text = "frmAdvanced"
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExportsBrowse As System.Windows.Forms.Button
    Friend WithEvents btnTemplatesBrowse As System.Windows.Forms.Button
    Friend WithEvents btnMeetsBrowse As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtExports As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTemplates As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMeets As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
