<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The class carries DesignerGenerated, so the Windows Forms designer rewrites these
    ''' declarations. Rename or retype a control through the designer so that the field and the
    ''' designer's setup of it stay in step.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Advance, Advance1 and Advance2 are three distinct controls. Changing one does not change the
    ''' others.
    ''' </summary>
    Friend WithEvents Advance1 As NumericUpDown
    ''' <summary>
    ''' There is one polarity flag per power jet. Each is a separate CheckBox, so inverting one
    ''' leaves the other unchanged.
    ''' </summary>
    Friend WithEvents Pj1InvertPolarity As CheckBox
    Friend WithEvents Pj2InvertPolarity As CheckBox
    Friend WithEvents Label388 As Label
    ''' <summary>
    ''' PulsesPerRev, NrPickups and WheelSize are three separate NumericUpDowns. Each keeps its own
    ''' range.
    ''' </summary>
    Friend WithEvents PulsesPerRev As NumericUpDown
    Friend WithEvents GroupBoxHondaGearSensor As GroupBox
    ''' <summary>
    ''' These are CheckBoxes, not RadioButtons. Nothing in the controls stops GearSensorSpeed and
    ''' GearSensorTypeHonda from both being checked or both being cleared, so code that picks one
    ''' sensor type must decide what those two states mean.
    ''' </summary>
    Friend WithEvents GearSensorSpeed As CheckBox
    Friend WithEvents GearSensorTypeHonda As CheckBox
    Friend WithEvents GroupBoxSpeedGearSensor As GroupBox
    Friend WithEvents Label390 As Label
    Friend WithEvents ButtonCalibrateSpeedGear3 As Button
    ''' <summary>
    ''' SpeedGear1 to SpeedGear6 and their ButtonCalibrateSpeedGearN buttons are declared in mixed
    ''' order. Pair each button with its value by the digit in the name.
    ''' </summary>
    Friend WithEvents SpeedGear3 As NumericUpDown
    Friend WithEvents ButtonCalibrateSpeedGear6 As Button
    Friend WithEvents SpeedGear4 As NumericUpDown
    Friend WithEvents ButtonCalibrateSpeedGear2 As Button
    Friend WithEvents Label391 As Label
    Friend WithEvents Label392 As Label
    Friend WithEvents Label393 As Label
    Friend WithEvents SpeedGear6 As NumericUpDown
    Friend WithEvents ButtonCalibrateSpeedGear4 As Button
    Friend WithEvents SpeedGear1 As NumericUpDown
    Friend WithEvents SpeedGear2 As NumericUpDown
    Friend WithEvents ButtonCalibrateSpeedGear5 As Button
    Friend WithEvents SpeedGear5 As NumericUpDown
    Friend WithEvents Label394 As Label
    Friend WithEvents ButtonCalibrateSpeedGear1 As Button
    Friend WithEvents Label395 As Label
    Friend WithEvents Label389 As Label
    Friend WithEvents WheelSize As NumericUpDown
    Friend WithEvents Label396 As Label
    Friend WithEvents NrPickups As NumericUpDown

    'Filename
    Dim strFilename As String
    'Variable to write data to ftdi
    Dim data As UInt32
    'Variable to read bytes written
    Dim bW As UInteger
    'Hold counter
    Dim cnt As Byte
    'Variable to hold rx data
    Dim rxData() As Byte
    'Variable to hold the amount of bytes in rx buffer
    Dim rxSize As UInteger
    'Variable to hold the amount of bytes in tx buffer
    Dim txSize As UInteger
    'Hold usb status
    Dim ftStatus As Byte
    'Hold connection timer
    Dim ConnectTimerCnt As Byte
    'Calibrate gear pointer
    Public CalibrateGear As Byte
End Class
