''' <summary>
''' Builds a buffer of text lines from preloaded files, preloaded text, added files or an edited
''' source, and shows a fixed column window cut from each line as the extracted times. The 1-based
''' start column and the length of that window come from numStart and numLimit, which each preset
''' radio button sets as a pair. Load fills the buffer and parses once, then sets IsLoaded so later
''' control changes re-parse. OK raises ImportTimes with whatever the times box holds, including
''' manual edits, and Cancel closes without raising it.
''' </summary>
Public Class frmImportTimes
    Public Meet As Meet
    Public CurrentEvent As MeetEvent
    Public CurrentHeat As Integer
    Public CurrentRound As Integer

    Dim Lines() As String
    ''' <summary>
    ''' Gates ParseContents so nothing is parsed before Load finishes, or while a preset is midway
    ''' through setting both window values.
    ''' </summary>
    Dim IsLoaded As Boolean = False
    Dim Progress As New frmProgressBar
    Public PreloadFiles() As String
    Public PreloadText As String = ""

    Public Event ImportTimes(ByVal Times As String)

    Private ReadOnly Property Source As String
        Get
            ' Rejoins the buffer with a newline after every entry and strips null characters,
            ' giving the text shown for editing.
            Dim S As String = ""

            If Not IsNothing(Lines) Then
                For Each Line As String In Lines
                    If Line Is Nothing Then Line = ""
                    S &= Line.Replace(vbNullChar, "") & vbNewLine
                Next
            End If

            Return S
        End Get
    End Property

    Private Sub frmImportTimes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Progress.Owner = Me

        If Not IsNothing(PreloadFiles) Then
            For Each FilePath As String In PreloadFiles
                AddFile(FilePath)
            Next
        End If
        If PreloadText.Length > 0 Then AddText(PreloadText)
        If Not IsNothing(Lines) Then ParseContents()
        IsLoaded = True
    End Sub

    Private Sub Clear()
        ' Leaves one slot holding Nothing, which VB string comparison treats as equal to "", so
        ' AddText reuses it.
        ReDim Lines(0)
    End Sub
    Private Sub AddFile(ByVal FilePath As String)
        If My.Computer.FileSystem.FileExists(FilePath) = True Then
            AddText(My.Computer.FileSystem.ReadAllText(FilePath))
        End If
    End Sub
    Private Sub AddText(ByVal Contents As String)
        If Contents.Length = 0 Then Exit Sub
        Dim Delimiter As Char = "~"c

        ' Carriage return plus line feed is replaced first so a Windows line break yields one
        ' delimiter, not two. A literal "~" in the input also splits a line.
        Contents = Contents.Replace(vbNewLine, Delimiter)
        Contents = Contents.Replace(vbLf, Delimiter)
        Contents = Contents.Replace(vbCr, Delimiter)

        Dim S() As String = Contents.Split(Delimiter)

        ' Appending starts at the current last slot and overwrites it when it is empty, else
        ' after it. After Clear that slot is the single empty entry.
        Dim Offset As Integer = 0
        If Not IsNothing(Lines) Then
            Offset = Lines.Length - 1
            If Lines(Offset) <> "" Then Offset += 1
            ' Always grows by the full piece count. When the last slot was empty and reused, one
            ' trailing slot stays Nothing, which ParseContents skips.
            ReDim Preserve Lines(((Lines.Length + S.Length) - 1))
        Else
            ReDim Lines((S.Length - 1))
        End If

        For j As Integer = 0 To S.Length - 1
            Try
                Lines(j + Offset) = S(j)
            Catch
                Lines(j + Offset) = ""
            End Try
        Next
    End Sub
    Private Sub ParseContents()
        If IsLoaded = False Then Exit Sub
        txtTimes.Text = ""

        If Not IsNothing(Lines) Then
            For Each Line As String In Lines
                If Line IsNot Nothing Then
                    ' Example with start 11 and limit 13: a line of 23 or more characters gives
                    ' characters 11 through 23. A shorter line that is still longer than 11
                    ' characters gives everything from column 11 on. Lines of 11 characters or
                    ' fewer are dropped.
                    If Line.Length >= (numLimit.Value + numStart.Value) - 1 Then
                        txtTimes.Text &= Line.Substring(numStart.Value - 1, numLimit.Value) & vbNewLine
                    ElseIf Line.Length > numStart.Value Then
                        txtTimes.Text &= Line.Substring(numStart.Value - 1) & vbNewLine
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub rdoTimy_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTimy.CheckedChanged
        If rdoTimy.Checked = True Then
            ' Clearing IsLoaded stops both ValueChanged handlers from parsing with a half-updated
            ' window, and a single parse runs once both values are set.
            IsLoaded = False
            numStart.Value = 11
            numLimit.Value = 13
            IsLoaded = True
            ParseContents()
        End If
    End Sub
    Private Sub numStart_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numStart.ValueChanged
        ParseContents()
    End Sub
    Private Sub numLimit_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLimit.ValueChanged
        ParseContents()
    End Sub
    Private Sub rdoTimeMachine_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoTimeMachine.CheckedChanged
        If rdoTimeMachine.Checked = True Then
            IsLoaded = False
            numStart.Value = 13
            numLimit.Value = 11
            IsLoaded = True
            ParseContents()
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        RaiseEvent ImportTimes(txtTimes.Text)
        Me.Close()
    End Sub
    Private Sub lnkAddFile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkAddFile.LinkClicked
        Dim D As New OpenFileDialog
        If D.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Appends to the existing buffer rather than replacing it.
            AddFile(D.FileName)
            ParseContents()
        End If
        D.Dispose()
    End Sub
    Private Sub lnkEditSource_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEditSource.LinkClicked
        Dim F As New frmCsvEdit
        F.txtSource.Text = Source
        ' SourceEdited is handled by EditSource, so a saved edit replaces the whole buffer.
        AddHandler F.SourceEdited, AddressOf EditSource
        F.ShowDialog()
        F.Dispose()
    End Sub
    Private Sub EditSource(ByVal Text As String)
        ' Clearing first makes the edited text replace the buffer instead of being appended after
        ' it.
        Clear()
        AddText(Text)
        ParseContents()
    End Sub
    Private Sub rdoRaceTab_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoRaceTab.CheckedChanged
        If rdoRaceTab.Checked = True Then
            IsLoaded = False
            numStart.Value = 1
            numLimit.Value = 10
            IsLoaded = True
            ParseContents()
        End If
    End Sub

    Private Sub rdoUltrak_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoUltrak.CheckedChanged
        If rdoUltrak.Checked = True Then
            IsLoaded = False
            numStart.Value = 1
            numLimit.Value = 10
            IsLoaded = True
            ParseContents()
        End If
    End Sub
End Class
