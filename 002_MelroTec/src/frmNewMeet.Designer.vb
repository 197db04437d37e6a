<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMeet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMeet))
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnBrowseTemplate = New System.Windows.Forms.Button
        Me.btnIndoor = New System.Windows.Forms.Button
        Me.btnOutdoor = New System.Windows.Forms.Button
        Me.btnRoad = New System.Windows.Forms.Button
        Me.btnCC = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnFinish = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblUser = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lnkTemplatesFolder = New System.Windows.Forms.LinkLabel
        Me.Templates = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnBrowseTemplate)
        Me.Panel2.Controls.Add(Me.btnIndoor)
        Me.Panel2.Controls.Add(Me.btnOutdoor)
        Me.Panel2.Controls.Add(Me.btnRoad)
        Me.Panel2.Controls.Add(Me.btnCC)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(430, 367)
        Me.Panel2.TabIndex = 32
        '
        'btnBrowseTemplate
        '
        Me.btnBrowseTemplate.BackgroundImage = CType(resources.GetObject("btnBrowseTemplate.BackgroundImage"), System.Drawing.Image)
        Me.btnBrowseTemplate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBrowseTemplate.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnBrowseTemplate.FlatAppearance.BorderSize = 0
        Me.btnBrowseTemplate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnBrowseTemplate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBrowseTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBrowseTemplate.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseTemplate.Location = New System.Drawing.Point(10, 290)
        Me.btnBrowseTemplate.Name = "btnBrowseTemplate"
        Me.btnBrowseTemplate.Size = New System.Drawing.Size(410, 70)
        Me.btnBrowseTemplate.TabIndex = 30
        Me.btnBrowseTemplate.Text = "Browse for Template..."
        Me.btnBrowseTemplate.UseVisualStyleBackColor = True
        '
        'btnIndoor
        '
        Me.btnIndoor.BackgroundImage = CType(resources.GetObject("btnIndoor.BackgroundImage"), System.Drawing.Image)
        Me.btnIndoor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnIndoor.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnIndoor.FlatAppearance.BorderSize = 0
        Me.btnIndoor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnIndoor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnIndoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIndoor.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndoor.Location = New System.Drawing.Point(10, 220)
        Me.btnIndoor.Name = "btnIndoor"
        Me.btnIndoor.Size = New System.Drawing.Size(410, 70)
        Me.btnIndoor.TabIndex = 29
        Me.btnIndoor.Text = "Indoor Track && Field"
        Me.btnIndoor.UseVisualStyleBackColor = True
        '
        'btnOutdoor
        '
        Me.btnOutdoor.BackgroundImage = CType(resources.GetObject("btnOutdoor.BackgroundImage"), System.Drawing.Image)
        Me.btnOutdoor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnOutdoor.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnOutdoor.FlatAppearance.BorderSize = 0
        Me.btnOutdoor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnOutdoor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOutdoor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOutdoor.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOutdoor.Location = New System.Drawing.Point(10, 150)
        Me.btnOutdoor.Name = "btnOutdoor"
        Me.btnOutdoor.Size = New System.Drawing.Size(410, 70)
        Me.btnOutdoor.TabIndex = 28
        Me.btnOutdoor.Text = "Outdoor Track && Field"
        Me.btnOutdoor.UseVisualStyleBackColor = True
        '
        'btnRoad
        '
        Me.btnRoad.BackgroundImage = CType(resources.GetObject("btnRoad.BackgroundImage"), System.Drawing.Image)
        Me.btnRoad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRoad.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnRoad.FlatAppearance.BorderSize = 0
        Me.btnRoad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnRoad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRoad.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRoad.Location = New System.Drawing.Point(10, 80)
        Me.btnRoad.Name = "btnRoad"
        Me.btnRoad.Size = New System.Drawing.Size(410, 70)
        Me.btnRoad.TabIndex = 27
        Me.btnRoad.Text = "Road Race"
        Me.btnRoad.UseVisualStyleBackColor = True
        '
        'btnCC
        '
        Me.btnCC.BackgroundImage = CType(resources.GetObject("btnCC.BackgroundImage"), System.Drawing.Image)
        Me.btnCC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnCC.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCC.FlatAppearance.BorderSize = 0
        Me.btnCC.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCC.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCC.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCC.Location = New System.Drawing.Point(10, 10)
        Me.btnCC.Name = "btnCC"
        Me.btnCC.Size = New System.Drawing.Size(410, 70)
        Me.btnCC.TabIndex = 4
        Me.btnCC.Text = "Cross Country"
        Me.btnCC.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnFinish)
        Me.Panel1.Controls.Add(Me.btnBack)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 411)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel1.Size = New System.Drawing.Size(881, 90)
        Me.Panel1.TabIndex = 31
        '
        'btnFinish
        '
        Me.btnFinish.BackgroundImage = My.Resources.Resources.button_big
        Me.btnFinish.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFinish.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnFinish.FlatAppearance.BorderSize = 0
        Me.btnFinish.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFinish.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFinish.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFinish.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinish.Location = New System.Drawing.Point(461, 10)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(410, 70)
        Me.btnFinish.TabIndex = 15
        Me.btnFinish.Text = "Blank Meet"
        Me.btnFinish.UseVisualStyleBackColor = True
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
        Me.Panel3.Size = New System.Drawing.Size(881, 44)
        Me.Panel3.TabIndex = 30
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.Firebrick
        Me.lblUser.Location = New System.Drawing.Point(12, 8)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(267, 29)
        Me.lblUser.TabIndex = 21
        Me.lblUser.Text = "Create a New Meet"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "RaceTab Meet (*.rtab)|*.rtab"
        Me.OpenFileDialog1.Title = "Open an Existing Meet"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.lnkTemplatesFolder)
        Me.Panel4.Controls.Add(Me.Templates)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(430, 44)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel4.Size = New System.Drawing.Size(451, 367)
        Me.Panel4.TabIndex = 33
        '
        'lnkTemplatesFolder
        '
        Me.lnkTemplatesFolder.AutoSize = True
        Me.lnkTemplatesFolder.Location = New System.Drawing.Point(304, 18)
        Me.lnkTemplatesFolder.Name = "lnkTemplatesFolder"
        Me.lnkTemplatesFolder.Size = New System.Drawing.Size(83, 13)
        Me.lnkTemplatesFolder.TabIndex = 37
        Me.lnkTemplatesFolder.TabStop = True
        Me.lnkTemplatesFolder.Text = "Browse Folder..."
        '
        'Templates
        '
        Me.Templates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Templates.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Templates.FormattingEnabled = True
        Me.Templates.ItemHeight = 24
        Me.Templates.Items.AddRange(New Object() {"2009 Whoville Invitational", "2010 trackrunners.example Classic", "2010 Florida Relays", "2009 33rd Annual Lakeside Showdown"})
        Me.Templates.Location = New System.Drawing.Point(10, 41)
        Me.Templates.Name = "Templates"
        Me.Templates.Size = New System.Drawing.Size(431, 316)
        Me.Templates.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Firebrick
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(431, 31)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "My Templates Folder"
        '
        'frmNewMeet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(881, 501)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "frmNewMeet"
        Me.Text = "frmNewMeet"
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnRoad As System.Windows.Forms.Button
    Friend WithEvents btnCC As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents btnIndoor As System.Windows.Forms.Button
    Friend WithEvents btnOutdoor As System.Windows.Forms.Button
    Friend WithEvents btnBrowseTemplate As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Templates As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkTemplatesFolder As System.Windows.Forms.LinkLabel
    Friend WithEvents btnFinish As System.Windows.Forms.Button
End Class
