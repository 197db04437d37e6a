<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSerialPortSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSerialPortSetup))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rdoBaud38400 = New System.Windows.Forms.RadioButton
        Me.rdoBaud1200 = New System.Windows.Forms.RadioButton
        Me.rdoBaud28800 = New System.Windows.Forms.RadioButton
        Me.rdoBaud14400 = New System.Windows.Forms.RadioButton
        Me.rdoBaud9600 = New System.Windows.Forms.RadioButton
        Me.rdoBaud2400 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdoParitySpace = New System.Windows.Forms.RadioButton
        Me.rdoParityMark = New System.Windows.Forms.RadioButton
        Me.rdoParityEven = New System.Windows.Forms.RadioButton
        Me.rdoParityOdd = New System.Windows.Forms.RadioButton
        Me.rdoParityNone = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoSBNone = New System.Windows.Forms.RadioButton
        Me.rdoSB2 = New System.Windows.Forms.RadioButton
        Me.rdoSB15 = New System.Windows.Forms.RadioButton
        Me.rdoSB1 = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.cbxPorts = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoHSR2S = New System.Windows.Forms.RadioButton
        Me.rdoHSR2SXX = New System.Windows.Forms.RadioButton
        Me.rdoHSXX = New System.Windows.Forms.RadioButton
        Me.rdoHSNone = New System.Windows.Forms.RadioButton
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdoBaud38400)
        Me.GroupBox4.Controls.Add(Me.rdoBaud1200)
        Me.GroupBox4.Controls.Add(Me.rdoBaud28800)
        Me.GroupBox4.Controls.Add(Me.rdoBaud14400)
        Me.GroupBox4.Controls.Add(Me.rdoBaud9600)
        Me.GroupBox4.Controls.Add(Me.rdoBaud2400)
        Me.GroupBox4.Location = New System.Drawing.Point(267, 129)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(207, 70)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Baud Rate"
        '
        'rdoBaud38400
        '
        Me.rdoBaud38400.AutoSize = True
        Me.rdoBaud38400.Location = New System.Drawing.Point(126, 42)
        Me.rdoBaud38400.Name = "rdoBaud38400"
        Me.rdoBaud38400.Size = New System.Drawing.Size(55, 17)
        Me.rdoBaud38400.TabIndex = 6
        Me.rdoBaud38400.Text = "38400"
        Me.rdoBaud38400.UseVisualStyleBackColor = True
        '
        'rdoBaud1200
        '
        Me.rdoBaud1200.AutoSize = True
        Me.rdoBaud1200.Location = New System.Drawing.Point(15, 19)
        Me.rdoBaud1200.Name = "rdoBaud1200"
        Me.rdoBaud1200.Size = New System.Drawing.Size(49, 17)
        Me.rdoBaud1200.TabIndex = 5
        Me.rdoBaud1200.Text = "1200"
        Me.rdoBaud1200.UseVisualStyleBackColor = True
        '
        'rdoBaud28800
        '
        Me.rdoBaud28800.AutoSize = True
        Me.rdoBaud28800.Location = New System.Drawing.Point(71, 42)
        Me.rdoBaud28800.Name = "rdoBaud28800"
        Me.rdoBaud28800.Size = New System.Drawing.Size(55, 17)
        Me.rdoBaud28800.TabIndex = 4
        Me.rdoBaud28800.Text = "28800"
        Me.rdoBaud28800.UseVisualStyleBackColor = True
        '
        'rdoBaud14400
        '
        Me.rdoBaud14400.AutoSize = True
        Me.rdoBaud14400.Location = New System.Drawing.Point(15, 42)
        Me.rdoBaud14400.Name = "rdoBaud14400"
        Me.rdoBaud14400.Size = New System.Drawing.Size(55, 17)
        Me.rdoBaud14400.TabIndex = 3
        Me.rdoBaud14400.Text = "14400"
        Me.rdoBaud14400.UseVisualStyleBackColor = True
        '
        'rdoBaud9600
        '
        Me.rdoBaud9600.AutoSize = True
        Me.rdoBaud9600.Checked = True
        Me.rdoBaud9600.Location = New System.Drawing.Point(126, 19)
        Me.rdoBaud9600.Name = "rdoBaud9600"
        Me.rdoBaud9600.Size = New System.Drawing.Size(49, 17)
        Me.rdoBaud9600.TabIndex = 2
        Me.rdoBaud9600.TabStop = True
        Me.rdoBaud9600.Text = "9600"
        Me.rdoBaud9600.UseVisualStyleBackColor = True
        '
        'rdoBaud2400
        '
        Me.rdoBaud2400.AutoSize = True
        Me.rdoBaud2400.Location = New System.Drawing.Point(71, 19)
        Me.rdoBaud2400.Name = "rdoBaud2400"
        Me.rdoBaud2400.Size = New System.Drawing.Size(49, 17)
        Me.rdoBaud2400.TabIndex = 1
        Me.rdoBaud2400.Text = "2400"
        Me.rdoBaud2400.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdoParitySpace)
        Me.GroupBox3.Controls.Add(Me.rdoParityMark)
        Me.GroupBox3.Controls.Add(Me.rdoParityEven)
        Me.GroupBox3.Controls.Add(Me.rdoParityOdd)
        Me.GroupBox3.Controls.Add(Me.rdoParityNone)
        Me.GroupBox3.Location = New System.Drawing.Point(267, 214)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(207, 71)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Parity"
        '
        'rdoParitySpace
        '
        Me.rdoParitySpace.AutoSize = True
        Me.rdoParitySpace.Location = New System.Drawing.Point(71, 42)
        Me.rdoParitySpace.Name = "rdoParitySpace"
        Me.rdoParitySpace.Size = New System.Drawing.Size(56, 17)
        Me.rdoParitySpace.TabIndex = 5
        Me.rdoParitySpace.Text = "Space"
        Me.rdoParitySpace.UseVisualStyleBackColor = True
        '
        'rdoParityMark
        '
        Me.rdoParityMark.AutoSize = True
        Me.rdoParityMark.Location = New System.Drawing.Point(15, 42)
        Me.rdoParityMark.Name = "rdoParityMark"
        Me.rdoParityMark.Size = New System.Drawing.Size(49, 17)
        Me.rdoParityMark.TabIndex = 4
        Me.rdoParityMark.Text = "Mark"
        Me.rdoParityMark.UseVisualStyleBackColor = True
        '
        'rdoParityEven
        '
        Me.rdoParityEven.AutoSize = True
        Me.rdoParityEven.Location = New System.Drawing.Point(126, 19)
        Me.rdoParityEven.Name = "rdoParityEven"
        Me.rdoParityEven.Size = New System.Drawing.Size(50, 17)
        Me.rdoParityEven.TabIndex = 3
        Me.rdoParityEven.Text = "Even"
        Me.rdoParityEven.UseVisualStyleBackColor = True
        '
        'rdoParityOdd
        '
        Me.rdoParityOdd.AutoSize = True
        Me.rdoParityOdd.Location = New System.Drawing.Point(71, 19)
        Me.rdoParityOdd.Name = "rdoParityOdd"
        Me.rdoParityOdd.Size = New System.Drawing.Size(45, 17)
        Me.rdoParityOdd.TabIndex = 2
        Me.rdoParityOdd.Text = "Odd"
        Me.rdoParityOdd.UseVisualStyleBackColor = True
        '
        'rdoParityNone
        '
        Me.rdoParityNone.AutoSize = True
        Me.rdoParityNone.Checked = True
        Me.rdoParityNone.Location = New System.Drawing.Point(15, 19)
        Me.rdoParityNone.Name = "rdoParityNone"
        Me.rdoParityNone.Size = New System.Drawing.Size(51, 17)
        Me.rdoParityNone.TabIndex = 1
        Me.rdoParityNone.TabStop = True
        Me.rdoParityNone.Text = "None"
        Me.rdoParityNone.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoSBNone)
        Me.GroupBox1.Controls.Add(Me.rdoSB2)
        Me.GroupBox1.Controls.Add(Me.rdoSB15)
        Me.GroupBox1.Controls.Add(Me.rdoSB1)
        Me.GroupBox1.Location = New System.Drawing.Point(267, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(194, 49)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Stop Bits"
        '
        'rdoSBNone
        '
        Me.rdoSBNone.AutoSize = True
        Me.rdoSBNone.Enabled = False
        Me.rdoSBNone.Location = New System.Drawing.Point(135, 19)
        Me.rdoSBNone.Name = "rdoSBNone"
        Me.rdoSBNone.Size = New System.Drawing.Size(51, 17)
        Me.rdoSBNone.TabIndex = 22
        Me.rdoSBNone.Text = "None"
        Me.rdoSBNone.UseVisualStyleBackColor = True
        '
        'rdoSB2
        '
        Me.rdoSB2.AutoSize = True
        Me.rdoSB2.Location = New System.Drawing.Point(98, 19)
        Me.rdoSB2.Name = "rdoSB2"
        Me.rdoSB2.Size = New System.Drawing.Size(31, 17)
        Me.rdoSB2.TabIndex = 21
        Me.rdoSB2.Text = "2"
        Me.rdoSB2.UseVisualStyleBackColor = True
        '
        'rdoSB15
        '
        Me.rdoSB15.AutoSize = True
        Me.rdoSB15.Location = New System.Drawing.Point(52, 19)
        Me.rdoSB15.Name = "rdoSB15"
        Me.rdoSB15.Size = New System.Drawing.Size(40, 17)
        Me.rdoSB15.TabIndex = 21
        Me.rdoSB15.Text = "1.5"
        Me.rdoSB15.UseVisualStyleBackColor = True
        '
        'rdoSB1
        '
        Me.rdoSB1.AutoSize = True
        Me.rdoSB1.Checked = True
        Me.rdoSB1.Location = New System.Drawing.Point(15, 19)
        Me.rdoSB1.Name = "rdoSB1"
        Me.rdoSB1.Size = New System.Drawing.Size(31, 17)
        Me.rdoSB1.TabIndex = 0
        Me.rdoSB1.TabStop = True
        Me.rdoSB1.Text = "1"
        Me.rdoSB1.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(412, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 33)
        Me.btnOK.TabIndex = 27
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(337, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 33)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbxPorts
        '
        Me.cbxPorts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPorts.FormattingEnabled = True
        Me.cbxPorts.Location = New System.Drawing.Point(103, 74)
        Me.cbxPorts.Name = "cbxPorts"
        Me.cbxPorts.Size = New System.Drawing.Size(121, 21)
        Me.cbxPorts.TabIndex = 29
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Available Ports:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoHSR2S)
        Me.GroupBox2.Controls.Add(Me.rdoHSR2SXX)
        Me.GroupBox2.Controls.Add(Me.rdoHSXX)
        Me.GroupBox2.Controls.Add(Me.rdoHSNone)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(207, 93)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Handshake"
        '
        'rdoHSR2S
        '
        Me.rdoHSR2S.AutoSize = True
        Me.rdoHSR2S.Location = New System.Drawing.Point(15, 42)
        Me.rdoHSR2S.Name = "rdoHSR2S"
        Me.rdoHSR2S.Size = New System.Drawing.Size(103, 17)
        Me.rdoHSR2S.TabIndex = 4
        Me.rdoHSR2S.Text = "RequestToSend"
        Me.rdoHSR2S.UseVisualStyleBackColor = True
        '
        'rdoHSR2SXX
        '
        Me.rdoHSR2SXX.AutoSize = True
        Me.rdoHSR2SXX.Location = New System.Drawing.Point(15, 65)
        Me.rdoHSR2SXX.Name = "rdoHSR2SXX"
        Me.rdoHSR2SXX.Size = New System.Drawing.Size(145, 17)
        Me.rdoHSR2SXX.TabIndex = 3
        Me.rdoHSR2SXX.Text = "RequestToSendXOnXOff"
        Me.rdoHSR2SXX.UseVisualStyleBackColor = True
        '
        'rdoHSXX
        '
        Me.rdoHSXX.AutoSize = True
        Me.rdoHSXX.Location = New System.Drawing.Point(71, 19)
        Me.rdoHSXX.Name = "rdoHSXX"
        Me.rdoHSXX.Size = New System.Drawing.Size(67, 17)
        Me.rdoHSXX.TabIndex = 2
        Me.rdoHSXX.Text = "XOnXOff"
        Me.rdoHSXX.UseVisualStyleBackColor = True
        '
        'rdoHSNone
        '
        Me.rdoHSNone.AutoSize = True
        Me.rdoHSNone.Checked = True
        Me.rdoHSNone.Location = New System.Drawing.Point(15, 19)
        Me.rdoHSNone.Name = "rdoHSNone"
        Me.rdoHSNone.Size = New System.Drawing.Size(51, 17)
        Me.rdoHSNone.TabIndex = 1
        Me.rdoHSNone.TabStop = True
        Me.rdoHSNone.Text = "None"
        Me.rdoHSNone.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(492, 60)
        Me.Panel7.TabIndex = 62
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(13, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(224, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Advanced options to receive data from a timer"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 19)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Configure Serial Port"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 309)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(492, 43)
        Me.Panel1.TabIndex = 63
        '
        'frmSerialPortSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(492, 352)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbxPorts)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmSerialPortSetup"
        Me.ShowIcon = False
        Me.Text = "Serial Port Setup"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoBaud1200 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBaud28800 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBaud14400 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBaud9600 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBaud2400 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoParitySpace As System.Windows.Forms.RadioButton
    Friend WithEvents rdoParityMark As System.Windows.Forms.RadioButton
    Friend WithEvents rdoParityEven As System.Windows.Forms.RadioButton
    Friend WithEvents rdoParityOdd As System.Windows.Forms.RadioButton
    Friend WithEvents rdoParityNone As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSBNone As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSB2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSB15 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSB1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cbxPorts As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoBaud38400 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoHSR2S As System.Windows.Forms.RadioButton
    Friend WithEvents rdoHSR2SXX As System.Windows.Forms.RadioButton
    Friend WithEvents rdoHSXX As System.Windows.Forms.RadioButton
    Friend WithEvents rdoHSNone As System.Windows.Forms.RadioButton
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
