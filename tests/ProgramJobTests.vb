''' <summary>
''' Every job from the program's start: Form1 as the program shows it, its Timer1 polling the
''' unit stand-in, and its buttons and menus.
''' </summary>
Public Class ProgramJobTests
    Implements IDisposable

    ''' <summary>
    ''' The constructor calls Fresh before taking this instance, so no window or connection counter
    ''' from an earlier test is left over.
    ''' </summary>
    Private ReadOnly form As Form1

    Public Sub New()
        Fresh()
        form = DalveLin.My.MyProject.Forms.Form1
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Fresh()
    End Sub

    Private Sub Connect()
        ' One Timer1 tick performs the connection poll. PDCI-26V in the unit box is what the first
        ' InlineData row of ConnectionStatusFollowsAdapterAndUnit expects for a usable unit.
        Assert.True(Tick(form))
        Assert.Equal("PDCI-26V", form.TextBoxAVRconnect.Text)
    End Sub

    ''' <summary>
    ''' Connects, and puts the form's settings with static angle 12.5 and rev limit 12000 into the
    ''' unit's EEPROM; avrDataString keeps them as text.
    ''' </summary>
    Private Sub UnitHolds12Point5And12000()
        Connect()
        form.StaticAngle.Value = 12.5D
        form.RevLimit.Value = 12000
        ' CollectData turns the form into avrDataString, and ConvertAvrStringToEepData turns that
        ' text into dataArray. Its 835 bytes go into the EEPROM at offset 7, so dataArray(2) lands
        ' at EEPROM byte 9.
        CollectData()
        ConvertAvrStringToEepData(avrDataString)
        Array.Copy(dataArray, 0, IgnitionUnit.Eeprom, 7, 835)
    End Sub

    ''' <summary>
    ''' Picks a File menu item and answers its file dialog with the path.
    ''' </summary>
    Private Shared Sub Choose(ByVal item As ToolStripMenuItem, ByVal file As String)
        ' While the Dialogs scope is open, the file dialog raised by the click is answered with
        ' the given path.
        Using New Dialogs(Dialogs.FileName(file))
            item.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' An adapter and a unit of type 311 give a usable connection. An adapter without a unit, or no
    ''' adapter at all, leave the unit not connected with no version shown. Type 304 connects but
    ''' reports not supported: it shows version 31 yet keeps Read, Program and the Connect menu
    ''' disabled.
    ''' </summary>
    <Theory>
    <InlineData(True, True, 311, "connected", "PDCI-26V", "31", True)>
    <InlineData(True, False, 311, "connected", "not connected", "", False)>
    <InlineData(False, True, 311, "not connected", "not connected", "", False)>
    <InlineData(True, True, 304, "connected", "not supported", "31", False)>
    Public Sub ConnectionStatusFollowsAdapterAndUnit(ByVal adapter As Boolean, ByVal attached As Boolean, ByVal type As Integer,
            ByVal adapterText As String, ByVal unitText As String, ByVal software As String, ByVal usable As Boolean)
        IgnitionUnit.AdapterPlugged = adapter
        IgnitionUnit.Attached = attached
        IgnitionUnit.DeviceType = type
        Assert.True(Tick(form))
        Assert.Equal({adapterText, unitText, software},
                     {form.TextBoxFTconnect.Text, form.TextBoxAVRconnect.Text, form.TextBoxSoftwareVer.Text})
        Assert.Equal({usable, usable, usable},
                     {form.ButtonRead.Enabled, form.ButtonProgram.Enabled, form.ConnectToolStripMenuItem.Enabled})
        ' The tab pages and the File menu depend on the adapter alone, unlike the three controls
        ' checked above.
        Assert.Equal({adapter, adapter}, {form.TabControl1.Enabled, form.FileToolStripMenuItem.Enabled})
    End Sub

    <Fact>
    Public Sub SoftwareBelow31ForcesTheGearPositionSensor()
        IgnitionUnit.SoftwareVersion = 30
        ' The speed sensor is checked before the tick so the tick has to undo it. With version 30
        ' the tick selects the gear position sensor and hides the whole sensor choice.
        form.GearSensorSpeed.Checked = True
        Assert.True(Tick(form))
        Assert.True(form.GearSensorTypeHonda.Checked)
        Assert.Equal({False, False, False},
                     {form.GearSensorTypeHonda.Visible, form.GearSensorSpeed.Visible, form.GroupBoxSpeedGearSensor.Visible})
    End Sub

    <Fact>
    Public Sub ReadShowsTheUnitsSettings()
        UnitHolds12Point5And12000()
        ' These values are changed after the unit received 12.5 and 12000, so the values checked
        ' after Read can only come from the unit.
        form.StaticAngle.Value = 20
        form.RevLimit.Value = 1500

        form.ButtonRead.PerformClick()
        Assert.Equal("ok", form.LabelRead.Text)
        Assert.Equal({12.5D, 12000D}, {form.StaticAngle.Value, form.RevLimit.Value})

        ' With the unit detached, the same button reports error instead of ok.
        IgnitionUnit.Attached = False
        form.ButtonRead.PerformClick()
        Assert.Equal("error", form.LabelRead.Text)
    End Sub

    <Fact>
    Public Sub ProgramWritesVerifiesAndAppliesTheSettings()
        Connect()
        form.StaticAngle.Value = 12.5D
        form.RevLimit.Value = 12000
        form.ButtonProgram.PerformClick()
        Assert.Equal("ok", form.LabelProgram.Text)
        ' With the offset of 7, EEPROM bytes 9 to 11 hold dataArray(2) to dataArray(4). &H7D, 0 is
        ' the word 125, low byte first, which is the static angle 12.5 times ten, as in the image
        ' SettingsTextTests builds from the same values.
        Assert.Equal({&H7D, 0, 120}, IgnitionUnit.Eeprom.Skip(9).Take(3).Select(Function(b) CInt(b)))
        Assert.Equal(1, IgnitionUnit.Applied)
    End Sub

    <Fact>
    Public Sub SaveAndOpenKeepTheSettingsInAZeeFile()
        Connect()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".zee")
        form.StaticAngle.Value = 12.5D
        Choose(form.SaveToolStripMenuItem1, file)
        ' The saved text holds one tagged line per setting, here tag 05 for the static angle.
        Assert.Contains("05: 12.5 <static angle>", IO.File.ReadAllText(file))

        form.StaticAngle.Value = 20
        Choose(form.OpenToolStripMenuItem, file)
        Assert.Equal(12.5D, form.StaticAngle.Value)

        ' Changing the device line from PDCI-26V to PDCI-13V is what makes the file incompatible.
        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("01: PDCI-26V", "01: PDCI-13V"))
        form.StaticAngle.Value = 20
        ' The first answer fills in the file dialog and the second closes the message box that
        ' follows, whose text Seen records.
        Dim answers As New Queue(Of Action(Of Form))({Dialogs.FileName(file), Sub(dialog) dialog.Close()})
        Using dialogs As New Dialogs(Sub(dialog) answers.Dequeue()(dialog))
            form.OpenToolStripMenuItem.PerformClick()
            Assert.Equal("Error!: Incompatible data!", dialogs.Seen.Last())
        End Using
        ' The rejected file leaves the form unchanged, so the angle set before opening stays 20.
        Assert.Equal(20D, form.StaticAngle.Value)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SaveWritesWhatTheLastOpenOrReadShows()
        UnitHolds12Point5And12000()
        Dim a, b, saved, again As String
        a = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".zee")
        b = a & ".b.zee" : saved = a & ".saved.zee" : again = a & ".again.zee"
        ' Both files are the unit's own text with only the angle and rev limit lines changed, so
        ' they stay compatible with the connected PDCI-26V.
        IO.File.WriteAllText(a, avrDataString.Replace("05: 12.5 <", "05: 20 <").Replace("06: 12000 <", "06: 9000 <"))
        IO.File.WriteAllText(b, avrDataString.Replace("05: 12.5 <", "05: 15.5 <").Replace("06: 12000 <", "06: 11000 <"))

        Choose(form.OpenToolStripMenuItem, a)
        ' Opening a and then b shows that Save writes the latest opened values, 15.5 and 11000,
        ' not the first file's 20 and 9000.
        Choose(form.OpenToolStripMenuItem, b)
        Choose(form.SaveToolStripMenuItem1, saved)
        Assert.Contains("05: 15.5 <static angle>", IO.File.ReadAllText(saved))
        Assert.Contains("06: 11000 <rev limit>", IO.File.ReadAllText(saved))

        ' A Read after those opens replaces their values with the unit's 12.5 and 12000, and the
        ' next Save follows the Read.
        form.ButtonRead.PerformClick()
        Choose(form.SaveToolStripMenuItem1, again)
        Assert.Contains("05: 12.5 <static angle>", IO.File.ReadAllText(again))
        Assert.Contains("06: 12000 <rev limit>", IO.File.ReadAllText(again))
        For Each file In {a, b, saved, again}
            IO.File.Delete(file)
        Next
    End Sub

    <Fact>
    Public Sub MenusOpenTheMonitorAndTheAboutWindow()
        Connect()
        ' The monitor is closed once by its Exit button and once by Close. Either way, Form1 and
        ' its Timer1 must be running again afterwards.
        form.ConnectToolStripMenuItem.PerformClick()
        Assert.True(DalveLin.My.MyProject.Forms.FormMonitor.Visible)
        DalveLin.My.MyProject.Forms.FormMonitor.Button_Exit.PerformClick()
        form.ConnectToolStripMenuItem.PerformClick()
        DalveLin.My.MyProject.Forms.FormMonitor.Close()
        Assert.True(form.Enabled AndAlso form.Timer1.Enabled)
        form.AboutToolStripMenuItem.PerformClick()
        Dim about = DalveLin.My.MyProject.Forms.FormAbout
        Assert.True(about.Visible)
        Assert.Equal(New Size(200, 105), about.PictureBox1.Image.Size)
        about.Close()
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub GearButtonsOpenTheirCalibrations()
        Connect()
        ' Gear 2 opens the gear position calibration, whose label names the gear to shift into.
        Press(form.ButtonCalibrateGear2)
        Dim gears = DalveLin.My.MyProject.Forms.FormCalibrateGears
        Assert.Equal({"True", "Shift in 2nd gear !"}, {gears.Visible.ToString(), gears.Label1.Text})
        gears.ButtonCancel.PerformClick()

        ' The speed calibration buttons sit in the speed group box, which is enabled only while
        ' the speed sensor is chosen.
        form.GearSensorSpeed.Checked = True
        Press(form.ButtonCalibrateSpeedGear5)
        Dim speedGears = DalveLin.My.MyProject.Forms.FormCalibrateSpeedGears
        Assert.Equal({"True", "Shift in 5th gear !"}, {speedGears.Visible.ToString(), speedGears.Label1.Text})
        speedGears.ButtonCancel.PerformClick()
        Assert.True(form.Enabled)
    End Sub

    <Theory>
    <InlineData(True, 467)>
    <InlineData(False, 469)>
    Public Sub TpsCalibrationStoresTheThrottleReading(ByVal closed As Boolean, ByVal address As Integer)
        Connect()
        ' Live word 19 carries the throttle reading. 612 is &H264, so the EEPROM is expected to
        ' hold &H64, 2, low byte first.
        SetLiveWord(19, 612)
        Press(If(closed, form.ButtonCalibrateTpsClose, form.ButtonCalibrateTpsOpen))
        Dim dialog As Form = If(closed, CType(DalveLin.My.MyProject.Forms.FormCalibrateTpsClose, Form), DalveLin.My.MyProject.Forms.FormCalibrateTpsOpen)
        ' Form1 stays disabled while the calibration dialog is open and is enabled again once OK
        ' closes it.
        Assert.False(form.Enabled)
        ' The label is refreshed from the unit, so messages are pumped until it shows 612.
        Assert.True(Pump(Function() dialog.Controls("LabelTps").Text = "612"))
        CType(dialog.Controls("ButtonOk"), Button).PerformClick()
        Assert.True(dialog.IsDisposed)
        Assert.Equal(612D, If(closed, form.TpsClose, form.TpsOpen).Value)
        Assert.Equal({&H64, 2}, IgnitionUnit.Eeprom.Skip(address).Take(2).Select(Function(b) CInt(b)))
        Assert.Equal(1, IgnitionUnit.Applied)
        Assert.True(form.Enabled)
    End Sub

    <Theory>
    <InlineData(True, 622)>
    <InlineData(False, 624)>
    Public Sub PvTestDrivesTheValveAndChecksItsPosition(ByVal closed As Boolean, ByVal address As Integer)
        Connect()
        ' With deviation 5 and position 300, the reading 305 lies inside the band and shows Test
        ' OK, while 306 lies outside and shows Error. 300 is &H12C, so it is stored as &H2C, 1.
        form.Deviation.Value = 5
        Dim position = If(closed, form.ClosePosition, form.OpenPosition)
        position.Value = 300
        SetLiveWord(21, 305)
        Press(If(closed, form.ButtonTestPvClose, form.ButtonTestPvOpen))
        Dim dialog As Form = If(closed, CType(DalveLin.My.MyProject.Forms.FormPvClose, Form), DalveLin.My.MyProject.Forms.FormPvOpen)
        Dim status = dialog.Controls("LabelStatus")
        ' The position is already written and applied by the time Press returns, before any status
        ' is pumped.
        Assert.Equal({&H2C, 1}, IgnitionUnit.Eeprom.Skip(address).Take(2).Select(Function(b) CInt(b)))
        Assert.Equal(1, IgnitionUnit.Applied)
        Assert.True(Pump(Function() status.Text = "Test OK"))
        SetLiveWord(21, 306)
        Assert.True(Pump(Function() status.Text = "Error"))
        CType(dialog.Controls("ButtonClose"), Button).PerformClick()
        Assert.True(form.Enabled)
    End Sub
End Class
