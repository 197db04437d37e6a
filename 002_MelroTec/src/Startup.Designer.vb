<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Startup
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
        Me.pnlStart = New System.Windows.Forms.Panel
        Me.lstRecent = New System.Windows.Forms.ListBox
        Me.lblRecent = New System.Windows.Forms.Label
        Me.pnlChoices = New System.Windows.Forms.Panel
        Me.btnAdvanced = New System.Windows.Forms.Button
        Me.btnDetails = New System.Windows.Forms.Button
        Me.btnImportFrom = New System.Windows.Forms.Button
        Me.btnOpenMeet = New System.Windows.Forms.Button
        Me.btnNewMeet = New System.Windows.Forms.Button
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.pnlStart.SuspendLayout()
        Me.pnlChoices.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStart
        '
        Me.pnlStart.Controls.Add(Me.lstRecent)
        Me.pnlStart.Controls.Add(Me.lblRecent)
        Me.pnlStart.Controls.Add(Me.pnlChoices)
        Me.pnlStart.Controls.Add(Me.pnlTitle)
        Me.pnlStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlStart.Location = New System.Drawing.Point(0, 0)
        Me.pnlStart.Name = "pnlStart"
        Me.pnlStart.Size = New System.Drawing.Size(889, 494)
        Me.pnlStart.TabIndex = 0
        '
        'lstRecent
        '
        Me.lstRecent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lstRecent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstRecent.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRecent.IntegralHeight = False
        Me.lstRecent.Location = New System.Drawing.Point(430, 74)
        Me.lstRecent.Name = "lstRecent"
        Me.lstRecent.Size = New System.Drawing.Size(459, 420)
        Me.lstRecent.TabIndex = 6
        '
        'lblRecent
        '
        Me.lblRecent.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblRecent.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecent.Location = New System.Drawing.Point(430, 44)
        Me.lblRecent.Name = "lblRecent"
        Me.lblRecent.Size = New System.Drawing.Size(459, 30)
        Me.lblRecent.TabIndex = 5
        Me.lblRecent.Text = "Recent Meets"
        Me.lblRecent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlChoices
        '
        Me.pnlChoices.Controls.Add(Me.btnAdvanced)
        Me.pnlChoices.Controls.Add(Me.btnDetails)
        Me.pnlChoices.Controls.Add(Me.btnImportFrom)
        Me.pnlChoices.Controls.Add(Me.btnOpenMeet)
        Me.pnlChoices.Controls.Add(Me.btnNewMeet)
        Me.pnlChoices.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlChoices.Location = New System.Drawing.Point(0, 44)
        Me.pnlChoices.Name = "pnlChoices"
        Me.pnlChoices.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlChoices.Size = New System.Drawing.Size(430, 450)
        Me.pnlChoices.TabIndex = 0
        '
        'btnAdvanced
        '
        Me.btnAdvanced.BackgroundImage = My.Resources.Resources.button_big
        Me.btnAdvanced.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnAdvanced.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnAdvanced.FlatAppearance.BorderSize = 0
        Me.btnAdvanced.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdvanced.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvanced.Location = New System.Drawing.Point(10, 290)
        Me.btnAdvanced.Name = "btnAdvanced"
        Me.btnAdvanced.Size = New System.Drawing.Size(410, 70)
        Me.btnAdvanced.TabIndex = 4
        Me.btnAdvanced.Text = "Advanced Settings"
        Me.btnAdvanced.UseVisualStyleBackColor = True
        '
        'btnDetails
        '
        Me.btnDetails.BackgroundImage = My.Resources.Resources.button_big
        Me.btnDetails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnDetails.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnDetails.FlatAppearance.BorderSize = 0
        Me.btnDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetails.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetails.Location = New System.Drawing.Point(10, 220)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(410, 70)
        Me.btnDetails.TabIndex = 3
        Me.btnDetails.Text = "My Details"
        Me.btnDetails.UseVisualStyleBackColor = True
        '
        'btnImportFrom
        '
        Me.btnImportFrom.BackgroundImage = My.Resources.Resources.button_big
        Me.btnImportFrom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnImportFrom.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnImportFrom.FlatAppearance.BorderSize = 0
        Me.btnImportFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportFrom.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportFrom.Location = New System.Drawing.Point(10, 150)
        Me.btnImportFrom.Name = "btnImportFrom"
        Me.btnImportFrom.Size = New System.Drawing.Size(410, 70)
        Me.btnImportFrom.TabIndex = 2
        Me.btnImportFrom.Text = "Import Meet From..."
        Me.btnImportFrom.UseVisualStyleBackColor = True
        '
        'btnOpenMeet
        '
        Me.btnOpenMeet.BackgroundImage = My.Resources.Resources.button_big
        Me.btnOpenMeet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOpenMeet.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOpenMeet.FlatAppearance.BorderSize = 0
        Me.btnOpenMeet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenMeet.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenMeet.Location = New System.Drawing.Point(10, 80)
        Me.btnOpenMeet.Name = "btnOpenMeet"
        Me.btnOpenMeet.Size = New System.Drawing.Size(410, 70)
        Me.btnOpenMeet.TabIndex = 1
        Me.btnOpenMeet.Text = "Open Meet..."
        Me.btnOpenMeet.UseVisualStyleBackColor = True
        '
        'btnNewMeet
        '
        Me.btnNewMeet.BackgroundImage = My.Resources.Resources.button_big
        Me.btnNewMeet.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnNewMeet.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnNewMeet.FlatAppearance.BorderSize = 0
        Me.btnNewMeet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewMeet.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewMeet.Location = New System.Drawing.Point(10, 10)
        Me.btnNewMeet.Name = "btnNewMeet"
        Me.btnNewMeet.Size = New System.Drawing.Size(410, 70)
        Me.btnNewMeet.TabIndex = 0
        Me.btnNewMeet.Text = "New Meet"
        Me.btnNewMeet.UseVisualStyleBackColor = True
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(889, 44)
        Me.pnlTitle.TabIndex = 7
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Firebrick
        Me.lblTitle.Location = New System.Drawing.Point(5, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(243, 29)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Welcome to RaceTab"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "RaceTab Meet Database (*.rtab)|*.rtab"
        Me.OpenFileDialog1.Title = "Open Meet"
        '
        'Startup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(889, 494)
        Me.Controls.Add(Me.pnlStart)
        Me.Name = "Startup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RaceTab"
        Me.pnlStart.ResumeLayout(False)
        Me.pnlChoices.ResumeLayout(False)
        Me.pnlTitle.ResumeLayout(False)
        Me.pnlTitle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlStart As System.Windows.Forms.Panel
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents pnlChoices As System.Windows.Forms.Panel
    Friend WithEvents btnNewMeet As System.Windows.Forms.Button
    Friend WithEvents btnOpenMeet As System.Windows.Forms.Button
    Friend WithEvents btnImportFrom As System.Windows.Forms.Button
    Friend WithEvents btnDetails As System.Windows.Forms.Button
    Friend WithEvents btnAdvanced As System.Windows.Forms.Button
    Friend WithEvents lblRecent As System.Windows.Forms.Label
    Friend WithEvents lstRecent As System.Windows.Forms.ListBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
