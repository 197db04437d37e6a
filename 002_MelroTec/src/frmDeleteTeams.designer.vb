<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeleteTeams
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
        Me.tileDelete = New MelroTec.LiveTileItem()
        Me.tileUnattached = New MelroTec.LiveTileItem()
        Me.tileCancel = New MelroTec.LiveTileItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BackButton = New MelroTec.LiveTileItem()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'tileDelete
        '
        Me.tileDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileDelete.BackColor = System.Drawing.Color.Firebrick
        Me.tileDelete.Caption = "Delete all athletes on that team"
        Me.tileDelete.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileDelete.CaptionColor = System.Drawing.Color.White
        Me.tileDelete.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileDelete.Icon = Global.MelroTec.My.Resources.Resources.delete
        Me.tileDelete.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileDelete.IconHeight = 44
        Me.tileDelete.IconWidth = 56
        Me.tileDelete.Location = New System.Drawing.Point(30, 85)
        Me.tileDelete.Name = "tileDelete"
        Me.tileDelete.Padding = New System.Windows.Forms.Padding(3)
        Me.tileDelete.Size = New System.Drawing.Size(911, 50)
        Me.tileDelete.TabIndex = 115
        '
        'tileUnattached
        '
        Me.tileUnattached.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileUnattached.BackColor = System.Drawing.Color.Green
        Me.tileUnattached.Caption = "Make all athletes on team unattached"
        Me.tileUnattached.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileUnattached.CaptionColor = System.Drawing.Color.White
        Me.tileUnattached.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileUnattached.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileUnattached.Icon = Global.MelroTec.My.Resources.Resources.next_white
        Me.tileUnattached.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileUnattached.IconHeight = 44
        Me.tileUnattached.IconWidth = 56
        Me.tileUnattached.Location = New System.Drawing.Point(30, 152)
        Me.tileUnattached.Name = "tileUnattached"
        Me.tileUnattached.Padding = New System.Windows.Forms.Padding(3)
        Me.tileUnattached.Size = New System.Drawing.Size(911, 50)
        Me.tileUnattached.TabIndex = 116
        '
        'tileCancel
        '
        Me.tileCancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tileCancel.BackColor = System.Drawing.Color.DimGray
        Me.tileCancel.Caption = "Nevermind"
        Me.tileCancel.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tileCancel.CaptionColor = System.Drawing.Color.White
        Me.tileCancel.CaptionFont = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tileCancel.Icon = Global.MelroTec.My.Resources.Resources.back
        Me.tileCancel.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.tileCancel.IconHeight = 44
        Me.tileCancel.IconWidth = 56
        Me.tileCancel.Location = New System.Drawing.Point(30, 223)
        Me.tileCancel.Name = "tileCancel"
        Me.tileCancel.Padding = New System.Windows.Forms.Padding(3)
        Me.tileCancel.Size = New System.Drawing.Size(911, 50)
        Me.tileCancel.TabIndex = 117
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.BackButton)
        Me.Panel4.Controls.Add(Me.lblTitle)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(985, 50)
        Me.Panel4.TabIndex = 136
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.Color.Transparent
        Me.BackButton.Caption = ""
        Me.BackButton.CaptionAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BackButton.CaptionColor = System.Drawing.Color.White
        Me.BackButton.CaptionFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BackButton.Icon = Global.MelroTec.My.Resources.Resources.back2
        Me.BackButton.IconAlign = System.Windows.Forms.DockStyle.Left
        Me.BackButton.IconHeight = 30
        Me.BackButton.IconWidth = 32
        Me.BackButton.Location = New System.Drawing.Point(10, 8)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.Padding = New System.Windows.Forms.Padding(3)
        Me.BackButton.Size = New System.Drawing.Size(44, 36)
        Me.BackButton.TabIndex = 125
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(60, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(257, 36)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "Delete Teams"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.LightGray
        Me.Label10.Location = New System.Drawing.Point(648, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(325, 22)
        Me.Label10.TabIndex = 113
        Me.Label10.Text = "Then do what?"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmDeleteTeams
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(985, 337)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.tileCancel)
        Me.Controls.Add(Me.tileUnattached)
        Me.Controls.Add(Me.tileDelete)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDeleteTeams"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Delete Teams"
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tileDelete As MelroTec.LiveTileItem
    Friend WithEvents tileUnattached As MelroTec.LiveTileItem
    Friend WithEvents tileCancel As MelroTec.LiveTileItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BackButton As MelroTec.LiveTileItem
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
