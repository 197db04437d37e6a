<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportDelimited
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFile = New System.Windows.Forms.TextBox
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoComma = New System.Windows.Forms.RadioButton
        Me.rdoTab = New System.Windows.Forms.RadioButton
        Me.rdoSemicolon = New System.Windows.Forms.RadioButton
        Me.rdoPipe = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnImport = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "File:"
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(50, 12)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.Size = New System.Drawing.Size(330, 20)
        Me.txtFile.TabIndex = 0
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(386, 10)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 24)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoComma)
        Me.GroupBox1.Controls.Add(Me.rdoTab)
        Me.GroupBox1.Controls.Add(Me.rdoSemicolon)
        Me.GroupBox1.Controls.Add(Me.rdoPipe)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(449, 48)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Delimiter"
        '
        'rdoComma
        '
        Me.rdoComma.AutoSize = True
        Me.rdoComma.Checked = True
        Me.rdoComma.Location = New System.Drawing.Point(12, 20)
        Me.rdoComma.Name = "rdoComma"
        Me.rdoComma.TabIndex = 0
        Me.rdoComma.TabStop = True
        Me.rdoComma.Text = "Comma"
        '
        'rdoTab
        '
        Me.rdoTab.AutoSize = True
        Me.rdoTab.Location = New System.Drawing.Point(112, 20)
        Me.rdoTab.Name = "rdoTab"
        Me.rdoTab.TabIndex = 1
        Me.rdoTab.Text = "Tab"
        '
        'rdoSemicolon
        '
        Me.rdoSemicolon.AutoSize = True
        Me.rdoSemicolon.Location = New System.Drawing.Point(212, 20)
        Me.rdoSemicolon.Name = "rdoSemicolon"
        Me.rdoSemicolon.TabIndex = 2
        Me.rdoSemicolon.Text = "Semicolon"
        '
        'rdoPipe
        '
        Me.rdoPipe.AutoSize = True
        Me.rdoPipe.Location = New System.Drawing.Point(312, 20)
        Me.rdoPipe.Name = "rdoPipe"
        Me.rdoPipe.TabIndex = 3
        Me.rdoPipe.Text = "Pipe"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(449, 45)
        Me.Label2.Text = "The first row names the columns: bib_no, fname, lname, team_name, gender, age and the other athlete fields, chip and event. Each row adds an athlete with its chip and its entry in that event."
        '
        'btnImport
        '
        Me.btnImport.Location = New System.Drawing.Point(305, 152)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 28)
        Me.btnImport.TabIndex = 3
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(386, 152)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 28)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmImportDelimited
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 192)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFile)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmImportDelimited"
        Me.ShowIcon = False
        Me.Text = "Import Delimited File"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoComma As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTab As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSemicolon As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPipe As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnImport As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
