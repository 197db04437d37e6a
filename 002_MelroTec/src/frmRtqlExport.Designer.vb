<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRtqlExport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRtqlExport))
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblHeading = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.rdoEntireMeet = New System.Windows.Forms.RadioButton()
        Me.rdoCustom = New System.Windows.Forms.RadioButton()
        Me.pnlCustom = New System.Windows.Forms.Panel()
        Me.chkMeetInfo = New System.Windows.Forms.CheckBox()
        Me.chkTeams = New System.Windows.Forms.CheckBox()
        Me.chkAthletes = New System.Windows.Forms.CheckBox()
        Me.chkEntries = New System.Windows.Forms.CheckBox()
        Me.chkEvents = New System.Windows.Forms.CheckBox()
        Me.chkLeagues = New System.Windows.Forms.CheckBox()
        Me.chkClassifications = New System.Windows.Forms.CheckBox()
        Me.chkGroups = New System.Windows.Forms.CheckBox()
        Me.chkChips = New System.Windows.Forms.CheckBox()
        Me.chkDistList = New System.Windows.Forms.CheckBox()
        Me.chkWaves = New System.Windows.Forms.CheckBox()
        Me.chkHeatdata = New System.Windows.Forms.CheckBox()
        Me.chkTiming = New System.Windows.Forms.CheckBox()
        Me.chkPhotos = New System.Windows.Forms.CheckBox()
        Me.chkRecords = New System.Windows.Forms.CheckBox()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlCustom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.lblHeading)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(572, 60)
        Me.Panel7.TabIndex = 58
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(13, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Decide what you want to export"
        '
        'lblHeading
        '
        Me.lblHeading.AutoSize = True
        Me.lblHeading.BackColor = System.Drawing.Color.Transparent
        Me.lblHeading.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeading.ForeColor = System.Drawing.Color.White
        Me.lblHeading.Location = New System.Drawing.Point(12, 7)
        Me.lblHeading.Name = "lblHeading"
        Me.lblHeading.Size = New System.Drawing.Size(130, 22)
        Me.lblHeading.TabIndex = 2
        Me.lblHeading.Text = "RTQL Export"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 307)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel1.Size = New System.Drawing.Size(572, 47)
        Me.Panel1.TabIndex = 67
        '
        'btnSave
        '
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSave.Location = New System.Drawing.Point(462, 5)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(105, 37)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(437, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(25, 37)
        Me.Panel2.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.Location = New System.Drawing.Point(332, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(105, 37)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'rdoEntireMeet
        '
        Me.rdoEntireMeet.AutoSize = True
        Me.rdoEntireMeet.Checked = True
        Me.rdoEntireMeet.Location = New System.Drawing.Point(16, 80)
        Me.rdoEntireMeet.Name = "rdoEntireMeet"
        Me.rdoEntireMeet.Size = New System.Drawing.Size(79, 17)
        Me.rdoEntireMeet.TabIndex = 68
        Me.rdoEntireMeet.TabStop = True
        Me.rdoEntireMeet.Text = "Entire Meet"
        Me.rdoEntireMeet.UseVisualStyleBackColor = True
        '
        'rdoCustom
        '
        Me.rdoCustom.AutoSize = True
        Me.rdoCustom.Location = New System.Drawing.Point(16, 115)
        Me.rdoCustom.Name = "rdoCustom"
        Me.rdoCustom.Size = New System.Drawing.Size(63, 17)
        Me.rdoCustom.TabIndex = 69
        Me.rdoCustom.TabStop = True
        Me.rdoCustom.Text = "Custom:"
        Me.rdoCustom.UseVisualStyleBackColor = True
        '
        'pnlCustom
        '
        Me.pnlCustom.Controls.Add(Me.chkRecords)
        Me.pnlCustom.Controls.Add(Me.chkPhotos)
        Me.pnlCustom.Controls.Add(Me.chkTiming)
        Me.pnlCustom.Controls.Add(Me.chkHeatdata)
        Me.pnlCustom.Controls.Add(Me.chkWaves)
        Me.pnlCustom.Controls.Add(Me.chkDistList)
        Me.pnlCustom.Controls.Add(Me.chkChips)
        Me.pnlCustom.Controls.Add(Me.chkGroups)
        Me.pnlCustom.Controls.Add(Me.chkClassifications)
        Me.pnlCustom.Controls.Add(Me.chkLeagues)
        Me.pnlCustom.Controls.Add(Me.chkEvents)
        Me.pnlCustom.Controls.Add(Me.chkEntries)
        Me.pnlCustom.Controls.Add(Me.chkAthletes)
        Me.pnlCustom.Controls.Add(Me.chkTeams)
        Me.pnlCustom.Controls.Add(Me.chkMeetInfo)
        Me.pnlCustom.Enabled = False
        Me.pnlCustom.Location = New System.Drawing.Point(86, 115)
        Me.pnlCustom.Name = "pnlCustom"
        Me.pnlCustom.Size = New System.Drawing.Size(481, 79)
        Me.pnlCustom.TabIndex = 70
        '
        'chkMeetInfo
        '
        Me.chkMeetInfo.AutoSize = True
        Me.chkMeetInfo.Location = New System.Drawing.Point(12, 1)
        Me.chkMeetInfo.Name = "chkMeetInfo"
        Me.chkMeetInfo.Size = New System.Drawing.Size(71, 17)
        Me.chkMeetInfo.TabIndex = 0
        Me.chkMeetInfo.Text = "Meet Info"
        Me.chkMeetInfo.UseVisualStyleBackColor = True
        '
        'chkTeams
        '
        Me.chkTeams.AutoSize = True
        Me.chkTeams.Location = New System.Drawing.Point(98, 0)
        Me.chkTeams.Name = "chkTeams"
        Me.chkTeams.Size = New System.Drawing.Size(58, 17)
        Me.chkTeams.TabIndex = 1
        Me.chkTeams.Text = "Teams"
        Me.chkTeams.UseVisualStyleBackColor = True
        '
        'chkAthletes
        '
        Me.chkAthletes.AutoSize = True
        Me.chkAthletes.Location = New System.Drawing.Point(175, 0)
        Me.chkAthletes.Name = "chkAthletes"
        Me.chkAthletes.Size = New System.Drawing.Size(64, 17)
        Me.chkAthletes.TabIndex = 2
        Me.chkAthletes.Text = "Athletes"
        Me.chkAthletes.UseVisualStyleBackColor = True
        '
        'chkEntries
        '
        Me.chkEntries.AutoSize = True
        Me.chkEntries.Location = New System.Drawing.Point(281, 0)
        Me.chkEntries.Name = "chkEntries"
        Me.chkEntries.Size = New System.Drawing.Size(58, 17)
        Me.chkEntries.TabIndex = 3
        Me.chkEntries.Text = "Entries"
        Me.chkEntries.UseVisualStyleBackColor = True
        '
        'chkEvents
        '
        Me.chkEvents.AutoSize = True
        Me.chkEvents.Location = New System.Drawing.Point(12, 24)
        Me.chkEvents.Name = "chkEvents"
        Me.chkEvents.Size = New System.Drawing.Size(59, 17)
        Me.chkEvents.TabIndex = 4
        Me.chkEvents.Text = "Events"
        Me.chkEvents.UseVisualStyleBackColor = True
        '
        'chkLeagues
        '
        Me.chkLeagues.AutoSize = True
        Me.chkLeagues.Location = New System.Drawing.Point(98, 24)
        Me.chkLeagues.Name = "chkLeagues"
        Me.chkLeagues.Size = New System.Drawing.Size(67, 17)
        Me.chkLeagues.TabIndex = 5
        Me.chkLeagues.Text = "Leagues"
        Me.chkLeagues.UseVisualStyleBackColor = True
        '
        'chkClassifications
        '
        Me.chkClassifications.AutoSize = True
        Me.chkClassifications.Location = New System.Drawing.Point(175, 24)
        Me.chkClassifications.Name = "chkClassifications"
        Me.chkClassifications.Size = New System.Drawing.Size(92, 17)
        Me.chkClassifications.TabIndex = 6
        Me.chkClassifications.Text = "Classifications"
        Me.chkClassifications.UseVisualStyleBackColor = True
        '
        'chkGroups
        '
        Me.chkGroups.AutoSize = True
        Me.chkGroups.Location = New System.Drawing.Point(280, 24)
        Me.chkGroups.Name = "chkGroups"
        Me.chkGroups.Size = New System.Drawing.Size(60, 17)
        Me.chkGroups.TabIndex = 7
        Me.chkGroups.Text = "Groups"
        Me.chkGroups.UseVisualStyleBackColor = True
        '
        'chkChips
        '
        Me.chkChips.AutoSize = True
        Me.chkChips.Location = New System.Drawing.Point(363, 0)
        Me.chkChips.Name = "chkChips"
        Me.chkChips.Size = New System.Drawing.Size(52, 17)
        Me.chkChips.TabIndex = 8
        Me.chkChips.Text = "Chips"
        Me.chkChips.UseVisualStyleBackColor = True
        '
        'chkDistList
        '
        Me.chkDistList.AutoSize = True
        Me.chkDistList.Location = New System.Drawing.Point(363, 24)
        Me.chkDistList.Name = "chkDistList"
        Me.chkDistList.Size = New System.Drawing.Size(97, 17)
        Me.chkDistList.TabIndex = 9
        Me.chkDistList.Text = "Distribution List"
        Me.chkDistList.UseVisualStyleBackColor = True
        '
        'chkWaves
        '
        Me.chkWaves.AutoSize = True
        Me.chkWaves.Location = New System.Drawing.Point(12, 47)
        Me.chkWaves.Name = "chkWaves"
        Me.chkWaves.Size = New System.Drawing.Size(60, 17)
        Me.chkWaves.TabIndex = 10
        Me.chkWaves.Text = "Waves"
        Me.chkWaves.UseVisualStyleBackColor = True
        '
        'chkHeatdata
        '
        Me.chkHeatdata.AutoSize = True
        Me.chkHeatdata.Location = New System.Drawing.Point(98, 47)
        Me.chkHeatdata.Name = "chkHeatdata"
        Me.chkHeatdata.Size = New System.Drawing.Size(75, 17)
        Me.chkHeatdata.TabIndex = 11
        Me.chkHeatdata.Text = "Heat Data"
        Me.chkHeatdata.UseVisualStyleBackColor = True
        '
        'chkTiming
        '
        Me.chkTiming.AutoSize = True
        Me.chkTiming.Location = New System.Drawing.Point(363, 47)
        Me.chkTiming.Name = "chkTiming"
        Me.chkTiming.Size = New System.Drawing.Size(102, 17)
        Me.chkTiming.TabIndex = 12
        Me.chkTiming.Text = "Timing Sessions"
        Me.chkTiming.UseVisualStyleBackColor = True
        '
        'chkPhotos
        '
        Me.chkPhotos.AutoSize = True
        Me.chkPhotos.Location = New System.Drawing.Point(279, 47)
        Me.chkPhotos.Name = "chkPhotos"
        Me.chkPhotos.Size = New System.Drawing.Size(59, 17)
        Me.chkPhotos.TabIndex = 13
        Me.chkPhotos.Text = "Photos"
        Me.chkPhotos.UseVisualStyleBackColor = True
        '
        'chkRecords
        '
        Me.chkRecords.AutoSize = True
        Me.chkRecords.Location = New System.Drawing.Point(175, 47)
        Me.chkRecords.Name = "chkRecords"
        Me.chkRecords.Size = New System.Drawing.Size(66, 17)
        Me.chkRecords.TabIndex = 14
        Me.chkRecords.Text = "Records"
        Me.chkRecords.UseVisualStyleBackColor = True
        '
        'frmRtqlExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(572, 354)
        Me.Controls.Add(Me.pnlCustom)
        Me.Controls.Add(Me.rdoCustom)
        Me.Controls.Add(Me.rdoEntireMeet)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel7)
        Me.Name = "frmRtqlExport"
        Me.ShowIcon = False
        Me.Text = "RTQL Export"
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.pnlCustom.ResumeLayout(False)
        Me.pnlCustom.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblHeading As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents rdoEntireMeet As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCustom As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCustom As System.Windows.Forms.Panel
    Friend WithEvents chkMeetInfo As System.Windows.Forms.CheckBox
    Friend WithEvents chkEntries As System.Windows.Forms.CheckBox
    Friend WithEvents chkAthletes As System.Windows.Forms.CheckBox
    Friend WithEvents chkTeams As System.Windows.Forms.CheckBox
    Friend WithEvents chkEvents As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroups As System.Windows.Forms.CheckBox
    Friend WithEvents chkClassifications As System.Windows.Forms.CheckBox
    Friend WithEvents chkLeagues As System.Windows.Forms.CheckBox
    Friend WithEvents chkChips As System.Windows.Forms.CheckBox
    Friend WithEvents chkDistList As System.Windows.Forms.CheckBox
    Friend WithEvents chkWaves As System.Windows.Forms.CheckBox
    Friend WithEvents chkHeatdata As System.Windows.Forms.CheckBox
    Friend WithEvents chkPhotos As System.Windows.Forms.CheckBox
    Friend WithEvents chkTiming As System.Windows.Forms.CheckBox
    Friend WithEvents chkRecords As System.Windows.Forms.CheckBox
End Class
