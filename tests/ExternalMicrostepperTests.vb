''' <summary>
''' Checks the external microstepper tab by driving its controls and comparing the commands the
''' board log records, one hex line per command. The constructor connects and opens the tab with its
''' connection traffic already discarded. A bare Sent() call drops the commands logged so far, so
''' the next assertion sees only what the following action sent.
''' </summary>
Public Class ExternalMicrostepperTests
    Inherits FormTest

    Public Sub New()
        ConnectOn(App.tabExternalMStep)
    End Sub

    <Fact>
    Sub SpeedSliderAndTargetSpeedFollowEachOther()
        Scroll(App.numPPS2, 5000)
        ' Bytes 13 88 are 5000 in hex, the value given to the slider.
        Assert.Equal({"22 13 88 00 32"}, Sent())
        Assert.Equal(5000D, App.numDesiredSpeed2.Value)

        App.numDesiredSpeed2.Value = 2000
        Assert.Equal(2000, App.numPPS2.Value)
        App.btnStartSteps2.PerformClick()
        ' Discards the start commands so that only the speed update is compared below.
        Sent()
        App.numAccelRate2.Value = 300
        App.btnUpdateSpeed2.PerformClick()
        ' Bytes 07 D0 and 01 2C are 2000 and 300 in hex, the target speed and acceleration rate.
        Assert.Equal({"22 07 D0 01 2C"}, Sent())
    End Sub

    <Fact>
    Sub StartStepsSendsItsTargetSpeedAndTogglesWithPause()
        App.chkDIR2.Checked = True
        Sent()
        App.btnStartSteps2.PerformClick()
        Assert.Equal({"24 00 C8 00 C8", "26 01 00 00 00", "20 03 E8 00 32"}, Sent())
        Assert.Equal("Stepping (Pause Steps)", App.btnStartSteps2.Text)
        Assert.True(App.btnUpdateSpeed2.Enabled)
        Assert.Equal(61, App.numPPS.Value)

        App.btnStartSteps2.PerformClick()
        Assert.Equal({"24 00 C8 00 C8", "26 01 00 00 00", "21 03 E8 00 32"}, Sent())
        Assert.Equal("Start Steps", App.btnStartSteps2.Text)
        Assert.False(App.btnUpdateSpeed2.Enabled)
    End Sub

    <Fact>
    Sub MoveStepsSendsItsTargetSpeed()
        App.numStepsToStop2.Value = 300
        App.btnMoveSteps2.PerformClick()
        Assert.Equal({"24 00 C8 00 C8", "25 03 E8 01 2C", "23 03 E8 00 32"}, Sent())
        Assert.Equal(61, App.numPPS.Value)
    End Sub

    <Fact>
    Sub SleepSendsOnlyItsBitAndDirectionSendsResolution()
        App.chkDIR.Checked = True
        ' Drops the command from the internal tab's direction box so only the three that follow
        ' are compared.
        Sent()
        App.chknSLEEP3.Checked = True
        App.chkDIR2.Checked = True
        App.cmbResolution2.SelectedIndex = 5
        Assert.Equal({"16 20 00 00 00", "26 01 00 00 00", "26 01 05 00 00"}, Sent())
    End Sub
End Class
