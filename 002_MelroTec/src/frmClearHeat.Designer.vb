<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClearHeat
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
        Me.tileCleartimes = New MelroTec.LiveTileItem()
        Me.tileLeaveTimes = New MelroTec.LiveTileItem()
        Me.tileUnseed = New MelroTec.LiveTileItem()
        Me.tileDeleteAll = New MelroTec.LiveTileItem()
        Me.tileCancel = New MelroTec.LiveTileItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BackButton = New MelroTec.LiveTileItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'tileCleartimes
        '
        Me.tileCleartimes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileCleartimes.BackColor = System.Drawing.Color.Sienna
        Me.tileCleartimes.Caption = "Clear times in this heat only, but leave seeded"
        Me.tileCleartimes.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileCleartimes.CaptionColor = System.Drawing.Color.White
        Me.tileCleartimes.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileCleartimes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileCleartimes.Icon = My.Resources.Resources.next_white
        Me.tileCleartimes.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileCleartimes.IconHeight = 44
        Me.tileCleartimes.IconWidth = 56
        Me.tileCleartimes.Location = New System.Drawing.Point(41, 76)
        Me.tileCleartimes.Name = "tileCleartimes"
        Me.tileCleartimes.Padding = New System.Windows.Forms.Padding(3)
        Me.tileCleartimes.Size = New System.Drawing.Size(601, 50)
        Me.tileCleartimes.TabIndex = 114
        '
        'tileLeaveTimes
        '
        Me.tileLeaveTimes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileLeaveTimes.BackColor = System.Drawing.Color.ForestGreen
        Me.tileLeaveTimes.Caption = "Clear athlete/team data, but leave times"
        Me.tileLeaveTimes.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileLeaveTimes.CaptionColor = System.Drawing.Color.White
        Me.tileLeaveTimes.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileLeaveTimes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileLeaveTimes.Icon = My.Resources.Resources.next_white
        Me.tileLeaveTimes.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileLeaveTimes.IconHeight = 44
        Me.tileLeaveTimes.IconWidth = 56
        Me.tileLeaveTimes.Location = New System.Drawing.Point(41, 145)
        Me.tileLeaveTimes.Name = "tileLeaveTimes"
        Me.tileLeaveTimes.Padding = New System.Windows.Forms.Padding(3)
        Me.tileLeaveTimes.Size = New System.Drawing.Size(601, 50)
        Me.tileLeaveTimes.TabIndex = 115
        '
        'tileUnseed
        '
        Me.tileUnseed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileUnseed.BackColor = System.Drawing.Color.DimGray
        Me.tileUnseed.Caption = "Unseed this round, but leave athletes entered"
        Me.tileUnseed.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileUnseed.CaptionColor = System.Drawing.Color.White
        Me.tileUnseed.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileUnseed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileUnseed.Icon = My.Resources.Resources.next_white
        Me.tileUnseed.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileUnseed.IconHeight = 44
        Me.tileUnseed.IconWidth = 56
        Me.tileUnseed.Location = New System.Drawing.Point(41, 217)
        Me.tileUnseed.Name = "tileUnseed"
        Me.tileUnseed.Padding = New System.Windows.Forms.Padding(3)
        Me.tileUnseed.Size = New System.Drawing.Size(601, 50)
        Me.tileUnseed.TabIndex = 116
        '
        'tileDeleteAll
        '
        Me.tileDeleteAll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileDeleteAll.BackColor = System.Drawing.Color.Firebrick
        Me.tileDeleteAll.Caption = "Delete all entries in this heat"
        Me.tileDeleteAll.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileDeleteAll.CaptionColor = System.Drawing.Color.White
        Me.tileDeleteAll.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileDeleteAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileDeleteAll.Icon = My.Resources.Resources.delete
        Me.tileDeleteAll.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileDeleteAll.IconHeight = 44
        Me.tileDeleteAll.IconWidth = 56
        Me.tileDeleteAll.Location = New System.Drawing.Point(41, 293)
        Me.tileDeleteAll.Name = "tileDeleteAll"
        Me.tileDeleteAll.Padding = New System.Windows.Forms.Padding(3)
        Me.tileDeleteAll.Size = New System.Drawing.Size(601, 50)
        Me.tileDeleteAll.TabIndex = 117
        '
        'tileCancel
        '
        Me.tileCancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileCancel.BackColor = System.Drawing.Color.Wheat
        Me.tileCancel.Caption = "Nevermind"
        Me.tileCancel.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileCancel.CaptionColor = System.Drawing.Color.Black
        Me.tileCancel.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileCancel.Icon = My.Resources.Resources.back1
        Me.tileCancel.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileCancel.IconHeight = 44
        Me.tileCancel.IconWidth = 56
        Me.tileCancel.Location = New System.Drawing.Point(41, 366)
        Me.tileCancel.Name = "tileCancel"
        Me.tileCancel.Padding = New System.Windows.Forms.Padding(3)
        Me.tileCancel.Size = New System.Drawing.Size(601, 50)
        Me.tileCancel.TabIndex = 118
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.BackButton)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(687, 50)
        Me.Panel4.TabIndex = 137
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.Transparent
        Me.BackButton.Caption = ""
        Me.BackButton.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BackButton.CaptionColor = System.Drawing.Color.White
        Me.BackButton.CaptionFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BackButton.Icon = My.Resources.Resources.back2
        Me.BackButton.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.BackButton.IconHeight = 30
        Me.BackButton.IconWidth = 32
        Me.BackButton.Location = New System.Drawing.Point(10, 8)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Padding = New System.Windows.Forms.Padding(3)
        Me.BackButton.Size = New System.Drawing.Size(44, 36)
        Me.BackButton.TabIndex = 125
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(60, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 36)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Clear Entries"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmClearHeat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(687, 493)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.tileCancel)
        Me.Controls.Add(Me.tileDeleteAll)
        Me.Controls.Add(Me.tileUnseed)
        Me.Controls.Add(Me.tileLeaveTimes)
        Me.Controls.Add(Me.tileCleartimes)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmClearHeat"
        Me.ShowIcon = False
        Me.Text = "Clear Entries"
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tileCleartimes As MelroTec.LiveTileItem
    Friend WithEvents tileLeaveTimes As MelroTec.LiveTileItem
    Friend WithEvents tileUnseed As MelroTec.LiveTileItem
    Friend WithEvents tileDeleteAll As MelroTec.LiveTileItem
    Friend WithEvents tileCancel As MelroTec.LiveTileItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BackButton As MelroTec.LiveTileItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
