<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHytekExport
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlAdvancers = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numPlaces = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tileFinish = New MelroTec.LiveTileItem()
        Me.tileBack = New MelroTec.LiveTileItem()
        Me.tileEntries = New MelroTec.LiveTileCheckbox()
        Me.tileResults = New MelroTec.LiveTileCheckbox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.pnlAdvancers.SuspendLayout()
        CType(Me.numPlaces, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.red_to_black_gradient_bg1
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.pnlAdvancers)
        Me.Panel2.Controls.Add(Me.tileFinish)
        Me.Panel2.Controls.Add(Me.tileBack)
        Me.Panel2.Controls.Add(Me.tileEntries)
        Me.Panel2.Controls.Add(Me.tileResults)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.lblTitle)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(691, 433)
        Me.Panel2.TabIndex = 59
        '
        'pnlAdvancers
        '
        Me.pnlAdvancers.BackColor = System.Drawing.Color.Transparent
        Me.pnlAdvancers.Controls.Add(Me.Label9)
        Me.pnlAdvancers.Controls.Add(Me.numPlaces)
        Me.pnlAdvancers.Controls.Add(Me.Label7)
        Me.pnlAdvancers.Location = New System.Drawing.Point(311, 103)
        Me.pnlAdvancers.Name = "pnlAdvancers"
        Me.pnlAdvancers.Size = New System.Drawing.Size(280, 69)
        Me.pnlAdvancers.TabIndex = 122
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(17, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(115, 22)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "# of Places:"
        '
        'numPlaces
        '
        Me.numPlaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPlaces.Location = New System.Drawing.Point(146, 13)
        Me.numPlaces.Maximum = New Decimal(New Integer() {115, 0, 0, 0})
        Me.numPlaces.Name = "numPlaces"
        Me.numPlaces.Size = New System.Drawing.Size(61, 26)
        Me.numPlaces.TabIndex = 118
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Eurostile", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.LightGray
        Me.Label7.Location = New System.Drawing.Point(213, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 17)
        Me.Label7.TabIndex = 119
        Me.Label7.Text = "0 = All"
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
        Me.tileFinish.Location = New System.Drawing.Point(279, 356)
        Me.tileFinish.Name = "tileFinish"
        Me.tileFinish.Padding = New System.Windows.Forms.Padding(3)
        Me.tileFinish.Size = New System.Drawing.Size(376, 50)
        Me.tileFinish.TabIndex = 121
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
        Me.tileBack.Location = New System.Drawing.Point(30, 356)
        Me.tileBack.Name = "tileBack"
        Me.tileBack.Padding = New System.Windows.Forms.Padding(3)
        Me.tileBack.Size = New System.Drawing.Size(243, 50)
        Me.tileBack.TabIndex = 120
        '
        'tileEntries
        '
        Me.tileEntries.BackColor = System.Drawing.Color.DarkGreen
        Me.tileEntries.Caption = "Advancers"
        Me.tileEntries.CaptionAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tileEntries.CaptionColor = System.Drawing.Color.White
        Me.tileEntries.CaptionFont = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileEntries.Checked = True
        Me.tileEntries.GroupName = "ExportType"
        Me.tileEntries.Location = New System.Drawing.Point(29, 137)
        Me.tileEntries.Name = "tileEntries"
        Me.tileEntries.Padding = New System.Windows.Forms.Padding(3)
        Me.tileEntries.Size = New System.Drawing.Size(100, 35)
        Me.tileEntries.TabIndex = 116
        '
        'tileResults
        '
        Me.tileResults.BackColor = System.Drawing.Color.LightGray
        Me.tileResults.Caption = "Results"
        Me.tileResults.CaptionAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tileResults.CaptionColor = System.Drawing.Color.Black
        Me.tileResults.CaptionFont = New System.Drawing.Font("Eurostile", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileResults.Checked = False
        Me.tileResults.GroupName = "ExportType"
        Me.tileResults.Location = New System.Drawing.Point(135, 137)
        Me.tileResults.Name = "tileResults"
        Me.tileResults.Padding = New System.Windows.Forms.Padding(3)
        Me.tileResults.Size = New System.Drawing.Size(100, 35)
        Me.tileResults.TabIndex = 115
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Eurostile", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(25, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 22)
        Me.Label11.TabIndex = 114
        Me.Label11.Text = "Type of Export:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Eurostile", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.LightGray
        Me.Label10.Location = New System.Drawing.Point(26, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(387, 17)
        Me.Label10.TabIndex = 107
        Me.Label10.Text = "Options for exporting to Hytek semi-colon delimited format"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Eurostile", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(22, 19)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(206, 37)
        Me.lblTitle.TabIndex = 106
        Me.lblTitle.Text = "Hytek Export"
        '
        'frmHytekExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 433)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "frmHytekExport"
        Me.Text = "frmHytekExport"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlAdvancers.ResumeLayout(False)
        Me.pnlAdvancers.PerformLayout()
        CType(Me.numPlaces, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents tileEntries As MelroTec.LiveTileCheckbox
    Friend WithEvents tileResults As MelroTec.LiveTileCheckbox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numPlaces As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tileFinish As MelroTec.LiveTileItem
    Friend WithEvents tileBack As MelroTec.LiveTileItem
    Friend WithEvents pnlAdvancers As System.Windows.Forms.Panel
End Class
