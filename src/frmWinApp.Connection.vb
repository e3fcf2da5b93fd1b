Imports System.IO.Ports

Partial Public Class frmWinApp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Preselects COM4 when it is listed. Otherwise indexCom4 stays 0 and the first listed port is
    ''' chosen. With no port listed, none is selected.
    ''' </summary>
    Private Sub frmWinApp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ComPortNames As String()
        Dim Counter As Integer
        Dim indexCom4 As Integer

        ComPortNames = SerialPort.GetPortNames()

        For Counter = 0 To UBound(ComPortNames)
            cmbCOMPorts.Items.Add(ComPortNames(Counter))
            If ComPortNames(Counter) = "COM4" Then
                indexCom4 = Counter
            End If
        Next
        If cmbCOMPorts.Items.Count > 0 Then
            cmbCOMPorts.SelectedIndex = indexCom4
        End If

        cmbResolution.SelectedIndex = 0
        cmbResolution2.SelectedIndex = 0

        ' Set last so that btnSendCommand_Click_1 sends nothing while the controls above are still
        ' being set up.
        InitComplete = True
        CommError = False

    End Sub

    Private Sub mnuConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnect.Click
        If mnuConnect.Text = "Connect" Then
            ' With Resume Next in force, failures are found only by the checks below (Err.Number,
            ' then IsOpen), not by exceptions.
            On Error Resume Next
            With SerialPort1
                .DataBits = 8
                .Parity = Parity.None
                .StopBits = StopBits.One
                .BaudRate = 9600
                .PortName = cmbCOMPorts.SelectedItem
            End With
            ' Any nonzero error counts as true. For example, setting PortName to Nothing when no
            ' port is selected raises one.
            If Err.Number Then
                MsgBox("Please Select COM Port from Drop Down List" & vbCrLf & Err.Description)
                Err.Clear()
            Else

                SerialPort1.Open()

                txtByte0.Text = DEVICE_CONFIG

                ' Byte 1 of the first command follows the selected tab: 1 for internal, 2 for
                ' external, 0 for neither.
                If tabDRV8834.SelectedTab Is tabInternalMStep Then
                    txtByte1.Text = Int2Hex(1)
                ElseIf tabDRV8834.SelectedTab Is tabExternalMStep Then
                    txtByte1.Text = Int2Hex(2)
                Else
                    txtByte1.Text = Int2Hex(0)
                End If

                txtByte2.Text = 0
                txtByte3.Text = 0
                txtByte4.Text = 0

                btnSendCommand_Click_1(sender, e)

                ' Resume Next carries on past a failed Open(), and the send routine's handlers clear
                ' Err, so a failure to open is found here by the port still being closed.
                If Not SerialPort1.IsOpen Then
                    MsgBox("Com" & SerialPort1.PortName & " is not available." & vbCrLf & Err.Description)
                    Err.Clear()
                Else
                    mnuConnect.Text = "Disconnect"
                End If
            End If
        Else
            SerialPort1.Close()
            mnuConnect.Text = "Connect"
        End If


    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' End stops the process at once, so the port is closed here first.
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
        End
    End Sub

    Private Sub btnSendCommand_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendCommand.Click


        If InitComplete = False Then
            Exit Sub
        End If

        ' Each box is read as hex, so "1A" gives 26. Text that is empty, not hex or above FF goes
        ' to badbyte.
        On Error GoTo badbyte
        newMsg(0) = Convert.ToByte(Convert.ToInt32(txtByte0.Text, 16))
        newMsg(1) = Convert.ToByte(Convert.ToInt32(txtByte1.Text, 16))
        newMsg(2) = Convert.ToByte(Convert.ToInt32(txtByte2.Text, 16))
        newMsg(3) = Convert.ToByte(Convert.ToInt32(txtByte3.Text, 16))
        newMsg(4) = Convert.ToByte(Convert.ToInt32(txtByte4.Text, 16))

        ' Two handlers tell a failed write (no open port) apart from a failed read (no
        ' acknowledgement).
        On Error GoTo nocom
        SerialPort1.Write(newMsg, 0, 5)
        On Error GoTo noreception
        ' The board answers each five-byte command with three bytes, which may come in more than
        ' one read.
        Dim count As Integer = 0
        Do While count < 3
            count += SerialPort1.Read(buffer, count, 3 - count)
        Loop
        stsComAck.Text = ""

        For i As Integer = 0 To 2
            ' Bytes are shown unpadded, so 1, 2, 255 display as "1 - 2 - FF - ".
            stsComAck.Text = stsComAck.Text & buffer(i).ToString("X") & " - "
        Next

        Exit Sub

badbyte:
        MsgBox("Each byte must be hex from 0 to FF.", , "Send Error")
        Exit Sub

nocom:
        MsgBox("No COM Port Open.", , "Connect Error")
        CommError = True
        Exit Sub

noreception:
        stsComAck.Text = "No Reception From Previous Message"

    End Sub

    Private Sub pnlSecretDoor_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlSecretDoor.MouseClick
        If fraDebug.Visible = True Then
            fraDebug.Visible = False
        Else
            fraDebug.Visible = True
        End If
    End Sub

    Public Function Int2Hex(ByVal number As Integer) As String
        ' Uppercase hex with no padding: 10 gives "A" and 255 gives "FF".
        Return number.ToString("X")
    End Function

    Private Sub cmnMoveSteps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
