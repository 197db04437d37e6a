<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClassification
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
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tileFinish = New LiveTileItem()
        Me.tileBack = New LiveTileItem()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numPrecedence = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numAgeMax = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numAgeMin = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tileExclusiveYes = New LiveTileCheckbox()
        Me.tileExclusiveNo = New LiveTileCheckbox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tileEither = New LiveTileCheckbox()
        Me.tileField = New LiveTileCheckbox()
        Me.tileTrack = New LiveTileCheckbox()
        Me.Panel1.SuspendLayout()
        CType(Me.numPrecedence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAgeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAgeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(150, 92)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(312, 26)
        Me.txtName.TabIndex = 76
        '
        'txtDescription
        '
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(150, 134)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(312, 26)
        Me.txtDescription.TabIndex = 78
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(12, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 22)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(12, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 22)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "Description:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(12, 339)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 22)
        Me.Label7.TabIndex = 85
        Me.Label7.Text = "Discipline:"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.MelroTec.My.Resources.Resources.red_to_black_gradient_bg1
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.tileFinish)
        Me.Panel1.Controls.Add(Me.tileBack)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.numPrecedence)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.numAgeMax)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.numAgeMin)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.tileExclusiveYes)
        Me.Panel1.Controls.Add(Me.tileExclusiveNo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.tileEither)
        Me.Panel1.Controls.Add(Me.txtName)
        Me.Panel1.Controls.Add(Me.tileField)
        Me.Panel1.Controls.Add(Me.txtDescription)
        Me.Panel1.Controls.Add(Me.tileTrack)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(532, 487)
        Me.Panel1.TabIndex = 89
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Eurostile", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.LightGray
        Me.Label10.Location = New System.Drawing.Point(16, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(477, 17)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "A classification is a group of athletes. Athletes can be in more than one."
        '
        'tileFinish
        '
        Me.tileFinish.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileFinish.BackColor = System.Drawing.Color.Maroon
        Me.tileFinish.Caption = "Save"
        Me.tileFinish.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileFinish.CaptionColor = System.Drawing.Color.White
        Me.tileFinish.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileFinish.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileFinish.Icon = Global.MelroTec.My.Resources.Resources.next_white
        Me.tileFinish.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileFinish.IconHeight = 44
        Me.tileFinish.IconWidth = 56
        Me.tileFinish.Location = New System.Drawing.Point(225, 421)
        Me.tileFinish.Name = "tileFinish"
        Me.tileFinish.Padding = New System.Windows.Forms.Padding(3)
        Me.tileFinish.Size = New System.Drawing.Size(284, 50)
        Me.tileFinish.TabIndex = 102
        '
        'tileBack
        '
        Me.tileBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tileBack.BackColor = System.Drawing.Color.Silver
        Me.tileBack.Caption = "Cancel"
        Me.tileBack.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileBack.CaptionColor = System.Drawing.Color.Black
        Me.tileBack.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileBack.Icon = Global.MelroTec.My.Resources.Resources.back1
        Me.tileBack.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileBack.IconHeight = 44
        Me.tileBack.IconWidth = 56
        Me.tileBack.Location = New System.Drawing.Point(18, 421)
        Me.tileBack.Name = "tileBack"
        Me.tileBack.Padding = New System.Windows.Forms.Padding(3)
        Me.tileBack.Size = New System.Drawing.Size(193, 50)
        Me.tileBack.TabIndex = 101
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Eurostile", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(217, 37)
        Me.lblTitle.TabIndex = 100
        Me.lblTitle.Text = "Classification"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Eurostile", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.LightGray
        Me.Label8.Location = New System.Drawing.Point(219, 235)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(213, 17)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "(higher means more important)"
        '
        'numPrecedence
        '
        Me.numPrecedence.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrecedence.Location = New System.Drawing.Point(150, 231)
        Me.numPrecedence.Maximum = New Decimal(New Integer() {115, 0, 0, 0})
        Me.numPrecedence.Name = "numPrecedence"
        Me.numPrecedence.Size = New System.Drawing.Size(61, 26)
        Me.numPrecedence.TabIndex = 98
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(12, 231)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 22)
        Me.Label4.TabIndex = 97
        Me.Label4.Text = "Precedence:"
        '
        'numAgeMax
        '
        Me.numAgeMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAgeMax.Location = New System.Drawing.Point(282, 183)
        Me.numAgeMax.Maximum = New Decimal(New Integer() {115, 0, 0, 0})
        Me.numAgeMax.Name = "numAgeMax"
        Me.numAgeMax.Size = New System.Drawing.Size(61, 26)
        Me.numAgeMax.TabIndex = 96
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Eurostile", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightGray
        Me.Label3.Location = New System.Drawing.Point(218, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 17)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "through"
        '
        'numAgeMin
        '
        Me.numAgeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAgeMin.Location = New System.Drawing.Point(150, 183)
        Me.numAgeMin.Maximum = New Decimal(New Integer() {115, 0, 0, 0})
        Me.numAgeMin.Name = "numAgeMin"
        Me.numAgeMin.Size = New System.Drawing.Size(61, 26)
        Me.numAgeMin.TabIndex = 93
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 22)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Age Range:"
        '
        'tileExclusiveYes
        '
        Me.tileExclusiveYes.BackColor = System.Drawing.Color.LightGray
        Me.tileExclusiveYes.Caption = "Yes"
        Me.tileExclusiveYes.CaptionAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tileExclusiveYes.CaptionColor = System.Drawing.Color.Black
        Me.tileExclusiveYes.CaptionFont = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileExclusiveYes.Checked = False
        Me.tileExclusiveYes.GroupName = "Exclusive"
        Me.tileExclusiveYes.Location = New System.Drawing.Point(150, 278)
        Me.tileExclusiveYes.Name = "tileExclusiveYes"
        Me.tileExclusiveYes.Padding = New System.Windows.Forms.Padding(3)
        Me.tileExclusiveYes.Size = New System.Drawing.Size(100, 35)
        Me.tileExclusiveYes.TabIndex = 91
        '
        'tileExclusiveNo
        '
        Me.tileExclusiveNo.BackColor = System.Drawing.Color.LightGray
        Me.tileExclusiveNo.Caption = "No"
        Me.tileExclusiveNo.CaptionAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tileExclusiveNo.CaptionColor = System.Drawing.Color.Black
        Me.tileExclusiveNo.CaptionFont = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileExclusiveNo.Checked = False
        Me.tileExclusiveNo.GroupName = "Exclusive"
        Me.tileExclusiveNo.Location = New System.Drawing.Point(256, 278)
        Me.tileExclusiveNo.Name = "tileExclusiveNo"
        Me.tileExclusiveNo.Padding = New System.Windows.Forms.Padding(3)
        Me.tileExclusiveNo.Size = New System.Drawing.Size(100, 35)
        Me.tileExclusiveNo.TabIndex = 90
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 285)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 22)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Exclusive?"
        '
        'tileEither
        '
        Me.tileEither.BackColor = System.Drawing.Color.LightGray
        Me.tileEither.Caption = "Either"
        Me.tileEither.CaptionAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tileEither.CaptionColor = System.Drawing.Color.Black
        Me.tileEither.CaptionFont = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileEither.Checked = False
        Me.tileEither.GroupName = "Discipline"
        Me.tileEither.Location = New System.Drawing.Point(362, 331)
        Me.tileEither.Name = "tileEither"
        Me.tileEither.Padding = New System.Windows.Forms.Padding(3)
        Me.tileEither.Size = New System.Drawing.Size(100, 35)
        Me.tileEither.TabIndex = 88
        '
        'tileField
        '
        Me.tileField.BackColor = System.Drawing.Color.LightGray
        Me.tileField.Caption = "Field"
        Me.tileField.CaptionAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tileField.CaptionColor = System.Drawing.Color.Black
        Me.tileField.CaptionFont = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileField.Checked = False
        Me.tileField.GroupName = "Discipline"
        Me.tileField.Location = New System.Drawing.Point(256, 331)
        Me.tileField.Name = "tileField"
        Me.tileField.Padding = New System.Windows.Forms.Padding(3)
        Me.tileField.Size = New System.Drawing.Size(100, 35)
        Me.tileField.TabIndex = 87
        '
        'tileTrack
        '
        Me.tileTrack.BackColor = System.Drawing.Color.LightGray
        Me.tileTrack.Caption = "Track"
        Me.tileTrack.CaptionAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tileTrack.CaptionColor = System.Drawing.Color.Black
        Me.tileTrack.CaptionFont = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileTrack.Checked = False
        Me.tileTrack.GroupName = "Discipline"
        Me.tileTrack.Location = New System.Drawing.Point(150, 331)
        Me.tileTrack.Name = "tileTrack"
        Me.tileTrack.Padding = New System.Windows.Forms.Padding(3)
        Me.tileTrack.Size = New System.Drawing.Size(100, 35)
        Me.tileTrack.TabIndex = 86
        '
        'frmClassification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(532, 487)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmClassification"
        Me.ShowIcon = False
        Me.Text = "Classification"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.numPrecedence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAgeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAgeMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tileTrack As LiveTileCheckbox
    Friend WithEvents tileField As LiveTileCheckbox
    Friend WithEvents tileEither As LiveTileCheckbox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tileExclusiveYes As LiveTileCheckbox
    Friend WithEvents tileExclusiveNo As LiveTileCheckbox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numAgeMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAgeMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numPrecedence As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents tileFinish As LiveTileItem
    Friend WithEvents tileBack As LiveTileItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
