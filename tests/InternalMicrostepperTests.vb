''' <summary>
''' Checks the internal microstepper tab by setting its controls and comparing the commands the
''' board log records, one hex line per command. The constructor connects and opens the tab with its
''' connection traffic already discarded. Calls to Sent() return only commands logged since the
''' previous call.
''' </summary>
Public Class InternalMicrostepperTests
    Inherits FormTest

    Public Sub New()
        ConnectOn(App.tabInternalMStep)
    End Sub

    <Fact>
    Sub SpeedSliderAndTargetSpeedFollowEachOther()
        Scroll(App.numPPS, 5000)
        ' Bytes 13 88 are 5000 in hex, matching the slider.
        Assert.Equal({"12 13 88 00 32"}, Sent())
        Assert.Equal(5000D, App.numDesiredSpeed.Value)

        App.numDesiredSpeed.Value = 2000
        Assert.Equal(2000, App.numPPS.Value)
        App.btnStartSteps.PerformClick()
        ' Discards the start commands so that only the speed update is compared.
        Sent()
        App.numAccelRate.Value = 300
        App.btnUpdateSpeed.PerformClick()
        Assert.Equal({"12 07 D0 01 2C"}, Sent())
    End Sub

    <Fact>
    Sub StartStepsTogglesWithPause()
        App.numStartingSpeed.Value = 300
        App.btnStartSteps.PerformClick()
        ' Bytes 01 2C are 300 in hex, the starting speed set above.
        Assert.Equal({"14 01 2C 00 C8", "10 03 E8 00 32"}, Sent())
        Assert.Equal("Stepping (Pause Steps)", App.btnStartSteps.Text)
        Assert.True(App.btnUpdateSpeed.Enabled)

        App.btnStartSteps.PerformClick()
        Assert.Equal({"14 01 2C 00 C8", "11 03 E8 00 32"}, Sent())
        Assert.Equal("Start Steps", App.btnStartSteps.Text)
        Assert.False(App.btnUpdateSpeed.Enabled)
    End Sub

    <Fact>
    Sub MoveStepsSendsLimitsCountThenMove()
        App.numNumberSteps.Value = 300
        App.btnMoveSteps.PerformClick()
        ' Bytes 01 2C in the second command are 300 in hex, the step count set above.
        Assert.Equal({"14 00 C8 00 C8", "15 01 2C 03 20", "13 03 E8 00 32"}, Sent())
    End Sub

    <Fact>
    Sub IndexerLinesSendTheirBitsAndResolution()
        App.chkDECAYA2.Checked = True
        App.chkNSLEEP2.Checked = True
        App.chkDIR.Checked = True
        App.chkNENABLE.Checked = True
        App.cmbResolution.SelectedIndex = 3
        ' Each change resends the accumulated line states, so the second byte grows from 40 to 72
        ' as each box is checked.
        Assert.Equal({"16 40 00 00 00", "16 60 00 00 00", "16 70 00 00 00", "16 72 00 00 00", "16 72 03 00 00"}, Sent())
    End Sub
End Class
