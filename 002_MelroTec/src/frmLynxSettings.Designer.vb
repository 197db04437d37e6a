<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLynxSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLynxSettings))
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.lblSubheading = New System.Windows.Forms.Label()
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtFolder = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lnkCheckImports = New System.Windows.Forms.LinkLabel()
        Me.chkAutoImages = New System.Windows.Forms.CheckBox()
        Me.chkAutoField = New System.Windows.Forms.CheckBox()
        Me.chkAutoRace = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lnkCheckExports = New System.Windows.Forms.LinkLabel()
        Me.chkExportAthletes = New System.Windows.Forms.CheckBox()
        Me.chkExportSchedule = New System.Windows.Forms.CheckBox()
        Me.chkExportAffiliations = New System.Windows.Forms.CheckBox()
        Me.chkExportEvents = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.pnlBrand = New System.Windows.Forms.Panel()
        Me.rdoFT = New System.Windows.Forms.RadioButton()
        Me.rdoEE = New System.Windows.Forms.RadioButton()
        Me.rdoLynx = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlField = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.rdoFieldOff = New System.Windows.Forms.RadioButton()
        Me.rdoFieldOn = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.pnlBrand.SuspendLayout()
        Me.pnlField.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.Panel1)
        Me.Panel7.Controls.Add(Me.lblSubheading)
        Me.Panel7.Controls.Add(Me.lblHeading)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(491, 60)
        Me.Panel7.TabIndex = 59
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.picLogo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(431, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(60, 60)
        Me.Panel1.TabIndex = 60
        '
        'picLogo
        '
        Me.picLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picLogo.Image = My.Resources.Resources.lynx
        Me.picLogo.Location = New System.Drawing.Point(5, 5)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(50, 50)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'lblSubheading
        '
        Me.lblSubheading.AutoSize = True
        Me.lblSubheading.BackColor = System.Drawing.Color.Transparent
        Me.lblSubheading.ForeColor = System.Drawing.Color.White
        Me.lblSubheading.Location = New System.Drawing.Point(13, 29)
        Me.lblSubheading.Name = "lblSubheading"
        Me.lblSubheading.Size = New System.Drawing.Size(197, 13)
        Me.lblSubheading.TabIndex = 3
        Me.lblSubheading.Text = "Options for integrating with FAT Systems"
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblHeading.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.White
        Me.lblHeading.Location = New System.Drawing.Point(12, 7)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(213, 22)
        Me.lblHeading.TabIndex = 2
        Me.lblHeading.Text = "FAT Interface Settings"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnOK)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 297)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(491, 39)
        Me.Panel2.TabIndex = 133
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(297, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 29)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(391, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 29)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.btnBrowse)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 93)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(4)
        Me.Panel3.Size = New System.Drawing.Size(491, 33)
        Me.Panel3.TabIndex = 134
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.txtFolder)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(104, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Panel4.Size = New System.Drawing.Size(308, 25)
        Me.Panel4.TabIndex = 2
        '
        'txtFolder
        '
        Me.txtFolder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFolder.Location = New System.Drawing.Point(0, 3)
        Me.txtFolder.Name = "txtFolder"
        Me.txtFolder.ReadOnly = True
        Me.txtFolder.Size = New System.Drawing.Size(308, 20)
        Me.txtFolder.TabIndex = 3
        '
        'btnBrowse
        '
        Me.btnBrowse.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnBrowse.Location = New System.Drawing.Point(412, 4)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 25)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 25)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Data Folder:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 126)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(4)
        Me.Panel5.Size = New System.Drawing.Size(491, 33)
        Me.Panel5.TabIndex = 135
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lnkCheckImports)
        Me.Panel6.Controls.Add(Me.chkAutoImages)
        Me.Panel6.Controls.Add(Me.chkAutoField)
        Me.Panel6.Controls.Add(Me.chkAutoRace)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(104, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Panel6.Size = New System.Drawing.Size(383, 25)
        Me.Panel6.TabIndex = 2
        '
        'lnkCheckImports
        '
        Me.lnkCheckImports.Dock = System.Windows.Forms.DockStyle.Right
        Me.lnkCheckImports.Location = New System.Drawing.Point(324, 3)
        Me.lnkCheckImports.Name = "lnkCheckImports"
        Me.lnkCheckImports.Size = New System.Drawing.Size(59, 22)
        Me.lnkCheckImports.TabIndex = 3
        Me.lnkCheckImports.TabStop = True
        Me.lnkCheckImports.Text = "Check All"
        Me.lnkCheckImports.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAutoImages
        '
        Me.chkAutoImages.AutoSize = True
        Me.chkAutoImages.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkAutoImages.Location = New System.Drawing.Point(176, 3)
        Me.chkAutoImages.Name = "chkAutoImages"
        Me.chkAutoImages.Size = New System.Drawing.Size(60, 22)
        Me.chkAutoImages.TabIndex = 2
        Me.chkAutoImages.Text = "Images"
        Me.chkAutoImages.UseVisualStyleBackColor = True
        '
        'chkAutoField
        '
        Me.chkAutoField.AutoSize = True
        Me.chkAutoField.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkAutoField.Location = New System.Drawing.Point(90, 3)
        Me.chkAutoField.Name = "chkAutoField"
        Me.chkAutoField.Size = New System.Drawing.Size(86, 22)
        Me.chkAutoField.TabIndex = 1
        Me.chkAutoField.Text = "Field Results"
        Me.chkAutoField.UseVisualStyleBackColor = True
        '
        'chkAutoRace
        '
        Me.chkAutoRace.AutoSize = True
        Me.chkAutoRace.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkAutoRace.Location = New System.Drawing.Point(0, 3)
        Me.chkAutoRace.Name = "chkAutoRace"
        Me.chkAutoRace.Size = New System.Drawing.Size(90, 22)
        Me.chkAutoRace.TabIndex = 0
        Me.chkAutoRace.Text = "Race Results"
        Me.chkAutoRace.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Location = New System.Drawing.Point(4, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 25)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Automatic Import?"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 159)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Padding = New System.Windows.Forms.Padding(4)
        Me.Panel8.Size = New System.Drawing.Size(491, 33)
        Me.Panel8.TabIndex = 136
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.lnkCheckExports)
        Me.Panel9.Controls.Add(Me.chkExportAthletes)
        Me.Panel9.Controls.Add(Me.chkExportSchedule)
        Me.Panel9.Controls.Add(Me.chkExportAffiliations)
        Me.Panel9.Controls.Add(Me.chkExportEvents)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(104, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Panel9.Size = New System.Drawing.Size(383, 25)
        Me.Panel9.TabIndex = 2
        '
        'lnkCheckExports
        '
        Me.lnkCheckExports.Dock = System.Windows.Forms.DockStyle.Right
        Me.lnkCheckExports.Location = New System.Drawing.Point(324, 3)
        Me.lnkCheckExports.Name = "lnkCheckExports"
        Me.lnkCheckExports.Size = New System.Drawing.Size(59, 22)
        Me.lnkCheckExports.TabIndex = 4
        Me.lnkCheckExports.TabStop = True
        Me.lnkCheckExports.Text = "Check All"
        Me.lnkCheckExports.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkExportAthletes
        '
        Me.chkExportAthletes.AutoSize = True
        Me.chkExportAthletes.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkExportAthletes.Location = New System.Drawing.Point(203, 3)
        Me.chkExportAthletes.Name = "chkExportAthletes"
        Me.chkExportAthletes.Size = New System.Drawing.Size(64, 22)
        Me.chkExportAthletes.TabIndex = 3
        Me.chkExportAthletes.Text = "Athletes"
        Me.chkExportAthletes.UseVisualStyleBackColor = True
        '
        'chkExportSchedule
        '
        Me.chkExportSchedule.AutoSize = True
        Me.chkExportSchedule.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkExportSchedule.Location = New System.Drawing.Point(132, 3)
        Me.chkExportSchedule.Name = "chkExportSchedule"
        Me.chkExportSchedule.Size = New System.Drawing.Size(71, 22)
        Me.chkExportSchedule.TabIndex = 2
        Me.chkExportSchedule.Text = "Schedule"
        Me.chkExportSchedule.UseVisualStyleBackColor = True
        '
        'chkExportAffiliations
        '
        Me.chkExportAffiliations.AutoSize = True
        Me.chkExportAffiliations.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkExportAffiliations.Location = New System.Drawing.Point(59, 3)
        Me.chkExportAffiliations.Name = "chkExportAffiliations"
        Me.chkExportAffiliations.Size = New System.Drawing.Size(73, 22)
        Me.chkExportAffiliations.TabIndex = 1
        Me.chkExportAffiliations.Text = "Affiliations"
        Me.chkExportAffiliations.UseVisualStyleBackColor = True
        '
        'chkExportEvents
        '
        Me.chkExportEvents.AutoSize = True
        Me.chkExportEvents.Dock = System.Windows.Forms.DockStyle.Left
        Me.chkExportEvents.Location = New System.Drawing.Point(0, 3)
        Me.chkExportEvents.Name = "chkExportEvents"
        Me.chkExportEvents.Size = New System.Drawing.Size(59, 22)
        Me.chkExportEvents.TabIndex = 0
        Me.chkExportEvents.Text = "Events"
        Me.chkExportEvents.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 25)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Automatic Export?"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.pnlBrand)
        Me.Panel10.Controls.Add(Me.Label1)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(4)
        Me.Panel10.Size = New System.Drawing.Size(491, 33)
        Me.Panel10.TabIndex = 137
        '
        'pnlBrand
        '
        Me.pnlBrand.Controls.Add(Me.rdoFT)
        Me.pnlBrand.Controls.Add(Me.rdoEE)
        Me.pnlBrand.Controls.Add(Me.rdoLynx)
        Me.pnlBrand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBrand.Location = New System.Drawing.Point(104, 4)
        Me.pnlBrand.Name = "pnlBrand"
        Me.pnlBrand.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.pnlBrand.Size = New System.Drawing.Size(383, 25)
        Me.pnlBrand.TabIndex = 2
        '
        'rdoFT
        '
        Me.rdoFT.AutoSize = True
        Me.rdoFT.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoFT.Location = New System.Drawing.Point(120, 3)
        Me.rdoFT.Name = "rdoFT"
        Me.rdoFT.Size = New System.Drawing.Size(61, 22)
        Me.rdoFT.TabIndex = 2
        Me.rdoFT.Text = "FT-FAT"
        Me.rdoFT.UseVisualStyleBackColor = True
        '
        'rdoEE
        '
        Me.rdoEE.AutoSize = True
        Me.rdoEE.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoEE.Location = New System.Drawing.Point(47, 3)
        Me.rdoEE.Name = "rdoEE"
        Me.rdoEE.Size = New System.Drawing.Size(73, 22)
        Me.rdoEE.TabIndex = 1
        Me.rdoEE.Text = "Eagle Eye"
        Me.rdoEE.UseVisualStyleBackColor = True
        '
        'rdoLynx
        '
        Me.rdoLynx.AutoSize = True
        Me.rdoLynx.Checked = True
        Me.rdoLynx.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoLynx.Location = New System.Drawing.Point(0, 3)
        Me.rdoLynx.Name = "rdoLynx"
        Me.rdoLynx.Size = New System.Drawing.Size(47, 22)
        Me.rdoLynx.TabIndex = 0
        Me.rdoLynx.TabStop = True
        Me.rdoLynx.Text = "Lynx"
        Me.rdoLynx.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Brand:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlField
        '
        Me.pnlField.Controls.Add(Me.Panel12)
        Me.pnlField.Controls.Add(Me.Label3)
        Me.pnlField.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlField.Location = New System.Drawing.Point(0, 192)
        Me.pnlField.Name = "pnlField"
        Me.pnlField.Padding = New System.Windows.Forms.Padding(4)
        Me.pnlField.Size = New System.Drawing.Size(491, 33)
        Me.pnlField.TabIndex = 138
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.rdoFieldOff)
        Me.Panel12.Controls.Add(Me.rdoFieldOn)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(104, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Panel12.Size = New System.Drawing.Size(383, 25)
        Me.Panel12.TabIndex = 2
        '
        'rdoFieldOff
        '
        Me.rdoFieldOff.AutoSize = True
        Me.rdoFieldOff.Checked = True
        Me.rdoFieldOff.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoFieldOff.Location = New System.Drawing.Point(39, 3)
        Me.rdoFieldOff.Name = "rdoFieldOff"
        Me.rdoFieldOff.Size = New System.Drawing.Size(39, 22)
        Me.rdoFieldOff.TabIndex = 2
        Me.rdoFieldOff.TabStop = True
        Me.rdoFieldOff.Text = "Off"
        Me.rdoFieldOff.UseVisualStyleBackColor = True
        '
        'rdoFieldOn
        '
        Me.rdoFieldOn.AutoSize = True
        Me.rdoFieldOn.Dock = System.Windows.Forms.DockStyle.Left
        Me.rdoFieldOn.Location = New System.Drawing.Point(0, 3)
        Me.rdoFieldOn.Name = "rdoFieldOn"
        Me.rdoFieldOn.Size = New System.Drawing.Size(39, 22)
        Me.rdoFieldOn.TabIndex = 1
        Me.rdoFieldOn.Text = "On"
        Me.rdoFieldOn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Location = New System.Drawing.Point(4, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 25)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Field Interface?"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmLynxSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(491, 336)
        Me.Controls.Add(Me.pnlField)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel7)
        Me.Name = "frmLynxSettings"
        Me.ShowIcon = False
        Me.Text = "Lynx Settings"
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.pnlBrand.ResumeLayout(False)
        Me.pnlBrand.PerformLayout()
        Me.pnlField.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblSubheading As System.Windows.Forms.Label
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkAutoField As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoRace As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoImages As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents chkExportSchedule As System.Windows.Forms.CheckBox
    Friend WithEvents chkExportAffiliations As System.Windows.Forms.CheckBox
    Friend WithEvents chkExportEvents As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkExportAthletes As System.Windows.Forms.CheckBox
    Friend WithEvents lnkCheckImports As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkCheckExports As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents pnlBrand As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoLynx As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFT As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEE As System.Windows.Forms.RadioButton
    Friend WithEvents pnlField As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents rdoFieldOff As System.Windows.Forms.RadioButton
    Friend WithEvents rdoFieldOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
