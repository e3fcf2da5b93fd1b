' Turns the motor-control form's sliders, check boxes and buttons into five-byte commands. Most
' handlers write a command code into txtByte0 and arguments into txtByte1 through txtByte4, then
' call btnSendCommand_Click_1, so the five boxes are a shared staging area that is overwritten
' just before each send. A 16-bit argument is split high byte first: it is masked with &HFF00 and
' divided by 256, then masked with &HFF. Entering a page sends DEVICE_CONFIG with mode 0, 1 or 2
' and resets that page's sleep box. Stepper actions send their configuration commands before the
' start, stop or move command.
Imports System.Math
Imports System.Convert

Partial Public Class frmWinApp
    Inherits System.Windows.Forms.Form


#Region "PWM Control"

    ''' <summary>
    ''' Sends ENABLE_PWM for channel 1 with the 0–255 slider value as the duty byte. The label
    ''' floors the percentage, so a value of 128 gives 128/255*100 = 50.19, shown as 50%. The same
    ''' handler also runs when chkPWM1_CheckedChanged sets the slider in code, because it is bound
    ''' to ValueChanged as well as Scroll.
    ''' </summary>
    Private Sub sldPWM1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldPWM1.Scroll, sldPWM1.ValueChanged
        txtByte0.Text = Int2Hex(ENABLE_PWM)
        txtByte1.Text = Int2Hex(1)
        txtByte2.Text = Int2Hex(sldPWM1.Value)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
        lblDCPWM1.Text = "DutyCycle = " & Int(sldPWM1.Value / 255 * 100) & "%"
    End Sub

    ''' <summary>
    ''' Same as channel 1, but with channel byte 2 and sldPWM2.
    ''' </summary>
    Private Sub sldPWM2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldPWM2.Scroll, sldPWM2.ValueChanged
        txtByte0.Text = Int2Hex(ENABLE_PWM)
        txtByte1.Text = Int2Hex(2)
        txtByte2.Text = Int2Hex(sldPWM2.Value)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
        lblDCPWM2.Text = "DutyCycle = " & Int(sldPWM2.Value / 255 * 100) & "%"
    End Sub

    ''' <summary>
    ''' Same as channel 1, but with channel byte 3 and sldPWM3.
    ''' </summary>
    Private Sub sldPWM3_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldPWM3.Scroll, sldPWM3.ValueChanged
        txtByte0.Text = Int2Hex(ENABLE_PWM)
        txtByte1.Text = Int2Hex(3)
        txtByte2.Text = Int2Hex(sldPWM3.Value)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
        lblDCPWM3.Text = "DutyCycle = " & Int(sldPWM3.Value / 255 * 100) & "%"
    End Sub

    ''' <summary>
    ''' Same as channel 1, but with channel byte 4 and sldPWM4.
    ''' </summary>
    Private Sub sldPWM4_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles sldPWM4.Scroll, sldPWM4.ValueChanged
        txtByte0.Text = Int2Hex(ENABLE_PWM)
        txtByte1.Text = Int2Hex(4)
        txtByte2.Text = Int2Hex(sldPWM4.Value)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
        lblDCPWM4.Text = "DutyCycle = " & Int(sldPWM4.Value / 255 * 100) & "%"
    End Sub

    ''' <summary>
    ''' Any of the four boxes rebuilds the whole GPIO byte from all of them, so no bit is left
    ''' stale. A checked box is True, which is -1 in VB, so negating it gives 1 or 0. The weights
    ''' are Mode1 16, DecayB 8, DecayA 4 and nSLEEP 2, and bit 0 stays 0. For example, Mode1 plus
    ''' nSLEEP gives 16 + 2 = 18.
    ''' </summary>
    Private Sub chkMode_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMode1.CheckedChanged, chkDecayA.CheckedChanged, chknSLEEP.CheckedChanged, chkDecayB.CheckedChanged
        txtByte0.Text = Int2Hex(WRITE_GPIO)
        txtByte1.Text = Int2Hex(-chkMode1.Checked * 16 - chkDecayB.Checked * 8 _
                        - chkDecayA.Checked * 4 - chknSLEEP.Checked * 2)
        txtByte2.Text = CStr(0)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Sends nothing itself. It sets the matching slider to 255 or 0, and the slider's ValueChanged
    ''' handler then sends the PWM command. TrackBar raises no ValueChanged when the value does not
    ''' change, so if the slider already sits at the target, no command is sent. The Select compares
    ''' sender.TabIndex with strings through late binding, so each box's TabIndex must be 1 to 4 to
    ''' match its channel.
    ''' </summary>
    Private Sub chkPWM1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPWM1.CheckedChanged, chkPWM2.CheckedChanged, chkPWM3.CheckedChanged, chkPWM4.CheckedChanged
        Select Case sender.TabIndex
            Case "1"
                If chkPWM1.Checked Then
                    sldPWM1.Value = 255
                Else
                    sldPWM1.Value = 0
                End If
                lblDCPWM1.Text = "DutyCycle = " & Int(sldPWM1.Value / 255 * 100) & "%"
            Case "2"
                If chkPWM2.Checked Then
                    sldPWM2.Value = 255
                Else
                    sldPWM2.Value = 0
                End If
                lblDCPWM2.Text = "DutyCycle = " & Int(sldPWM2.Value / 255 * 100) & "%"
            Case "3"
                If chkPWM3.Checked Then
                    sldPWM3.Value = 255
                Else
                    sldPWM3.Value = 0
                End If
                lblDCPWM3.Text = "DutyCycle = " & Int(sldPWM3.Value / 255 * 100) & "%"
            Case "4"
                If chkPWM4.Checked Then
                    sldPWM4.Value = 255
                Else
                    sldPWM4.Value = 0
                End If
                lblDCPWM4.Text = "DutyCycle = " & Int(sldPWM4.Value / 255 * 100) & "%"
        End Select
    End Sub

#End Region

#Region "Dual H Bridge Page"
    ''' <summary>
    ''' Sends the 12-bit DAC0 value as high byte then low byte after the fixed bytes 1 and 64. For
    ''' 3000 (&amp;H0BB8) that is 11 and 184. The label scales 0–4095 to 0–2.5 V: 3000 gives 1.83 V.
    ''' The chopping-current label divides that voltage by 1.6 and multiplies by 1000, which gives
    ''' 1144.69.
    ''' </summary>
    Private Sub trckVREFA_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trckVREFA.Scroll
        txtByte0.Text = CStr(DAC0_UPDATE)
        txtByte1.Text = Int2Hex(1)
        txtByte2.Text = Int2Hex(64)
        txtByte3.Text = Int2Hex((trckVREFA.Value And &HFF00) / 256)
        txtByte4.Text = Int2Hex(trckVREFA.Value And &HFF)
        Call btnSendCommand_Click_1(sender, e)
        lblVREFA.Text = "VREFA= " & Round((trckVREFA.Value / 4095 * 2.5), 2) & "V"
        lblChoppingCurrentA.Text = Round((trckVREFA.Value / 4095 * 2.5 / 1.6) * 1000, 2)
    End Sub

    ''' <summary>
    ''' Same as trckVREFA_Scroll, but with DAC1_UPDATE and the B-channel slider and labels.
    ''' </summary>
    Private Sub trckVREFB_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trckVREFB.Scroll
        txtByte0.Text = CStr(DAC1_UPDATE)
        txtByte1.Text = Int2Hex(1)
        txtByte2.Text = Int2Hex(64)
        txtByte3.Text = Int2Hex((trckVREFB.Value And &HFF00) / 256)
        txtByte4.Text = Int2Hex(trckVREFB.Value And &HFF)
        Call btnSendCommand_Click_1(sender, e)
        lblVREFB.Text = "VREFB= " & Round((trckVREFB.Value / 4095 * 2.5), 2) & "V"
        lblChoppingCurrentB.Text = Round((trckVREFB.Value / 4095 * 2.5 / 1.6) * 1000, 2)
    End Sub

    ''' <summary>
    ''' Selects mode 0 on the device only when SerialPort1 is open. InitComplete is False while
    ''' chknSLEEP is reset and True again afterward, so any check of the flag sees this as part of
    ''' initialization. A real change of that box still raises chkMode_CheckedChanged.
    ''' </summary>
    Private Sub tabDualHBridge_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabDualHBridge.Enter
        chkConfig.Checked = False
        txtByte0.Text = CStr(DEVICE_CONFIG)
        txtByte1.Text = Int2Hex(0)
        txtByte2.Text = CStr(0)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        ' The mode is sent only while SerialPort1 is open. With the port closed, entering the tab
        ' changes only the controls.
        If SerialPort1.IsOpen Then
            Call btnSendCommand_Click_1(sender, e)
        End If
        InitComplete = False
        chknSLEEP.Checked = False
        InitComplete = True
    End Sub

#End Region

#Region "Internal MicroStep Page"
    ''' <summary>
    ''' Same as the dual H-bridge page, but with mode 1 and chkConfig checked. Resetting chkNSLEEP2
    ''' can raise chkNENABLE_CheckedChanged, which writes the stepper GPIO byte.
    ''' </summary>
    Private Sub tabInternalMStep_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabInternalMStep.Enter
        chkConfig.Checked = True
        txtByte0.Text = CStr(DEVICE_CONFIG)
        txtByte1.Text = Int2Hex(1)
        txtByte2.Text = CStr(0)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        If SerialPort1.IsOpen Then
            Call btnSendCommand_Click_1(sender, e)
        End If
        InitComplete = False
        chkNSLEEP2.Checked = False
        InitComplete = True
    End Sub

#End Region

#Region "External MicroStep Page"
    ''' <summary>
    ''' Same as the dual H-bridge page, but with mode 2. Resetting chknSLEEP3 can raise
    ''' chknSLEEP3_CheckedChanged.
    ''' </summary>
    Private Sub tabExternalMStep_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabExternalMStep.Enter
        chkConfig.Checked = False
        txtByte0.Text = CStr(DEVICE_CONFIG)
        txtByte1.Text = Int2Hex(2)
        txtByte2.Text = CStr(0)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        If SerialPort1.IsOpen Then
            Call btnSendCommand_Click_1(sender, e)
        End If
        InitComplete = False
        chknSLEEP3.Checked = False
        InitComplete = True
    End Sub

#End Region

#Region "Stepper Motor Mode"
#Region "Internal MicroStep"
    ''' <summary>
    ''' Mirrors the slider into numDesiredSpeed, then sends STEPPER_SPEED with speed in bytes 1–2
    ''' and acceleration in bytes 3–4. The acceleration is parsed from numAccelRate.Text, so
    ''' non-numeric text makes CType throw. Any bits above 16 are dropped by the masks.
    ''' </summary>
    Private Sub numPPS_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPPS.Scroll
        numDesiredSpeed.Text = numPPS.Value
        txtByte0.Text = Int2Hex(STEPPER_SPEED)
        txtByte1.Text = Int2Hex((numPPS.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub


    ''' <summary>
    ''' The first send always configures the starting and stopping speeds. The button caption holds
    ''' the run state: "Start Steps" selects STEPPER_START and switches the caption, and any other
    ''' caption selects STEPPER_STOP. The speed update button is enabled only while stepping. A
    ''' Value set in code does not raise the TrackBar Scroll event, so syncing numPPS here sends
    ''' nothing extra. Bytes 1–4 then carry the desired speed and acceleration for the start or stop
    ''' command.
    ''' </summary>
    Private Sub btnStartSteps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartSteps.Click
        txtByte0.Text = STEPPER_CONFIG.ToString("X")
        txtByte1.Text = Int2Hex((Convert.ToInt64(numStartingSpeed.Value) And &HFF00) / 256)
        txtByte2.Text = Int2Hex(Convert.ToInt64(numStartingSpeed.Value) And &HFF)
        txtByte3.Text = Int2Hex((Convert.ToInt64(numStoppingSpeed.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numStoppingSpeed.Value) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
        If btnStartSteps.Text = "Start Steps" Then
            txtByte0.Text = STEPPER_START.ToString("X")
            btnStartSteps.Text = "Stepping (Pause Steps)"
            btnUpdateSpeed.Enabled = True
        Else
            btnStartSteps.Text = "Start Steps"
            txtByte0.Text = STEPPER_STOP.ToString("X")
            btnUpdateSpeed.Enabled = False
        End If
        numPPS.Value = Convert.ToInt32(numDesiredSpeed.Value)
        txtByte1.Text = Int2Hex((numPPS.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Resends the current slider speed and acceleration without changing the run state. It is
    ''' reachable only while the caption shows stepping, because btnStartSteps_Click enables it only
    ''' then.
    ''' </summary>
    Private Sub btnUpdateSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSpeed.Click
        txtByte0.Text = Int2Hex(STEPPER_SPEED)
        txtByte1.Text = Int2Hex((numPPS.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Sends three commands in order: the speed limits, then CONFIG_STEPS, then MOVE_STEPS, so the
    ''' move uses the step counts just set. For 1000 steps (&amp;H03E8), bytes 1–2 are 3 and 232.
    ''' Each count is cut to its low 16 bits.
    ''' </summary>
    Private Sub btnMoveSteps_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveSteps.Click
        txtByte0.Text = STEPPER_CONFIG.ToString("X")
        txtByte1.Text = Int2Hex((Convert.ToInt64(numStartingSpeed.Value) And &HFF00) / 256)
        txtByte2.Text = Int2Hex(Convert.ToInt64(numStartingSpeed.Value) And &HFF)
        txtByte3.Text = Int2Hex((Convert.ToInt64(numStoppingSpeed.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numStoppingSpeed.Value) And &HFF)
        Call btnSendCommand_Click_1(sender, e)

        txtByte0.Text = CONFIG_STEPS.ToString("X")
        txtByte1.Text = Int2Hex((Convert.ToInt64(numNumberSteps.Value) And &HFF00) / 256)
        txtByte2.Text = Int2Hex(Convert.ToInt64(numNumberSteps.Value) And &HFF)
        txtByte3.Text = Int2Hex((Convert.ToInt64(numStepsToStop.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numStepsToStop.Value) And &HFF)
        Call btnSendCommand_Click_1(sender, e)

        numPPS.Value = Convert.ToInt32(numDesiredSpeed.Value)
        txtByte0.Text = MOVE_STEPS.ToString("X")
        txtByte1.Text = Int2Hex((numPPS.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

#End Region


#Region "External MicroStep"

    ''' <summary>
    ''' External-page copy of numPPS_Scroll, using MS_STEPPER_SPEED, numPPS2 and numAccelRate2.
    ''' </summary>
    Private Sub numPPS2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles numPPS2.Scroll
        numDesiredSpeed2.Text = numPPS2.Value
        txtByte0.Text = Int2Hex(MS_STEPPER_SPEED)
        txtByte1.Text = Int2Hex((numPPS2.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS2.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate2.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate2.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Like btnStartSteps_Click, but it also sends MS_CONFIG_MSTEPS before starting or stopping.
    ''' That command carries a direction bit of 0 or 1 and the resolution's list index. With no item
    ''' selected the index is -1.
    ''' </summary>
    Private Sub btnStartSteps2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartSteps2.Click
        txtByte0.Text = MS_STEPPER_CONFIG.ToString("X")
        txtByte1.Text = Int2Hex((Convert.ToInt64(numStartingSpeed2.Value) And &HFF00) / 256)
        txtByte2.Text = Int2Hex(Convert.ToInt64(numStartingSpeed2.Value) And &HFF)
        txtByte3.Text = Int2Hex((Convert.ToInt64(numStoppingSpeed2.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numStoppingSpeed2.Value) And &HFF)
        Call btnSendCommand_Click_1(sender, e)

        txtByte0.Text = MS_CONFIG_MSTEPS.ToString("X")
        txtByte1.Text = Int2Hex(-chkDIR2.Checked)
        txtByte2.Text = Int2Hex(cmbResolution2.SelectedIndex)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
        If btnStartSteps2.Text = "Start Steps" Then
            txtByte0.Text = MS_STEPPER_START.ToString("X")
            btnStartSteps2.Text = "Stepping (Pause Steps)"
            btnUpdateSpeed2.Enabled = True
        Else
            btnStartSteps2.Text = "Start Steps"
            txtByte0.Text = MS_STEPPER_STOP.ToString("X")
            btnUpdateSpeed2.Enabled = False
        End If
        numPPS2.Value = Convert.ToInt32(numDesiredSpeed2.Value)
        txtByte1.Text = Int2Hex((numPPS2.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS2.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate2.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate2.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub


    ''' <summary>
    ''' Resends the speed and acceleration for the external page while stepping.
    ''' </summary>
    Private Sub btnUpdateSpeed2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateSpeed2.Click
        txtByte0.Text = Int2Hex(MS_STEPPER_SPEED)
        txtByte1.Text = Int2Hex((numPPS2.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS2.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate2.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate2.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Same three-step order as btnMoveSteps_Click, using the MS_ command codes and the
    ''' external-page controls.
    ''' </summary>
    Private Sub btnMoveSteps2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveSteps2.Click
        txtByte0.Text = MS_STEPPER_CONFIG.ToString("X")
        txtByte1.Text = Int2Hex((Convert.ToInt64(numStartingSpeed2.Value) And &HFF00) / 256)
        txtByte2.Text = Int2Hex(Convert.ToInt64(numStartingSpeed2.Value) And &HFF)
        txtByte3.Text = Int2Hex((Convert.ToInt64(numStoppingSpeed2.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numStoppingSpeed2.Value) And &HFF)
        Call btnSendCommand_Click_1(sender, e)

        txtByte0.Text = MS_CONFIG_STEPS.ToString("X")
        txtByte1.Text = Int2Hex((Convert.ToInt64(numNumberSteps2.Value) And &HFF00) / 256)
        txtByte2.Text = Int2Hex(Convert.ToInt64(numNumberSteps2.Value) And &HFF)
        txtByte3.Text = Int2Hex((Convert.ToInt64(numStepsToStop2.Value) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(Convert.ToInt64(numStepsToStop2.Value) And &HFF)
        Call btnSendCommand_Click_1(sender, e)

        numPPS2.Value = Convert.ToInt32(numDesiredSpeed2.Value)
        txtByte0.Text = MS_MOVE_STEPS.ToString("X")
        txtByte1.Text = Int2Hex((numPPS2.Value And &HFF00) / 256)
        txtByte2.Text = Int2Hex(numPPS2.Value And &HFF)
        txtByte3.Text = Int2Hex((CType(numAccelRate2.Text, Int64) And &HFF00) / 256)
        txtByte4.Text = Int2Hex(CType(numAccelRate2.Text, Int64) And &HFF)
        Call btnSendCommand_Click_1(sender, e)
    End Sub


    ''' <summary>
    ''' Rebuilds the internal-page stepper GPIO byte from all four boxes: DECAYA2 64, NSLEEP2 32,
    ''' DIR 16 and NENABLE 2. For example, decay plus direction gives 80. Byte 2 carries the
    ''' resolution index, and changing the combo box alone also resends the whole byte.
    ''' </summary>
    Private Sub chkNENABLE_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbResolution.SelectedIndexChanged, chkDIR.CheckedChanged, chkNSLEEP2.CheckedChanged, chkDECAYA2.CheckedChanged, chkNENABLE.CheckedChanged
        txtByte0.Text = Int2Hex(WRITE_GPIO_STEPPER)
        txtByte1.Text = Int2Hex(-chkDECAYA2.Checked * 64 - chkNSLEEP2.Checked * 32 - chkDIR.Checked * 16 - chkNENABLE.Checked * 2)
        txtByte2.Text = Int2Hex(cmbResolution.SelectedIndex)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Same as trckVREFA_Scroll, but for the external page's slider and labels. It writes the same
    ''' DAC0 channel.
    ''' </summary>
    Private Sub trkVREFA2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trkVREFA2.Scroll
        txtByte0.Text = CStr(DAC0_UPDATE)
        txtByte1.Text = Int2Hex(1)
        txtByte2.Text = Int2Hex(64)
        txtByte3.Text = Int2Hex((trkVREFA2.Value And &HFF00) / 256)
        txtByte4.Text = Int2Hex(trkVREFA2.Value And &HFF)
        Call btnSendCommand_Click_1(sender, e)
        lblVREFA2.Text = "VREFA= " & Round((trkVREFA2.Value / 4095 * 2.5), 2) & "V"
        lblChoppingCurrentA2.Text = Round((trkVREFA2.Value / 4095 * 2.5 / 1.6) * 1000, 2)
    End Sub

    ''' <summary>
    ''' Keeps the speed slider matched to the numeric box. Convert.ToInt32 rounds the decimal value,
    ''' and the assignment throws if the result lies outside the slider's Minimum..Maximum.
    ''' </summary>
    Private Sub numDesiredSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDesiredSpeed.ValueChanged
        numPPS.Value = Convert.ToInt32(numDesiredSpeed.Value)
    End Sub

    ''' <summary>
    ''' External-page counterpart of numDesiredSpeed_ValueChanged.
    ''' </summary>
    Private Sub numDesiredSpeed2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDesiredSpeed2.ValueChanged
        numPPS2.Value = Convert.ToInt32(numDesiredSpeed2.Value)
    End Sub

    ''' <summary>
    ''' Writes only the sleep bit (32), so every other bit of the stepper GPIO byte is sent as 0
    ''' from this page.
    ''' </summary>
    Private Sub chknSLEEP3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chknSLEEP3.CheckedChanged
        txtByte0.Text = Int2Hex(WRITE_GPIO_STEPPER)
        txtByte1.Text = Int2Hex(-chknSLEEP3.Checked * 32)
        txtByte2.Text = CStr(0)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Resends direction and resolution as soon as either changes. The payload is the same as the
    ''' MS_CONFIG_MSTEPS step in btnStartSteps2_Click.
    ''' </summary>
    Private Sub chkDIR2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDIR2.CheckedChanged, cmbResolution2.SelectedIndexChanged
        txtByte0.Text = MS_CONFIG_MSTEPS.ToString("X")
        txtByte1.Text = Int2Hex(-chkDIR2.Checked)
        txtByte2.Text = Int2Hex(cmbResolution2.SelectedIndex)
        txtByte3.Text = CStr(0)
        txtByte4.Text = CStr(0)
        Call btnSendCommand_Click_1(sender, e)
    End Sub
#End Region
#End Region

End Class
