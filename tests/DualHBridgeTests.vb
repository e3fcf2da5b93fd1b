''' <summary>
''' Drives the dual H-bridge and microstep controls and checks the exact bytes each one sends and
''' the labels it sets. Connected tests call Sent once after Connect, so later assertions see only
''' the commands from the controls under test.
''' </summary>
Public Class DualHBridgeTests
    Inherits FormTest

    <Fact>
    Sub PwmSlidersSendDutyAndCheckBoxesSetFullOrOff()
        Connect()
        Sent()
        Dim sliders As TrackBar() = {App.sldPWM1, App.sldPWM2, App.sldPWM3, App.sldPWM4}
        Dim labels As Label() = {App.lblDCPWM1, App.lblDCPWM2, App.lblDCPWM3, App.lblDCPWM4}
        Dim boxes As CheckBox() = {App.chkPWM1, App.chkPWM2, App.chkPWM3, App.chkPWM4}
        For channel As Integer = 1 To 4
            ' Setting Value raises ValueChanged, which sends the channel and FE; 254 / 255 * 100 =
            ' 99.6, which truncates to 99%.
            sliders(channel - 1).Value = 254
            Assert.Equal({"04 0" & channel & " FE 00 00"}, Sent())
            Assert.Equal("DutyCycle = 99%", labels(channel - 1).Text)

            ' The box's TabIndex must equal the channel, or the handler matches no case and the
            ' slider never moves to 255.
            boxes(channel - 1).Checked = True
            Assert.Equal({"04 0" & channel & " FF 00 00"}, Sent())
            Assert.Equal("DutyCycle = 100%", labels(channel - 1).Text)

            boxes(channel - 1).Checked = False
            Assert.Equal({"04 0" & channel & " 00 00 00"}, Sent())
            Assert.Equal("DutyCycle = 0%", labels(channel - 1).Text)
        Next
    End Sub

    <Fact>
    Sub ControlLinesSendTheirBits()
        Connect()
        Sent()
        App.chkMode1.Checked = True
        App.chkDecayA.Checked = True
        App.chkDecayB.Checked = True
        App.chknSLEEP.Checked = True
        App.chkMode1.Checked = False
        ' Bits add up: Mode1 gives 10, DecayA adds 4 for 14, DecayB adds 8 for 1C, nSLEEP adds 2
        ' for 1E, and clearing Mode1 leaves 0E.
        Assert.Equal({"01 10 00 00 00", "01 14 00 00 00", "01 1C 00 00 00", "01 1E 00 00 00", "01 0E 00 00 00"}, Sent())
    End Sub

    <Fact>
    Sub VrefSlidersSendDacValueAndShowVoltsAndItrip()
        Connect()
        Sent()
        ' 1000 is 03E8 and 4095 is 0FFF, each sent high byte first after 01 and 40.
        Scroll(App.trckVREFA, 1000)
        Scroll(App.trckVREFB, 4095)
        Assert.Equal({"02 01 40 03 E8", "03 01 40 0F FF"}, Sent())
        App.tabDRV8834.SelectedTab = App.tabInternalMStep
        ' DoEvents lets the tab's Enter handler run, and its mode command is set aside before the
        ' slider is scrolled.
        Application.DoEvents()
        Sent()
        Scroll(App.trkVREFA2, 2048)
        Assert.Equal({"02 01 40 08 00"}, Sent())
        ' 1000 / 4095 * 2.5 = 0.6105, which rounds to 0.61, and divided by 1.6 and multiplied by
        ' 1000 it gives 381.56; 4095 gives exactly 2.5 V and 1562.5.
        Assert.Equal("VREFA= 0.61V", App.lblVREFA.Text)
        Assert.Equal("381.56", App.lblChoppingCurrentA.Text)
        Assert.Equal("VREFB= 2.5V", App.lblVREFB.Text)
        Assert.Equal("1562.5", App.lblChoppingCurrentB.Text)
        Assert.Equal("VREFA= 1.25V", App.lblVREFA2.Text)
        Assert.Equal("781.44", App.lblChoppingCurrentA2.Text)
    End Sub

    <Fact>
    Sub EachTabSendsItsModeAndClearsItsSleep()
        Connect()
        App.chknSLEEP.Checked = True
        App.chkNSLEEP2.Checked = True
        App.chknSLEEP3.Checked = True
        Sent()
        Dim tabs As TabPage() = {App.tabInternalMStep, App.tabExternalMStep, App.tabDualHBridge}
        Dim sleeps As CheckBox() = {App.chkNSLEEP2, App.chknSLEEP3, App.chknSLEEP}
        Dim modes As String() = {"00 01 00 00 00", "00 02 00 00 00", "00 00 00 00 00"}
        For i As Integer = 0 To 2
            App.tabDRV8834.SelectedTab = tabs(i)
            Application.DoEvents()
            Dim commands As String() = Sent()
            Assert.Equal(modes(i), commands.Last())
            ' Each sleep box is cleared while InitComplete is False, so its GPIO handler sends
            ' nothing and every command is a mode command.
            Assert.All(commands, Sub(command) Assert.StartsWith("00 0", command))
            Assert.Equal(i = 0, App.chkConfig.Checked)
            Assert.False(sleeps(i).Checked)
        Next
    End Sub

    <Fact>
    Sub TabsSendNoModeWhileDisconnected()
        ' With the port closed, Enter still sets chkConfig but skips the send.
        App.tabDRV8834.SelectedTab = App.tabInternalMStep
        Application.DoEvents()
        Assert.True(App.chkConfig.Checked)
        App.tabDRV8834.SelectedTab = App.tabExternalMStep
        Application.DoEvents()
        Assert.False(App.chkConfig.Checked)
        Assert.Empty(Sent())
    End Sub
End Class
