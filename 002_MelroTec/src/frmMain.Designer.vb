<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuMeet = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNewEvent = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearHeat = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTeam = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDivision = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGroup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClassification = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLynx = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSerialPort = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImportEntries = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImportTimes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDagImport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHytekExport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRtqlExport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAthleteExport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEmailKey = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.lstEvents = New System.Windows.Forms.ListBox
        Me.pnlHeat = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.numRound = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numHeat = New System.Windows.Forms.NumericUpDown
        Me.grdEntries = New System.Windows.Forms.DataGridView
        Me.colPlace = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colBib = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTeam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MenuStrip1.SuspendLayout()
        Me.pnlHeat.SuspendLayout()
        CType(Me.numRound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMeet, Me.mnuSetup, Me.mnuImport, Me.mnuExport, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(900, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'mnuMeet
        '
        Me.mnuMeet.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewEvent, Me.mnuClearHeat, Me.mnuDeleteTeam})
        Me.mnuMeet.Name = "mnuMeet"
        Me.mnuMeet.Text = "&Meet"
        Me.mnuNewEvent.Name = "mnuNewEvent"
        Me.mnuNewEvent.Text = "New Event..."
        Me.mnuClearHeat.Name = "mnuClearHeat"
        Me.mnuClearHeat.Text = "Clear Heat..."
        Me.mnuDeleteTeam.Name = "mnuDeleteTeam"
        Me.mnuDeleteTeam.Text = "Delete Team..."
        '
        'mnuSetup
        '
        Me.mnuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDivision, Me.mnuGroup, Me.mnuClassification, Me.mnuWave, Me.mnuLynx, Me.mnuSerialPort})
        Me.mnuSetup.Name = "mnuSetup"
        Me.mnuSetup.Text = "&Setup"
        Me.mnuDivision.Name = "mnuDivision"
        Me.mnuDivision.Text = "Division..."
        Me.mnuGroup.Name = "mnuGroup"
        Me.mnuGroup.Text = "Group..."
        Me.mnuClassification.Name = "mnuClassification"
        Me.mnuClassification.Text = "Classification..."
        Me.mnuWave.Name = "mnuWave"
        Me.mnuWave.Text = "Wave..."
        Me.mnuLynx.Name = "mnuLynx"
        Me.mnuLynx.Text = "Lynx / FAT Settings..."
        Me.mnuSerialPort.Name = "mnuSerialPort"
        Me.mnuSerialPort.Text = "Serial Port..."
        '
        'mnuImport
        '
        Me.mnuImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImportEntries, Me.mnuImportTimes, Me.mnuDagImport})
        Me.mnuImport.Name = "mnuImport"
        Me.mnuImport.Text = "&Import"
        Me.mnuImportEntries.Name = "mnuImportEntries"
        Me.mnuImportEntries.Text = "Entries..."
        Me.mnuImportTimes.Name = "mnuImportTimes"
        Me.mnuImportTimes.Text = "Times from Watch File..."
        Me.mnuDagImport.Name = "mnuDagImport"
        Me.mnuDagImport.Text = "DAG Chip Results..."
        '
        'mnuExport
        '
        Me.mnuExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHytekExport, Me.mnuRtqlExport, Me.mnuAthleteExport, Me.mnuEmailKey})
        Me.mnuExport.Name = "mnuExport"
        Me.mnuExport.Text = "&Export"
        Me.mnuHytekExport.Name = "mnuHytekExport"
        Me.mnuHytekExport.Text = "Hytek..."
        Me.mnuRtqlExport.Name = "mnuRtqlExport"
        Me.mnuRtqlExport.Text = "RTQL..."
        Me.mnuAthleteExport.Name = "mnuAthleteExport"
        Me.mnuAthleteExport.Text = "Athletes..."
        Me.mnuEmailKey.Name = "mnuEmailKey"
        Me.mnuEmailKey.Text = "Email App Key..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Text = "&Help"
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Text = "About..."
        '
        'lstEvents
        '
        Me.lstEvents.DisplayMember = "name"
        Me.lstEvents.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstEvents.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstEvents.IntegralHeight = False
        Me.lstEvents.Location = New System.Drawing.Point(0, 24)
        Me.lstEvents.Name = "lstEvents"
        Me.lstEvents.Size = New System.Drawing.Size(240, 476)
        Me.lstEvents.TabIndex = 1
        Me.lstEvents.ValueMember = "id"
        '
        'pnlHeat
        '
        Me.pnlHeat.Controls.Add(Me.Label1)
        Me.pnlHeat.Controls.Add(Me.numRound)
        Me.pnlHeat.Controls.Add(Me.Label2)
        Me.pnlHeat.Controls.Add(Me.numHeat)
        Me.pnlHeat.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeat.Location = New System.Drawing.Point(240, 24)
        Me.pnlHeat.Name = "pnlHeat"
        Me.pnlHeat.Size = New System.Drawing.Size(660, 40)
        Me.pnlHeat.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Round:"
        '
        'numRound
        '
        Me.numRound.Location = New System.Drawing.Point(60, 10)
        Me.numRound.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRound.Name = "numRound"
        Me.numRound.Size = New System.Drawing.Size(50, 20)
        Me.numRound.TabIndex = 0
        Me.numRound.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(130, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Heat:"
        '
        'numHeat
        '
        Me.numHeat.Location = New System.Drawing.Point(170, 10)
        Me.numHeat.Name = "numHeat"
        Me.numHeat.Size = New System.Drawing.Size(50, 20)
        Me.numHeat.TabIndex = 1
        Me.numHeat.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grdEntries
        '
        Me.grdEntries.AllowUserToAddRows = False
        Me.grdEntries.AllowUserToDeleteRows = False
        Me.grdEntries.AutoGenerateColumns = False
        Me.grdEntries.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdEntries.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPlace, Me.colBib, Me.colName, Me.colTeam, Me.colTime})
        Me.grdEntries.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdEntries.Location = New System.Drawing.Point(240, 64)
        Me.grdEntries.Name = "grdEntries"
        Me.grdEntries.ReadOnly = True
        Me.grdEntries.RowHeadersVisible = False
        Me.grdEntries.Size = New System.Drawing.Size(660, 436)
        Me.grdEntries.TabIndex = 3
        Me.colPlace.DataPropertyName = "place"
        Me.colPlace.HeaderText = "Place"
        Me.colPlace.Name = "colPlace"
        Me.colBib.DataPropertyName = "bib"
        Me.colBib.HeaderText = "Bib"
        Me.colBib.Name = "colBib"
        Me.colName.DataPropertyName = "name"
        Me.colName.HeaderText = "Name"
        Me.colName.Name = "colName"
        Me.colTeam.DataPropertyName = "team"
        Me.colTeam.HeaderText = "Team"
        Me.colTeam.Name = "colTeam"
        Me.colTime.DataPropertyName = "time"
        Me.colTime.HeaderText = "Time"
        Me.colTime.Name = "colTime"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 500)
        Me.Controls.Add(Me.grdEntries)
        Me.Controls.Add(Me.pnlHeat)
        Me.Controls.Add(Me.lstEvents)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "Meet"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlHeat.ResumeLayout(False)
        Me.pnlHeat.PerformLayout()
        CType(Me.numRound, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEntries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuMeet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewEvent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearHeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDeleteTeam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDivision As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGroup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClassification As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLynx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSerialPort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImportEntries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImportTimes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDagImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHytekExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRtqlExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAthleteExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEmailKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstEvents As System.Windows.Forms.ListBox
    Friend WithEvents pnlHeat As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numRound As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numHeat As System.Windows.Forms.NumericUpDown
    Friend WithEvents grdEntries As System.Windows.Forms.DataGridView
    Friend WithEvents colPlace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBib As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTeam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTime As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
