<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAthleteExport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAthleteExport))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblHeading = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoTab = New System.Windows.Forms.RadioButton
        Me.rdoComma = New System.Windows.Forms.RadioButton
        Me.rdoSemicolon = New System.Windows.Forms.RadioButton
        Me.rdoPipe = New System.Windows.Forms.RadioButton
        Me.rdoOther = New System.Windows.Forms.RadioButton
        Me.txtOther = New System.Windows.Forms.TextBox
        Me.chkQuotes = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkFname = New System.Windows.Forms.CheckBox
        Me.chkLName = New System.Windows.Forms.CheckBox
        Me.chkMName = New System.Windows.Forms.CheckBox
        Me.chkFullName = New System.Windows.Forms.CheckBox
        Me.chkGender = New System.Windows.Forms.CheckBox
        Me.chkBib = New System.Windows.Forms.CheckBox
        Me.chkGrade = New System.Windows.Forms.CheckBox
        Me.chkBDate = New System.Windows.Forms.CheckBox
        Me.chkAge = New System.Windows.Forms.CheckBox
        Me.chkPaid = New System.Windows.Forms.CheckBox
        Me.chkEmail = New System.Windows.Forms.CheckBox
        Me.chkAddress = New System.Windows.Forms.CheckBox
        Me.chkCity = New System.Windows.Forms.CheckBox
        Me.chkState = New System.Windows.Forms.CheckBox
        Me.chkZip = New System.Windows.Forms.CheckBox
        Me.chkPhone = New System.Windows.Forms.CheckBox
        Me.chkFax = New System.Windows.Forms.CheckBox
        Me.chkCoach = New System.Windows.Forms.CheckBox
        Me.chkPaidNote = New System.Windows.Forms.CheckBox
        Me.chkTshirtSize = New System.Windows.Forms.CheckBox
        Me.chkTshirtColor = New System.Windows.Forms.CheckBox
        Me.chkNote = New System.Windows.Forms.CheckBox
        Me.chkAssocNo = New System.Windows.Forms.CheckBox
        Me.chkAssocName = New System.Windows.Forms.CheckBox
        Me.chkTeam = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 315)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(496, 47)
        Me.Panel1.TabIndex = 73
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(341, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 37)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Location = New System.Drawing.Point(416, 5)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 37)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Export"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.lblHeading)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(496, 60)
        Me.Panel7.TabIndex = 74
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(13, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Choose the options you want"
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblHeading.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.White
        Me.lblHeading.Location = New System.Drawing.Point(12, 7)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(141, 22)
        Me.lblHeading.TabIndex = 2
        Me.lblHeading.Text = "Athlete Export"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkQuotes)
        Me.GroupBox1.Controls.Add(Me.txtOther)
        Me.GroupBox1.Controls.Add(Me.rdoOther)
        Me.GroupBox1.Controls.Add(Me.rdoPipe)
        Me.GroupBox1.Controls.Add(Me.rdoSemicolon)
        Me.GroupBox1.Controls.Add(Me.rdoComma)
        Me.GroupBox1.Controls.Add(Me.rdoTab)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 52)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Text Delimeter for Fields"
        '
        'rdoTab
        '
        Me.rdoTab.AutoSize = True
        Me.rdoTab.Checked = True
        Me.rdoTab.Location = New System.Drawing.Point(12, 19)
        Me.rdoTab.Name = "rdoTab"
        Me.rdoTab.Size = New System.Drawing.Size(44, 17)
        Me.rdoTab.TabIndex = 0
        Me.rdoTab.TabStop = True
        Me.rdoTab.Text = "Tab"
        Me.rdoTab.UseVisualStyleBackColor = True
        '
        'rdoComma
        '
        Me.rdoComma.AutoSize = True
        Me.rdoComma.Location = New System.Drawing.Point(67, 19)
        Me.rdoComma.Name = "rdoComma"
        Me.rdoComma.Size = New System.Drawing.Size(60, 17)
        Me.rdoComma.TabIndex = 1
        Me.rdoComma.Text = "Comma"
        Me.rdoComma.UseVisualStyleBackColor = True
        '
        'rdoSemicolon
        '
        Me.rdoSemicolon.AutoSize = True
        Me.rdoSemicolon.Location = New System.Drawing.Point(133, 19)
        Me.rdoSemicolon.Name = "rdoSemicolon"
        Me.rdoSemicolon.Size = New System.Drawing.Size(74, 17)
        Me.rdoSemicolon.TabIndex = 2
        Me.rdoSemicolon.Text = "Semicolon"
        Me.rdoSemicolon.UseVisualStyleBackColor = True
        '
        'rdoPipe
        '
        Me.rdoPipe.AutoSize = True
        Me.rdoPipe.Location = New System.Drawing.Point(213, 19)
        Me.rdoPipe.Name = "rdoPipe"
        Me.rdoPipe.Size = New System.Drawing.Size(46, 17)
        Me.rdoPipe.TabIndex = 3
        Me.rdoPipe.Text = "Pipe"
        Me.rdoPipe.UseVisualStyleBackColor = True
        '
        'rdoOther
        '
        Me.rdoOther.AutoSize = True
        Me.rdoOther.Location = New System.Drawing.Point(265, 19)
        Me.rdoOther.Name = "rdoOther"
        Me.rdoOther.Size = New System.Drawing.Size(54, 17)
        Me.rdoOther.TabIndex = 4
        Me.rdoOther.Text = "Other:"
        Me.rdoOther.UseVisualStyleBackColor = True
        '
        'txtOther
        '
        Me.txtOther.Enabled = False
        Me.txtOther.Location = New System.Drawing.Point(316, 19)
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(21, 20)
        Me.txtOther.TabIndex = 5
        '
        'chkQuotes
        '
        Me.chkQuotes.AutoSize = True
        Me.chkQuotes.Checked = True
        Me.chkQuotes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkQuotes.Location = New System.Drawing.Point(280, -1)
        Me.chkQuotes.Name = "chkQuotes"
        Me.chkQuotes.Size = New System.Drawing.Size(120, 17)
        Me.chkQuotes.TabIndex = 6
        Me.chkQuotes.Text = "Surround by Quotes"
        Me.chkQuotes.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkTeam)
        Me.GroupBox2.Controls.Add(Me.chkAssocName)
        Me.GroupBox2.Controls.Add(Me.chkAssocNo)
        Me.GroupBox2.Controls.Add(Me.chkNote)
        Me.GroupBox2.Controls.Add(Me.chkTshirtColor)
        Me.GroupBox2.Controls.Add(Me.chkFullName)
        Me.GroupBox2.Controls.Add(Me.chkTshirtSize)
        Me.GroupBox2.Controls.Add(Me.chkPaidNote)
        Me.GroupBox2.Controls.Add(Me.chkCoach)
        Me.GroupBox2.Controls.Add(Me.chkFax)
        Me.GroupBox2.Controls.Add(Me.chkPhone)
        Me.GroupBox2.Controls.Add(Me.chkZip)
        Me.GroupBox2.Controls.Add(Me.chkState)
        Me.GroupBox2.Controls.Add(Me.chkCity)
        Me.GroupBox2.Controls.Add(Me.chkAddress)
        Me.GroupBox2.Controls.Add(Me.chkEmail)
        Me.GroupBox2.Controls.Add(Me.chkPaid)
        Me.GroupBox2.Controls.Add(Me.chkAge)
        Me.GroupBox2.Controls.Add(Me.chkBDate)
        Me.GroupBox2.Controls.Add(Me.chkGrade)
        Me.GroupBox2.Controls.Add(Me.chkBib)
        Me.GroupBox2.Controls.Add(Me.chkGender)
        Me.GroupBox2.Controls.Add(Me.chkMName)
        Me.GroupBox2.Controls.Add(Me.chkLName)
        Me.GroupBox2.Controls.Add(Me.chkFname)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 126)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(460, 146)
        Me.GroupBox2.TabIndex = 76
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fields"
        '
        'chkFname
        '
        Me.chkFname.AutoSize = True
        Me.chkFname.Location = New System.Drawing.Point(94, 19)
        Me.chkFname.Name = "chkFname"
        Me.chkFname.Size = New System.Drawing.Size(76, 17)
        Me.chkFname.TabIndex = 7
        Me.chkFname.Text = "First Name"
        Me.chkFname.UseVisualStyleBackColor = True
        '
        'chkLName
        '
        Me.chkLName.AutoSize = True
        Me.chkLName.Location = New System.Drawing.Point(176, 19)
        Me.chkLName.Name = "chkLName"
        Me.chkLName.Size = New System.Drawing.Size(77, 17)
        Me.chkLName.TabIndex = 8
        Me.chkLName.Text = "Last Name"
        Me.chkLName.UseVisualStyleBackColor = True
        '
        'chkMName
        '
        Me.chkMName.AutoSize = True
        Me.chkMName.Location = New System.Drawing.Point(265, 19)
        Me.chkMName.Name = "chkMName"
        Me.chkMName.Size = New System.Drawing.Size(88, 17)
        Me.chkMName.TabIndex = 9
        Me.chkMName.Text = "Middle Name"
        Me.chkMName.UseVisualStyleBackColor = True
        '
        'chkFullName
        '
        Me.chkFullName.AutoSize = True
        Me.chkFullName.Checked = True
        Me.chkFullName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFullName.Location = New System.Drawing.Point(12, 19)
        Me.chkFullName.Name = "chkFullName"
        Me.chkFullName.Size = New System.Drawing.Size(73, 17)
        Me.chkFullName.TabIndex = 11
        Me.chkFullName.Text = "Full Name"
        Me.chkFullName.UseVisualStyleBackColor = True
        '
        'chkGender
        '
        Me.chkGender.AutoSize = True
        Me.chkGender.Checked = True
        Me.chkGender.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGender.Location = New System.Drawing.Point(12, 42)
        Me.chkGender.Name = "chkGender"
        Me.chkGender.Size = New System.Drawing.Size(61, 17)
        Me.chkGender.TabIndex = 12
        Me.chkGender.Text = "Gender"
        Me.chkGender.UseVisualStyleBackColor = True
        '
        'chkBib
        '
        Me.chkBib.AutoSize = True
        Me.chkBib.Checked = True
        Me.chkBib.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBib.Location = New System.Drawing.Point(94, 42)
        Me.chkBib.Name = "chkBib"
        Me.chkBib.Size = New System.Drawing.Size(58, 17)
        Me.chkBib.TabIndex = 13
        Me.chkBib.Text = "Bib No"
        Me.chkBib.UseVisualStyleBackColor = True
        '
        'chkGrade
        '
        Me.chkGrade.AutoSize = True
        Me.chkGrade.Location = New System.Drawing.Point(177, 42)
        Me.chkGrade.Name = "chkGrade"
        Me.chkGrade.Size = New System.Drawing.Size(55, 17)
        Me.chkGrade.TabIndex = 14
        Me.chkGrade.Text = "Grade"
        Me.chkGrade.UseVisualStyleBackColor = True
        '
        'chkBDate
        '
        Me.chkBDate.AutoSize = True
        Me.chkBDate.Location = New System.Drawing.Point(265, 42)
        Me.chkBDate.Name = "chkBDate"
        Me.chkBDate.Size = New System.Drawing.Size(68, 17)
        Me.chkBDate.TabIndex = 15
        Me.chkBDate.Text = "Birthdate"
        Me.chkBDate.UseVisualStyleBackColor = True
        '
        'chkAge
        '
        Me.chkAge.AutoSize = True
        Me.chkAge.Location = New System.Drawing.Point(355, 42)
        Me.chkAge.Name = "chkAge"
        Me.chkAge.Size = New System.Drawing.Size(45, 17)
        Me.chkAge.TabIndex = 16
        Me.chkAge.Text = "Age"
        Me.chkAge.UseVisualStyleBackColor = True
        '
        'chkPaid
        '
        Me.chkPaid.AutoSize = True
        Me.chkPaid.Location = New System.Drawing.Point(12, 65)
        Me.chkPaid.Name = "chkPaid"
        Me.chkPaid.Size = New System.Drawing.Size(53, 17)
        Me.chkPaid.TabIndex = 17
        Me.chkPaid.Text = "Paid?"
        Me.chkPaid.UseVisualStyleBackColor = True
        '
        'chkEmail
        '
        Me.chkEmail.AutoSize = True
        Me.chkEmail.Location = New System.Drawing.Point(355, 88)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Size = New System.Drawing.Size(51, 17)
        Me.chkEmail.TabIndex = 18
        Me.chkEmail.Text = "Email"
        Me.chkEmail.UseVisualStyleBackColor = True
        '
        'chkAddress
        '
        Me.chkAddress.AutoSize = True
        Me.chkAddress.Location = New System.Drawing.Point(12, 88)
        Me.chkAddress.Name = "chkAddress"
        Me.chkAddress.Size = New System.Drawing.Size(64, 17)
        Me.chkAddress.TabIndex = 19
        Me.chkAddress.Text = "Address"
        Me.chkAddress.UseVisualStyleBackColor = True
        '
        'chkCity
        '
        Me.chkCity.AutoSize = True
        Me.chkCity.Location = New System.Drawing.Point(94, 88)
        Me.chkCity.Name = "chkCity"
        Me.chkCity.Size = New System.Drawing.Size(43, 17)
        Me.chkCity.TabIndex = 20
        Me.chkCity.Text = "City"
        Me.chkCity.UseVisualStyleBackColor = True
        '
        'chkState
        '
        Me.chkState.AutoSize = True
        Me.chkState.Location = New System.Drawing.Point(177, 88)
        Me.chkState.Name = "chkState"
        Me.chkState.Size = New System.Drawing.Size(51, 17)
        Me.chkState.TabIndex = 21
        Me.chkState.Text = "State"
        Me.chkState.UseVisualStyleBackColor = True
        '
        'chkZip
        '
        Me.chkZip.AutoSize = True
        Me.chkZip.Location = New System.Drawing.Point(265, 88)
        Me.chkZip.Name = "chkZip"
        Me.chkZip.Size = New System.Drawing.Size(41, 17)
        Me.chkZip.TabIndex = 22
        Me.chkZip.Text = "Zip"
        Me.chkZip.UseVisualStyleBackColor = True
        '
        'chkPhone
        '
        Me.chkPhone.AutoSize = True
        Me.chkPhone.Location = New System.Drawing.Point(12, 111)
        Me.chkPhone.Name = "chkPhone"
        Me.chkPhone.Size = New System.Drawing.Size(57, 17)
        Me.chkPhone.TabIndex = 23
        Me.chkPhone.Text = "Phone"
        Me.chkPhone.UseVisualStyleBackColor = True
        '
        'chkFax
        '
        Me.chkFax.AutoSize = True
        Me.chkFax.Location = New System.Drawing.Point(94, 111)
        Me.chkFax.Name = "chkFax"
        Me.chkFax.Size = New System.Drawing.Size(43, 17)
        Me.chkFax.TabIndex = 24
        Me.chkFax.Text = "Fax"
        Me.chkFax.UseVisualStyleBackColor = True
        '
        'chkCoach
        '
        Me.chkCoach.AutoSize = True
        Me.chkCoach.Location = New System.Drawing.Point(177, 111)
        Me.chkCoach.Name = "chkCoach"
        Me.chkCoach.Size = New System.Drawing.Size(57, 17)
        Me.chkCoach.TabIndex = 25
        Me.chkCoach.Text = "Coach"
        Me.chkCoach.UseVisualStyleBackColor = True
        '
        'chkPaidNote
        '
        Me.chkPaidNote.AutoSize = True
        Me.chkPaidNote.Location = New System.Drawing.Point(94, 65)
        Me.chkPaidNote.Name = "chkPaidNote"
        Me.chkPaidNote.Size = New System.Drawing.Size(73, 17)
        Me.chkPaidNote.TabIndex = 26
        Me.chkPaidNote.Text = "Paid Note"
        Me.chkPaidNote.UseVisualStyleBackColor = True
        '
        'chkTshirtSize
        '
        Me.chkTshirtSize.AutoSize = True
        Me.chkTshirtSize.Location = New System.Drawing.Point(177, 65)
        Me.chkTshirtSize.Name = "chkTshirtSize"
        Me.chkTshirtSize.Size = New System.Drawing.Size(80, 17)
        Me.chkTshirtSize.TabIndex = 27
        Me.chkTshirtSize.Text = "T-Shirt Size"
        Me.chkTshirtSize.UseVisualStyleBackColor = True
        '
        'chkTshirtColor
        '
        Me.chkTshirtColor.AutoSize = True
        Me.chkTshirtColor.Location = New System.Drawing.Point(265, 65)
        Me.chkTshirtColor.Name = "chkTshirtColor"
        Me.chkTshirtColor.Size = New System.Drawing.Size(84, 17)
        Me.chkTshirtColor.TabIndex = 28
        Me.chkTshirtColor.Text = "T-Shirt Color"
        Me.chkTshirtColor.UseVisualStyleBackColor = True
        '
        'chkNote
        '
        Me.chkNote.AutoSize = True
        Me.chkNote.Location = New System.Drawing.Point(355, 65)
        Me.chkNote.Name = "chkNote"
        Me.chkNote.Size = New System.Drawing.Size(49, 17)
        Me.chkNote.TabIndex = 29
        Me.chkNote.Text = "Note"
        Me.chkNote.UseVisualStyleBackColor = True
        '
        'chkAssocNo
        '
        Me.chkAssocNo.AutoSize = True
        Me.chkAssocNo.Location = New System.Drawing.Point(265, 111)
        Me.chkAssocNo.Name = "chkAssocNo"
        Me.chkAssocNo.Size = New System.Drawing.Size(65, 17)
        Me.chkAssocNo.TabIndex = 77
        Me.chkAssocNo.Text = "Assoc #"
        Me.chkAssocNo.UseVisualStyleBackColor = True
        '
        'chkAssocName
        '
        Me.chkAssocName.AutoSize = True
        Me.chkAssocName.Location = New System.Drawing.Point(355, 111)
        Me.chkAssocName.Name = "chkAssocName"
        Me.chkAssocName.Size = New System.Drawing.Size(86, 17)
        Me.chkAssocName.TabIndex = 77
        Me.chkAssocName.Text = "Assoc Name"
        Me.chkAssocName.UseVisualStyleBackColor = True
        '
        'chkTeam
        '
        Me.chkTeam.AutoSize = True
        Me.chkTeam.Checked = True
        Me.chkTeam.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTeam.Location = New System.Drawing.Point(355, 19)
        Me.chkTeam.Name = "chkTeam"
        Me.chkTeam.Size = New System.Drawing.Size(53, 17)
        Me.chkTeam.TabIndex = 78
        Me.chkTeam.Text = "Team"
        Me.chkTeam.UseVisualStyleBackColor = True
        '
        'frmAthleteExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(496, 362)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAthleteExport"
        Me.ShowIcon = False
        Me.Text = "Athlete Export Options"
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSemicolon As System.Windows.Forms.RadioButton
    Friend WithEvents rdoComma As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTab As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPipe As System.Windows.Forms.RadioButton
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents rdoOther As System.Windows.Forms.RadioButton
    Friend WithEvents chkQuotes As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBib As System.Windows.Forms.CheckBox
    Friend WithEvents chkGender As System.Windows.Forms.CheckBox
    Friend WithEvents chkFullName As System.Windows.Forms.CheckBox
    Friend WithEvents chkMName As System.Windows.Forms.CheckBox
    Friend WithEvents chkLName As System.Windows.Forms.CheckBox
    Friend WithEvents chkFname As System.Windows.Forms.CheckBox
    Friend WithEvents chkAge As System.Windows.Forms.CheckBox
    Friend WithEvents chkBDate As System.Windows.Forms.CheckBox
    Friend WithEvents chkGrade As System.Windows.Forms.CheckBox
    Friend WithEvents chkFax As System.Windows.Forms.CheckBox
    Friend WithEvents chkPhone As System.Windows.Forms.CheckBox
    Friend WithEvents chkZip As System.Windows.Forms.CheckBox
    Friend WithEvents chkState As System.Windows.Forms.CheckBox
    Friend WithEvents chkCity As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddress As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmail As System.Windows.Forms.CheckBox
    Friend WithEvents chkPaid As System.Windows.Forms.CheckBox
    Friend WithEvents chkCoach As System.Windows.Forms.CheckBox
    Friend WithEvents chkTshirtColor As System.Windows.Forms.CheckBox
    Friend WithEvents chkTshirtSize As System.Windows.Forms.CheckBox
    Friend WithEvents chkPaidNote As System.Windows.Forms.CheckBox
    Friend WithEvents chkAssocName As System.Windows.Forms.CheckBox
    Friend WithEvents chkAssocNo As System.Windows.Forms.CheckBox
    Friend WithEvents chkNote As System.Windows.Forms.CheckBox
    Friend WithEvents chkTeam As System.Windows.Forms.CheckBox
End Class
