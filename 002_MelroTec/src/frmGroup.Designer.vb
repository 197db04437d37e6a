<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroup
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
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.tileFinish = New MelroTec.LiveTileItem()
        Me.tileBack = New MelroTec.LiveTileItem()
        Me.numAgeMax = New System.Windows.Forms.NumericUpDown()
        Me.lnkAthletesToWave = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numAgeMin = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        CType(Me.numAgeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAgeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.red_to_black_gradient_bg1
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.tileFinish)
        Me.Panel3.Controls.Add(Me.tileBack)
        Me.Panel3.Controls.Add(Me.numAgeMax)
        Me.Panel3.Controls.Add(Me.lnkAthletesToWave)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.numAgeMin)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtName)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.lblTitle)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(516, 371)
        Me.Panel3.TabIndex = 1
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
        Me.tileFinish.Icon = My.Resources.Resources.next_white
        Me.tileFinish.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileFinish.IconHeight = 44
        Me.tileFinish.IconWidth = 56
        Me.tileFinish.Location = New System.Drawing.Point(229, 296)
        Me.tileFinish.Name = "tileFinish"
        Me.tileFinish.Padding = New System.Windows.Forms.Padding(3)
        Me.tileFinish.Size = New System.Drawing.Size(252, 50)
        Me.tileFinish.TabIndex = 113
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
        Me.tileBack.Icon = My.Resources.Resources.back1
        Me.tileBack.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileBack.IconHeight = 44
        Me.tileBack.IconWidth = 56
        Me.tileBack.Location = New System.Drawing.Point(22, 296)
        Me.tileBack.Name = "tileBack"
        Me.tileBack.Padding = New System.Windows.Forms.Padding(3)
        Me.tileBack.Size = New System.Drawing.Size(193, 50)
        Me.tileBack.TabIndex = 112
        '
        'numAgeMax
        '
        Me.numAgeMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAgeMax.Location = New System.Drawing.Point(301, 153)
        Me.numAgeMax.Maximum = New Decimal(New Integer() {115, 0, 0, 0})
        Me.numAgeMax.Name = "numAgeMax"
        Me.numAgeMax.Size = New System.Drawing.Size(61, 26)
        Me.numAgeMax.TabIndex = 111
        '
        'lnkAthletesToWave
        '
        Me.lnkAthletesToWave.AutoSize = True
        Me.lnkAthletesToWave.BackColor = System.Drawing.Color.Transparent
        Me.lnkAthletesToWave.Font = New System.Drawing.Font("Eurostile", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAthletesToWave.LinkColor = System.Drawing.Color.Red
        Me.lnkAthletesToWave.Location = New System.Drawing.Point(31, 212)
        Me.lnkAthletesToWave.Name = "lnkAthletesToWave"
        Me.lnkAthletesToWave.Size = New System.Drawing.Size(220, 20)
        Me.lnkAthletesToWave.TabIndex = 0
        Me.lnkAthletesToWave.TabStop = True
        Me.lnkAthletesToWave.Text = "Assign Athletes to Wave..."
        Me.lnkAthletesToWave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Eurostile", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightGray
        Me.Label3.Location = New System.Drawing.Point(237, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 17)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "through"
        '
        'numAgeMin
        '
        Me.numAgeMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAgeMin.Location = New System.Drawing.Point(169, 153)
        Me.numAgeMin.Maximum = New Decimal(New Integer() {115, 0, 0, 0})
        Me.numAgeMin.Name = "numAgeMin"
        Me.numAgeMin.Size = New System.Drawing.Size(61, 26)
        Me.numAgeMin.TabIndex = 109
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(31, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 22)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "Age Range:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(31, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 22)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Name:"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(169, 109)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(312, 26)
        Me.txtName.TabIndex = 106
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Eurostile", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.LightGray
        Me.Label10.Location = New System.Drawing.Point(26, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(416, 17)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "A group contains athletes. An athlete can only be in one group."
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Eurostile", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(22, 23)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(107, 37)
        Me.lblTitle.TabIndex = 104
        Me.lblTitle.Text = "Group"
        '
        'frmGroup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(516, 371)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "frmGroup"
        Me.ShowIcon = False
        Me.Text = "Group"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.numAgeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAgeMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents numAgeMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lnkAthletesToWave As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numAgeMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents tileFinish As MelroTec.LiveTileItem
    Friend WithEvents tileBack As MelroTec.LiveTileItem
End Class
