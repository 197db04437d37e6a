' A dialog for editing serial-port settings. On load it lists the machine's port names and shows
' the current port, handshake, baud rate, parity and stop bits of SerialPort1 in a combo box and
' radio-button groups. OK writes the chosen options back onto SerialPort1 and raises
' ChangeSettings, passing that same object. Cancel closes the form without writing anything.
Imports System.IO.Ports

Public Class frmSerialPortSetup

    ''' <summary>
    ''' Raised only from Save, after all four settings and the port name have been written.
    ''' </summary>
    Public Event ChangeSettings(ByVal Port As SerialPort)

    Private Sub frmSerialPortSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ports As String() = SerialPort.GetPortNames

        For Each port As String In ports
            cbxPorts.Items.Add(port)
        Next

        cbxPorts.Text = SerialPort1.PortName

        ' The Case Else covers XOnXOff, the one Handshake value not listed.
        Select Case SerialPort1.Handshake
            Case Handshake.None
                rdoHSNone.Checked = True
            Case Handshake.RequestToSend
                rdoHSR2S.Checked = True
            Case Handshake.RequestToSendXOnXOff
                rdoHSR2SXX.Checked = True
            Case Else
                rdoHSXX.Checked = True
        End Select

        ' Rates other than these six match no case, so no baud button is checked here. Save turns
        ' an all-unchecked group into 9600, so a port at 19200 would be saved as 9600 unless the
        ' user picks a rate.
        Select Case SerialPort1.BaudRate
            Case 1200
                rdoBaud1200.Checked = True
            Case 2400
                rdoBaud2400.Checked = True
            Case 9600
                rdoBaud9600.Checked = True
            Case 14400
                rdoBaud14400.Checked = True
            Case 28800
                rdoBaud28800.Checked = True
            Case 38400
                rdoBaud38400.Checked = True
        End Select

        Select Case SerialPort1.Parity
            Case Parity.Even
                rdoParityEven.Checked = True
            Case Parity.Mark
                rdoParityMark.Checked = True
            Case Parity.None
                rdoParityNone.Checked = True
            Case Parity.Odd
                rdoParityOdd.Checked = True
            Case Else
                rdoParitySpace.Checked = True
        End Select

        ' The Case Else covers StopBits.Two.
        Select Case SerialPort1.StopBits
            Case StopBits.None
                rdoSBNone.Checked = True
            Case StopBits.One
                rdoSB1.Checked = True
            Case StopBits.OnePointFive
                rdoSB15.Checked = True
            Case Else
                rdoSB2.Checked = True
        End Select

    End Sub

    Private Sub Save()
        ' The port name changes only when an item is selected in the list; otherwise the earlier
        ' PortName is kept.
        If cbxPorts.SelectedItem IsNot Nothing Then SerialPort1.PortName = cbxPorts.GetItemText(cbxPorts.SelectedItem)
        If rdoBaud1200.Checked Then
            SerialPort1.BaudRate = 1200
        ElseIf rdoBaud14400.Checked Then
            SerialPort1.BaudRate = 14400
        ElseIf rdoBaud2400.Checked Then
            SerialPort1.BaudRate = 2400
        ElseIf rdoBaud28800.Checked Then
            SerialPort1.BaudRate = 28800
        ElseIf rdoBaud38400.Checked Then
            SerialPort1.BaudRate = 38400
        Else
            SerialPort1.BaudRate = 9600
        End If


        If rdoHSNone.Checked Then
            SerialPort1.Handshake = Handshake.None
        ElseIf rdoHSR2S.Checked Then
            SerialPort1.Handshake = Handshake.RequestToSend
        ElseIf rdoHSR2SXX.Checked Then
            SerialPort1.Handshake = Handshake.RequestToSendXOnXOff
        Else
            SerialPort1.Handshake = Handshake.XOnXOff
        End If

        If rdoParityEven.Checked Then
            SerialPort1.Parity = Parity.Even
        ElseIf rdoParityMark.Checked Then
            SerialPort1.Parity = Parity.Mark
        ElseIf rdoParityNone.Checked Then
            SerialPort1.Parity = Parity.None
        ElseIf rdoParityOdd.Checked Then
            SerialPort1.Parity = Parity.Odd
        Else
            SerialPort1.Parity = Parity.Space
        End If

        ' The final Else makes an all-unchecked stop-bit group save as OnePointFive. Load's
        ' fallback is Two, so the two fallbacks differ.
        If rdoSB1.Checked Then
            SerialPort1.StopBits = StopBits.One
        ElseIf rdoSB2.Checked Then
            SerialPort1.StopBits = StopBits.Two
        ElseIf rdoSBNone.Checked Then
            SerialPort1.StopBits = StopBits.None
        Else
            SerialPort1.StopBits = StopBits.OnePointFive
        End If

        RaiseEvent ChangeSettings(SerialPort1)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Save runs before Close, so ChangeSettings handlers run while the dialog is still open.
        Save()
        Me.Close()
    End Sub
End Class
