''' <summary>
''' Checks form startup, the connect and disconnect menu and the debug send path against the port
''' named by BOARD_PORT. It compares the five-byte commands sent and the three-byte acknowledgement
''' text, and tests that need the link call Connect first.
''' </summary>
Public Class ConnectionTests
    Inherits FormTest

    <Fact>
    Sub StartListsPortsAndFirstResolutions()
        ' Load selects COM4's index or else 0, so expecting 0 assumes COM4 is either absent or
        ' listed first.
        Assert.Contains(Environment.GetEnvironmentVariable("BOARD_PORT"), App.cmbCOMPorts.Items.Cast(Of String)())
        Assert.Equal(0, App.cmbCOMPorts.SelectedIndex)
        Assert.Equal("Full Step", App.cmbResolution.SelectedItem)
        Assert.Equal("1/512", App.cmbResolution2.SelectedItem)
        Assert.Equal(61, App.numPPS.Value)
        Assert.Equal(61, App.numPPS2.Value)
        ' Load sets both resolution boxes, which raises their SelectedIndexChanged handlers while
        ' InitComplete is still False, so nothing goes out.
        Assert.Empty(Sent())
    End Sub

    <Fact>
    Sub NothingIsSentBeforeLoadHasFinished()
        ' This form is never loaded, so InitComplete stays False and the handlers return before
        ' writing, even with the port open.
        Using early As New frmWinApp()
            early.SerialPort1.PortName = Environment.GetEnvironmentVariable("BOARD_PORT")
            early.SerialPort1.Open()
            early.chkMode1.Checked = True
            early.sldPWM1.Value = 10
        End Using
        Assert.Empty(Sent())
    End Sub

    <Fact>
    Sub ConnectSendsDeviceConfigAndDisconnectCloses()
        Connect()
        Assert.Equal({"00 00 00 00 00"}, Sent())
        ' The ack shows the echoed first three bytes without padding.
        Assert.Equal("0 - 0 - 0 - ", App.stsComAck.Text)
        Assert.Equal("Disconnect", App.mnuConnect.Text)

        App.mnuConnect.PerformClick()
        Assert.False(App.SerialPort1.IsOpen)
        Assert.Equal("Connect", App.mnuConnect.Text)

        ' The closed port keeps the tab's Enter handler from sending, so only the connect command
        ' appears, now with byte 1 set to 1.
        App.tabDRV8834.SelectedTab = App.tabInternalMStep
        Connect()
        Assert.Equal({"00 01 00 00 00"}, Sent())
        Assert.True(App.SerialPort1.IsOpen)

        App.mnuConnect.PerformClick()
        App.tabDRV8834.SelectedTab = App.tabExternalMStep
        Connect()
        Assert.Equal({"00 02 00 00 00"}, Sent())
    End Sub

    <Fact>
    Sub ConnectToAPortThatIsGoneStaysDisconnected()
        App.cmbCOMPorts.Items.Add("/dev/ttyUSB-unplugged")
        App.cmbCOMPorts.SelectedItem = "/dev/ttyUSB-unplugged"
        Answering(AddressOf App.mnuConnect.PerformClick)
        Assert.False(App.SerialPort1.IsOpen)
        Assert.Equal("Connect", App.mnuConnect.Text)
    End Sub

    <Fact>
    Sub DebugPanelSendsTypedBytes()
        Connect()
        Sent()
        Raise(App.pnlSecretDoor, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.True(App.fraDebug.Visible)

        ' Boxes are read as hex, so 2 and B go out as 02 and 0B.
        App.txtByte0.Text = "1A"
        App.txtByte1.Text = "2"
        App.txtByte2.Text = "B"
        App.txtByte3.Text = "0"
        App.txtByte4.Text = "FF"
        App.btnSendCommand.PerformClick()
        Assert.Equal({"1A 02 0B 00 FF"}, Sent())
        Assert.Equal("1A - 2 - B - ", App.stsComAck.Text)
    End Sub
End Class
