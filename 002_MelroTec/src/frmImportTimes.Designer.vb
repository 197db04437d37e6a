<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportTimes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportTimes))
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtTimes = New System.Windows.Forms.TextBox
        Me.lnkEditSource = New System.Windows.Forms.LinkLabel
        Me.lnkAddFile = New System.Windows.Forms.LinkLabel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblHeading = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdoRaceTab = New System.Windows.Forms.RadioButton
        Me.rdoTimeMachine = New System.Windows.Forms.RadioButton
        Me.rdoRacetime2 = New System.Windows.Forms.RadioButton
        Me.rdoTimy = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.numLimit = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.numStart = New System.Windows.Forms.NumericUpDown
        Me.rdoUltrak = New System.Windows.Forms.RadioButton
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 239)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(618, 164)
        Me.Panel3.TabIndex = 68
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtTimes)
        Me.GroupBox1.Controls.Add(Me.lnkEditSource)
        Me.GroupBox1.Controls.Add(Me.lnkAddFile)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Size = New System.Drawing.Size(608, 154)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data"
        '
        'txtTimes
        '
        Me.txtTimes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTimes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTimes.Location = New System.Drawing.Point(5, 18)
        Me.txtTimes.Multiline = True
        Me.txtTimes.Name = "txtTimes"
        Me.txtTimes.Size = New System.Drawing.Size(598, 131)
        Me.txtTimes.TabIndex = 5
        '
        'lnkEditSource
        '
        Me.lnkEditSource.AutoSize = True
        Me.lnkEditSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEditSource.Location = New System.Drawing.Point(502, -2)
        Me.lnkEditSource.Name = "lnkEditSource"
        Me.lnkEditSource.Size = New System.Drawing.Size(85, 13)
        Me.lnkEditSource.TabIndex = 3
        Me.lnkEditSource.TabStop = True
        Me.lnkEditSource.Text = "Edit Source..."
        '
        'lnkAddFile
        '
        Me.lnkAddFile.AutoSize = True
        Me.lnkAddFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddFile.Location = New System.Drawing.Point(427, -2)
        Me.lnkAddFile.Name = "lnkAddFile"
        Me.lnkAddFile.Size = New System.Drawing.Size(65, 13)
        Me.lnkAddFile.TabIndex = 1
        Me.lnkAddFile.TabStop = True
        Me.lnkAddFile.Text = "Add File..."
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.lblHeading)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(618, 60)
        Me.Panel7.TabIndex = 67
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(13, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Pull in times from stopwatch formatted file"
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblHeading.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.White
        Me.lblHeading.Location = New System.Drawing.Point(12, 7)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(108, 19)
        Me.lblHeading.TabIndex = 8
        Me.lblHeading.Text = "Import Times"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 403)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(618, 39)
        Me.Panel1.TabIndex = 69
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(455, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(83, 29)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(538, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 29)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel2.Size = New System.Drawing.Size(618, 179)
        Me.Panel2.TabIndex = 70
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.GroupBox3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(5, 5)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(608, 111)
        Me.Panel4.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdoUltrak)
        Me.GroupBox3.Controls.Add(Me.rdoRaceTab)
        Me.GroupBox3.Controls.Add(Me.rdoTimeMachine)
        Me.GroupBox3.Controls.Add(Me.rdoRacetime2)
        Me.GroupBox3.Controls.Add(Me.rdoTimy)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(608, 111)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Type of Timing File"
        '
        'rdoRaceTab
        '
        Me.rdoRaceTab.AutoSize = True
        Me.rdoRaceTab.Checked = True
        Me.rdoRaceTab.Location = New System.Drawing.Point(11, 21)
        Me.rdoRaceTab.Name = "rdoRaceTab"
        Me.rdoRaceTab.Size = New System.Drawing.Size(70, 17)
        Me.rdoRaceTab.TabIndex = 3
        Me.rdoRaceTab.TabStop = True
        Me.rdoRaceTab.Text = "RaceTab"
        Me.rdoRaceTab.UseVisualStyleBackColor = True
        '
        'rdoTimeMachine
        '
        Me.rdoTimeMachine.AutoSize = True
        Me.rdoTimeMachine.Location = New System.Drawing.Point(11, 44)
        Me.rdoTimeMachine.Name = "rdoTimeMachine"
        Me.rdoTimeMachine.Size = New System.Drawing.Size(92, 17)
        Me.rdoTimeMachine.TabIndex = 2
        Me.rdoTimeMachine.Text = "Time Machine"
        Me.rdoTimeMachine.UseVisualStyleBackColor = True
        '
        'rdoRacetime2
        '
        Me.rdoRacetime2.AutoSize = True
        Me.rdoRacetime2.Location = New System.Drawing.Point(127, 42)
        Me.rdoRacetime2.Name = "rdoRacetime2"
        Me.rdoRacetime2.Size = New System.Drawing.Size(79, 17)
        Me.rdoRacetime2.TabIndex = 1
        Me.rdoRacetime2.Text = "Racetime 2"
        Me.rdoRacetime2.UseVisualStyleBackColor = True
        '
        'rdoTimy
        '
        Me.rdoTimy.AutoSize = True
        Me.rdoTimy.Location = New System.Drawing.Point(127, 19)
        Me.rdoTimy.Name = "rdoTimy"
        Me.rdoTimy.Size = New System.Drawing.Size(47, 17)
        Me.rdoTimy.TabIndex = 0
        Me.rdoTimy.Text = "Timy"
        Me.rdoTimy.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.numLimit)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.numStart)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(5, 116)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(608, 58)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Manual Adjustments (if not listed above)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(167, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Length:"
        '
        'numLimit
        '
        Me.numLimit.Location = New System.Drawing.Point(216, 23)
        Me.numLimit.Maximum = New Decimal(New Integer() {14, 0, 0, 0})
        Me.numLimit.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.numLimit.Name = "numLimit"
        Me.numLimit.Size = New System.Drawing.Size(57, 20)
        Me.numLimit.TabIndex = 2
        Me.numLimit.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Start Character:"
        '
        'numStart
        '
        Me.numStart.Location = New System.Drawing.Point(95, 23)
        Me.numStart.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numStart.Name = "numStart"
        Me.numStart.Size = New System.Drawing.Size(57, 20)
        Me.numStart.TabIndex = 0
        Me.numStart.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rdoUltrak
        '
        Me.rdoUltrak.AutoSize = True
        Me.rdoUltrak.Location = New System.Drawing.Point(11, 67)
        Me.rdoUltrak.Name = "rdoUltrak"
        Me.rdoUltrak.Size = New System.Drawing.Size(53, 17)
        Me.rdoUltrak.TabIndex = 4
        Me.rdoUltrak.Text = "Ultrak"
        Me.rdoUltrak.UseVisualStyleBackColor = True
        '
        'frmImportTimes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(618, 442)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel7)
        Me.Name = "frmImportTimes"
        Me.ShowIcon = False
        Me.Text = "Import Times from Watch File"
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lnkAddFile As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTimes As System.Windows.Forms.TextBox
    Friend WithEvents lnkEditSource As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoTimy As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRacetime2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTimeMachine As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRaceTab As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUltrak As System.Windows.Forms.RadioButton

End Class
