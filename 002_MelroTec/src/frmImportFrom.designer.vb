<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportFrom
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportFrom))
        Me.btnHytek = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblUser = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnRtql = New System.Windows.Forms.Button
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnHytek
        '
        Me.btnHytek.BackgroundImage = CType(resources.GetObject("btnHytek.BackgroundImage"), System.Drawing.Image)
        Me.btnHytek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnHytek.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnHytek.FlatAppearance.BorderSize = 0
        Me.btnHytek.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnHytek.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHytek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHytek.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHytek.Location = New System.Drawing.Point(10, 80)
        Me.btnHytek.Name = "btnHytek"
        Me.btnHytek.Size = New System.Drawing.Size(410, 70)
        Me.btnHytek.TabIndex = 4
        Me.btnHytek.Text = "Hytek Database"
        Me.btnHytek.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.BackgroundImage = My.Resources.Resources.button2_big
        Me.btnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBack.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnBack.FlatAppearance.BorderSize = 0
        Me.btnBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.Location = New System.Drawing.Point(10, 10)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(410, 70)
        Me.btnBack.TabIndex = 5
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblUser)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(889, 44)
        Me.Panel3.TabIndex = 26
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.Firebrick
        Me.lblUser.Location = New System.Drawing.Point(5, 9)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(285, 29)
        Me.lblUser.TabIndex = 22
        Me.lblUser.Text = "Import Meet From..."
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnBack)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 404)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel1.Size = New System.Drawing.Size(889, 90)
        Me.Panel1.TabIndex = 28
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnHytek)
        Me.Panel2.Controls.Add(Me.btnRtql)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(430, 360)
        Me.Panel2.TabIndex = 29
        '
        'btnRtql
        '
        Me.btnRtql.BackgroundImage = CType(resources.GetObject("btnRtql.BackgroundImage"), System.Drawing.Image)
        Me.btnRtql.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRtql.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnRtql.FlatAppearance.BorderSize = 0
        Me.btnRtql.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnRtql.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRtql.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRtql.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRtql.Location = New System.Drawing.Point(10, 10)
        Me.btnRtql.Name = "btnRtql"
        Me.btnRtql.Size = New System.Drawing.Size(410, 70)
        Me.btnRtql.TabIndex = 28
        Me.btnRtql.Text = "RaceTab RTQL File"
        Me.btnRtql.UseVisualStyleBackColor = True
        '
        'frmImportFrom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(889, 494)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "frmImportFrom"
        Me.Text = "frmImportFrom"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnHytek As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnRtql As System.Windows.Forms.Button
    Friend WithEvents lblUser As System.Windows.Forms.Label
End Class
