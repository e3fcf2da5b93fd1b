Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmWinApp
    Inherits System.Windows.Forms.Form

    'DRV8834
    '///DRV8834///
    ' /* *****************     DRV8834 Command List       ***************************/
    'Non-Motor Specific and  PIC16F1789/PWM
    Const DEVICE_CONFIG As Integer = 0 'Initialize EVB Settings
    Const WRITE_GPIO As Integer = 1 'Write Arbitrary GPIO or Control Lines
    Const DAC0_UPDATE As Integer = 2 'Update One DAC Channel
    Const DAC1_UPDATE As Integer = 3 'Update One DAC Channel
    Const ENABLE_PWM As Integer = 4 ' Enable PWM and Configure Frequency
    Const UPDATE_PWM As Integer = 5 'Immediate Duty Cycle Update

    ''' <summary>
    ''' At 6 this is the highest code in the first group, which stays below 16.
    ''' </summary>
    Const PULSE_STEP As Integer = 6 'Send a single Step Pulse

    'Stepper Motor/MSP430
    Const STEPPER_START As Integer = 16 'Start Stepper Motor
    ''' <summary>
    ''' The stepper group runs from 16 to 22, or 0x10 to 0x16, so bit 4 sets its codes apart from
    ''' the first group's 0 to 6.
    ''' </summary>
    Const STEPPER_STOP As Integer = 17 'Immediate Stepper Stop
    Const STEPPER_SPEED As Integer = 18 'Immediate Stepper Speed Update

    Const MOVE_STEPS As Integer = 19 'Stepper Motor X Steps
    Const STEPPER_CONFIG As Integer = 20 'Stepper Motor Objects Config
    Const CONFIG_STEPS As Integer = 21 'Stepper Motor Control Lines Config
    Const WRITE_GPIO_STEPPER As Integer = 22 'Write Arbitrary GPIO Bits

    ''' <summary>
    ''' The Mslice2 codes copy the stepper list one group of 16 higher, with the same offsets. START
    ''' is 16 or 32 plus 0, STOP plus 1, SPEED plus 2, MOVE plus 3, CONFIG plus 4 and CONFIG_STEPS
    ''' plus 5, so 21 pairs with 37.
    ''' </summary>
    Const MS_STEPPER_START As Integer = 32 'Start StepperMslice2 Motor
    Const MS_STEPPER_STOP As Integer = 33 'Immediate StepperMslice2 Stop
    Const MS_STEPPER_SPEED As Integer = 34 'Immediate StepperMslice2 Speed Update
    Const MS_MOVE_STEPS As Integer = 35 'Stepper MXslice2 Motor X Steps
    Const MS_STEPPER_CONFIG As Integer = 36 'Stepper Mslice2 Motor Objects Config

    Const MS_CONFIG_STEPS As Integer = 37
    ''' <summary>
    ''' At 38 this code has no stepper counterpart, since 16 plus 6 is WRITE_GPIO_STEPPER.
    ''' </summary>
    Const MS_CONFIG_MSTEPS As Integer = 38 'Stepper Mslice2 Mstep mode config


    Const Rsense As Double = 0.2 'sense resistor value
    ''' <summary>
    ''' Five bytes, indices 0 to 4, one for each of the boxes txtByte0 to txtByte4. All start at
    ''' zero.
    ''' </summary>
    Private newMsg() As Byte = {0, 0, 0, 0, 0} ' {0x00, 0x00, 0x00, 0x00,  0x00};
    ''' <summary>
    ''' buffer(2) sets an upper bound of 2 in Visual Basic, so it holds three bytes, indices 0 to 2,
    ''' not two.
    ''' </summary>
    Private buffer(2) As Byte  '{0x00, 0x00, 0x00};

    ''' <summary>
    ''' This starts False, the Boolean field default.
    ''' </summary>
    Private InitComplete As Boolean
    ''' <summary>
    ''' This also starts False until it is set.
    ''' </summary>
    Private CommError As Boolean 'communication error status

    ''' <summary>
    ''' Field initializers such as newMsg run before this body, so both byte arrays exist by the
    ''' time InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when disposing the components throws, so the
        ' form's own resources are still released.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. components stays Nothing if the designer created no
            ' component that needs it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnMoveSteps As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents numStepsToStop As System.Windows.Forms.NumericUpDown
    Friend WithEvents numNumberSteps As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDesiredSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPPS As System.Windows.Forms.TrackBar
    Friend WithEvents btnUpdateSpeed As System.Windows.Forms.Button
    Friend WithEvents btnStartSteps As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Accela As System.Windows.Forms.Label
    Friend WithEvents numStartingSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numAccelRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpControlLines2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkNENABLE As System.Windows.Forms.CheckBox
    Friend WithEvents chkDECAYA2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkNSLEEP2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDIR As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrentA2 As System.Windows.Forms.Label
    Friend WithEvents lblChoppingCurrentA2 As System.Windows.Forms.Label
    Friend WithEvents lblVREFA2 As System.Windows.Forms.Label
    Friend WithEvents trkVREFA2 As System.Windows.Forms.TrackBar
    Friend WithEvents cmbResolution As System.Windows.Forms.ComboBox
    Friend WithEvents grpControlLines As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMoveSteps2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents numStepsToStop2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numNumberSteps2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDesiredSpeed2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPPS2 As System.Windows.Forms.TrackBar
    Friend WithEvents btnUpdateSpeed2 As System.Windows.Forms.Button
    Friend WithEvents btnStartSteps2 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numStartingSpeed2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numAccelRate2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numStoppingSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numStoppingSpeed2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbResolution2 As System.Windows.Forms.ComboBox
    Friend WithEvents chknSLEEP3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDIR2 As System.Windows.Forms.CheckBox

End Class
