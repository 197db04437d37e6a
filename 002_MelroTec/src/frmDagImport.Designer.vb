<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDagImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDagImport))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.pnlHour = New System.Windows.Forms.Panel
        Me.cboTime = New System.Windows.Forms.ComboBox
        Me.mtxtHour = New System.Windows.Forms.MaskedTextBox
        Me.rdoHour = New System.Windows.Forms.RadioButton
        Me.rdoChrono = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.chkChipIsBib = New System.Windows.Forms.CheckBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblEvent = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlHour.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(345, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlHour)
        Me.GroupBox1.Controls.Add(Me.rdoHour)
        Me.GroupBox1.Controls.Add(Me.rdoChrono)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 76)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Time Mode"
        '
        'pnlHour
        '
        Me.pnlHour.Controls.Add(Me.cboTime)
        Me.pnlHour.Controls.Add(Me.mtxtHour)
        Me.pnlHour.Location = New System.Drawing.Point(107, 40)
        Me.pnlHour.Name = "pnlHour"
        Me.pnlHour.Size = New System.Drawing.Size(138, 21)
        Me.pnlHour.TabIndex = 13
        Me.pnlHour.Visible = False
        '
        'cboTime
        '
        Me.cboTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTime.FormattingEnabled = True
        Me.cboTime.Items.AddRange(New Object() {"Military", "AM", "PM"})
        Me.cboTime.Location = New System.Drawing.Point(60, 0)
        Me.cboTime.Name = "cboTime"
        Me.cboTime.Size = New System.Drawing.Size(64, 21)
        Me.cboTime.TabIndex = 14
        '
        'mtxtHour
        '
        Me.mtxtHour.Location = New System.Drawing.Point(0, 0)
        Me.mtxtHour.Mask = "00:00:00"
        Me.mtxtHour.Name = "mtxtHour"
        Me.mtxtHour.Size = New System.Drawing.Size(54, 20)
        Me.mtxtHour.TabIndex = 13
        '
        'rdoHour
        '
        Me.rdoHour.AutoSize = True
        Me.rdoHour.Location = New System.Drawing.Point(19, 42)
        Me.rdoHour.Name = "rdoHour"
        Me.rdoHour.Size = New System.Drawing.Size(82, 17)
        Me.rdoHour.TabIndex = 14
        Me.rdoHour.Text = "Hour of Day"
        Me.rdoHour.UseVisualStyleBackColor = True
        '
        'rdoChrono
        '
        Me.rdoChrono.AutoSize = True
        Me.rdoChrono.Checked = True
        Me.rdoChrono.Location = New System.Drawing.Point(19, 19)
        Me.rdoChrono.Name = "rdoChrono"
        Me.rdoChrono.Size = New System.Drawing.Size(59, 17)
        Me.rdoChrono.TabIndex = 13
        Me.rdoChrono.TabStop = True
        Me.rdoChrono.Text = "Chrono"
        Me.rdoChrono.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnCancel)
        Me.Panel3.Controls.Add(Me.btnOK)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 210)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel3.Size = New System.Drawing.Size(405, 35)
        Me.Panel3.TabIndex = 13
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(250, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 25)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.Location = New System.Drawing.Point(325, 5)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 25)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        '
        'chkChipIsBib
        '
        Me.chkChipIsBib.AutoSize = True
        Me.chkChipIsBib.Checked = True
        Me.chkChipIsBib.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkChipIsBib.Location = New System.Drawing.Point(31, 182)
        Me.chkChipIsBib.Name = "chkChipIsBib"
        Me.chkChipIsBib.Size = New System.Drawing.Size(150, 17)
        Me.chkChipIsBib.TabIndex = 14
        Me.chkChipIsBib.Text = "Chip number is bib number"
        Me.chkChipIsBib.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(405, 60)
        Me.Panel7.TabIndex = 58
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(13, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Chip timing with the DAG System"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(12, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Import DAG Results"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 13)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Importing to:"
        '
        'lblEvent
        '
        Me.lblEvent.AutoSize = True
        Me.lblEvent.Location = New System.Drawing.Point(97, 73)
        Me.lblEvent.Name = "lblEvent"
        Me.lblEvent.Size = New System.Drawing.Size(121, 13)
        Me.lblEvent.TabIndex = 60
        Me.lblEvent.Text = "Mixed 15000 Meter Run"
        '
        'frmDagImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(405, 245)
        Me.Controls.Add(Me.lblEvent)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.chkChipIsBib)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDagImport"
        Me.Text = "Import Results from DAG"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlHour.ResumeLayout(False)
        Me.pnlHour.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlHour As System.Windows.Forms.Panel
    Friend WithEvents mtxtHour As System.Windows.Forms.MaskedTextBox
    Friend WithEvents rdoHour As System.Windows.Forms.RadioButton
    Friend WithEvents rdoChrono As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents cboTime As System.Windows.Forms.ComboBox
    Friend WithEvents chkChipIsBib As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblEvent As System.Windows.Forms.Label
End Class
