''' <summary>
''' The live monitor and the gear calibrations, talking to the unit stand-in through the
''' program's AVR_* protocol.
''' </summary>
Public Class UnitLinkTests
    Implements IDisposable

    Private ReadOnly form As Form1

    Public Sub New()
        Fresh()
        ' The connection is made before Form1 exists, so the dialogs below can reach the unit
        ' without waiting for a Timer1 tick.
        AVR_FT_Connect()
        form = DalveLin.My.MyProject.Forms.Form1
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Fresh()
    End Sub

    <Fact>
    Public Sub MonitorShowsLiveDataAndGivesUpWhenUnitIsGone()
        ' Live data in the layout the monitor is expected to read: word 0 is the rpm, word 2 is
        ' the angle times ten (125 shows as 12.5), byte 5 is the throttle percent, byte 8 is the
        ' gear and byte 13 is the rev limit flag.
        SetLiveWord(0, 5000)
        SetLiveWord(2, 125)
        IgnitionUnit.Live(5) = 40
        IgnitionUnit.Live(8) = 3
        IgnitionUnit.Live(13) = 1
        Dim monitor = DalveLin.My.MyProject.Forms.FormMonitor
        monitor.Show()
        Assert.True(Pump(Function() monitor.LabelRpm.Text = "5000"))
        Assert.Equal({"12.5", "40%", "3", "REV LIMIT"},
                     {monitor.LabelIgnAngle.Text, monitor.LabelTps.Text, monitor.LabelGear.Text, monitor.LabelRevLimit.Text})
        Assert.False(form.Enabled)

        ' Detaching the unit makes the monitor's polling fail. The monitor then closes itself and
        ' hands control back to Form1 and its Timer1.
        IgnitionUnit.Attached = False
        Assert.True(Pump(Function() monitor.IsDisposed))
        Assert.True(form.Enabled)
        Assert.True(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub GearCalibrationChecksAndStoresEachGear()
        ' Gears 0 to 6 go through the same dialog, with CalibrateGear choosing the field and the
        ' EEPROM word: gear n writes bytes 607 + 2n and 608 + 2n.
        For gear As Integer = 0 To 6
            Dim field = CType(form.Controls.Find("Gear" & gear, True).Single(), NumericUpDown)
            field.Value = 500
            form.CalibrateGear = CByte(gear)
            ' Against the field's 500, a reading of 515 shows Calibration OK and 516 shows
            ' Calibrate, which pins the limit between 15 and 16 away.
            SetLiveWord(17, 515)
            Dim dialog = DalveLin.My.MyProject.Forms.FormCalibrateGears
            dialog.Show()
            ' Opening the gear position dialog has already written 0 to EEPROM byte 826.
            Assert.Equal(0, IgnitionUnit.Eeprom(826))
            Assert.True(Pump(Function() dialog.LabelStatus.Text = "Calibration OK"))
            SetLiveWord(17, 516)
            Assert.True(Pump(Function() dialog.LabelStatus.Text = "Calibrate"))
            ' OK is still accepted after the status falls back to Calibrate. It stores 516, which
            ' is &H204, in the field and as 4, 2 in the EEPROM.
            dialog.ButtonOk.PerformClick()
            Assert.True(dialog.IsDisposed)
            Assert.Equal(516D, field.Value)
            Assert.Equal({4, 2}, {IgnitionUnit.Eeprom(607 + 2 * gear), IgnitionUnit.Eeprom(608 + 2 * gear)}.Select(Function(b) CInt(b)))
        Next
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub SpeedGearCalibrationChecksAndStoresEachGear()
        For gear As Integer = 1 To 6
            Dim field = CType(form.Controls.Find("SpeedGear" & gear, True).Single(), NumericUpDown)
            Dim positionField = CType(form.Controls.Find("Gear" & gear, True).Single(), NumericUpDown)
            Dim position = positionField.Value
            field.Value = 300
            form.CalibrateGear = CByte(gear)
            ' Against 300, a reading of 304 shows Calibration OK and 305 shows Calibrate. OK
            ' stores 305, which is &H131, as &H31, 1 at 829 + 2(n - 1), while the Gear n position
            ' field must keep its value.
            SetLiveWord(17, 304)
            Dim dialog = DalveLin.My.MyProject.Forms.FormCalibrateSpeedGears
            dialog.Show()
            ' The speed dialog writes 1 to byte 826, where the gear position dialog writes 0.
            Assert.Equal(1, IgnitionUnit.Eeprom(826))
            Assert.True(Pump(Function() dialog.LabelStatus.Text = "Calibration OK"))
            SetLiveWord(17, 305)
            Assert.True(Pump(Function() dialog.LabelStatus.Text = "Calibrate"))
            dialog.ButtonOk.PerformClick()
            Assert.Equal(305D, field.Value)
            Assert.Equal(position, positionField.Value)
            Assert.Equal({&H31, 1}, {IgnitionUnit.Eeprom(829 + 2 * (gear - 1)), IgnitionUnit.Eeprom(830 + 2 * (gear - 1))}.Select(Function(b) CInt(b)))
        Next
    End Sub

    <Fact>
    Public Sub DetachedUnitIsAComErrorThatClosesTheDialog()
        IgnitionUnit.Attached = False
        Dim dialog = DalveLin.My.MyProject.Forms.FormCalibrateGears
        ' Form1's Timer1 runs again once the dialog is closed, and its next tick sets comErr anew.
        Dim errorAtClose As Integer
        AddHandler dialog.FormClosed, Sub() errorAtClose = comErr
        dialog.Show()
        Assert.True(Pump(Function() dialog.IsDisposed))
        Assert.Equal(1, errorAtClose)
        Assert.True(form.Enabled)
        ' Byte 826 keeps &HFF rather than the 0 that a connected gear dialog writes.
        Assert.Equal(&HFF, IgnitionUnit.Eeprom(826))
    End Sub
End Class
