''' <summary>
''' Shows a Lynx object's import and export flags, folder path, field display choice and brand in
''' the form's controls, and writes them back on OK. The brand passed to the constructor picks one
''' of three layouts (SetLynx, SetFT, SetEagleEye) when the form loads. After that, the brand radio
''' buttons reapply a layout whenever the user changes them. isLoaded stops the radio handlers from
''' running a layout a second time while Load is still setting up the controls. OK writes the values
''' back, calls SaveSettings, raises ChangesSaved and then closes; Cancel closes without writing
''' anything.
''' </summary>
Public Class frmLynxSettings

    'all variables below
    Private Meet As Meet
    Private Lynx As Lynx
    Private [Type] As Lynx.FAT_Type
    ''' <summary>
    ''' Stays False until Load finishes, so the brand handlers ignore the CheckedChanged events
    ''' raised when a layout method checks a radio button during load.
    ''' </summary>
    Private isLoaded As Boolean = False

    'all event handlers/delegates below
    Public Event ChangesSaved()


    'all public/friend methods below
    Public PresetPath As String = "" 'if user manually locates the settings

    ''' <summary>
    ''' The brand t only picks the starting layout; the brand that gets saved comes from the radio
    ''' buttons when OK is clicked.
    ''' </summary>
    Public Sub New(ByRef m As Meet, ByRef l As Lynx, t As Lynx.FAT_Type)

        Me.Meet = m
        Me.Lynx = l
        Me.Type = t
        InitializeComponent()

    End Sub

    'all private/protected methods below
    Private Sub frmLynxSettings_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        If PresetPath.Length > 0 Then
            txtFolder.Text = PresetPath
        Else
            txtFolder.Text = Lynx.FolderPath
        End If

        chkAutoRace.Checked = Lynx.ImportLif
        chkAutoField.Checked = Lynx.ImportLff
        chkAutoImages.Checked = Lynx.ImportJpg

        chkExportAffiliations.Checked = Lynx.ExportAfl
        chkExportEvents.Checked = Lynx.ExportEvt
        chkExportAthletes.Checked = Lynx.ExportPpl
        chkExportSchedule.Checked = Lynx.ExportSch

        rdoFieldOn.Checked = Lynx.ShowField

        Select Case [Type]
            Case MelroTec.Lynx.FAT_Type.Lynx
                SetLynx()
            Case MelroTec.Lynx.FAT_Type.FT
                SetFT()
            Case MelroTec.Lynx.FAT_Type.EagleEye
                SetEagleEye()
            ' Any brand value other than the three known ones gets the Lynx layout.
            Case Else
                SetLynx()
        End Select

        isLoaded = True

    End Sub
    ''' <summary>
    ''' Makes the affiliations box and field panel visible again but does not re-check them, so
    ''' after a switch from FT they stay unchecked until the user sets them.
    ''' </summary>
    Private Sub SetLynx()

        picLogo.Image = My.Resources.lynx
        chkExportAffiliations.Visible = True
        rdoLynx.Checked = True

        'new in 3.0.43
        pnlField.Visible = True

    End Sub
    ''' <summary>
    ''' Clears and hides the affiliations export and turns field display off, so saving with FT
    ''' selected stores ExportAfl and ShowField as False.
    ''' </summary>
    Private Sub SetFT()

        picLogo.Image = My.Resources.ftfat_ico
        chkExportAffiliations.Checked = False
        chkExportAffiliations.Visible = False
        rdoFT.Checked = True
        rdoFieldOn.Checked = False
        pnlField.Visible = False

    End Sub
    Private Sub SetEagleEye()

        picLogo.Image = My.Resources.eagleeye_ico
        chkExportAffiliations.Visible = True
        rdoEE.Checked = True
        ' Field display is turned off and its panel hidden, so saving with Eagle Eye selected
        ' stores ShowField as False.
        rdoFieldOn.Checked = False
        pnlField.Visible = False

    End Sub
    Private Sub lnkCheckImports_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCheckImports.LinkClicked

        chkAutoField.Checked = True
        chkAutoImages.Checked = True
        chkAutoRace.Checked = True

    End Sub
    Private Sub lnkCheckExports_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCheckExports.LinkClicked

        chkExportAffiliations.Checked = True
        chkExportAthletes.Checked = True
        chkExportEvents.Checked = True
        chkExportSchedule.Checked = True

    End Sub
    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click

        Dim dlg As New FolderBrowserDialog
        dlg.Description = "Locate where Lynx stores its data for this meet"
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then txtFolder.Text = dlg.SelectedPath

    End Sub
    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click

        Lynx.ImportJpg = chkAutoImages.Checked
        Lynx.ImportLff = chkAutoField.Checked
        Lynx.ImportLif = chkAutoRace.Checked

        Lynx.ExportAfl = chkExportAffiliations.Checked
        Lynx.ExportEvt = chkExportEvents.Checked
        Lynx.ExportPpl = chkExportAthletes.Checked
        Lynx.ExportSch = chkExportSchedule.Checked

        Lynx.ShowField = rdoFieldOn.Checked

        ' If neither Lynx nor Eagle Eye is checked, the brand falls back to FT.
        If rdoLynx.Checked = True Then
            Lynx.Brand = MelroTec.Lynx.FAT_Type.Lynx
        ElseIf rdoEE.Checked = True Then
            Lynx.Brand = MelroTec.Lynx.FAT_Type.EagleEye
        Else
            Lynx.Brand = MelroTec.Lynx.FAT_Type.FT
        End If

        Lynx.FolderPath = txtFolder.Text
        Lynx.SaveSettings()

        ' SaveSettings has already run at this point, so listeners see the stored values.
        RaiseEvent ChangesSaved()
        Me.Close()

    End Sub
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub rdoLynx_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdoLynx.CheckedChanged

        ' Only the button that becomes checked acts, not the one being cleared, so each switch
        ' applies exactly one layout.
        If rdoLynx.Checked = True Then
            If isLoaded = True Then SetLynx()
        End If

    End Sub

    Private Sub rdoEE_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdoEE.CheckedChanged

        If rdoEE.Checked = True Then
            If isLoaded = True Then SetEagleEye()
        End If
    End Sub

    Private Sub rdoFT_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdoFT.CheckedChanged

        If rdoFT.Checked = True Then
            If isLoaded = True Then SetFT()
        End If

    End Sub
End Class
