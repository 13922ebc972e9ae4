' Moves the unit's settings between a .zee text file, the form and the connected unit's EEPROM,
' and polls the link state. Program and Read both stop Timer1, lock the UI with EnableAllFunctions
' and restart the timer on every exit path, so connection polling does not interleave with a
' transfer. Failures travel through the shared comErr flag, which is checked after each AVR_ or
' FT_ call, and GoTo labels send every path to the status-label and cleanup code. Timer1_Tick
' keeps ftConnectStatus and avrConnectStatus current, and the button handlers and the enabled
' state of the controls depend on them.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        ' CollectData runs before the emptiness check, and avrDataString is written verbatim with
        ' no header, so the file holds exactly the text that Open reads back into avrDataString.
        CollectData()

        ' In VB, comparing a String to Nothing is also true for "", so both an unset string and an
        ' empty one are refused here.
        If avrDataString = Nothing Then
            MsgBox("Nothing to save!", MsgBoxStyle.OkOnly, "Error!")
        Else

            With SaveFileDialog1
                .DefaultExt = "zee"
                .FileName = "*.zee"
                .Filter = "*.zee|*.zee"
                .FilterIndex = 1
                .InitialDirectory = ""
                .OverwritePrompt = True
                .Title = "Save zee File"
                .RestoreDirectory = True
            End With

            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                strFilename = SaveFileDialog1.FileName
                ' Append is False, so an existing file is overwritten; OverwritePrompt above has
                ' already asked the user.
                Dim writer As New StreamWriter(strFilename, False)
                writer.Write(avrDataString)
                writer.Close()
            End If

        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        ' Both strings are cleared before the dialog, so cancelling leaves avrDataString empty and
        ' the length check below exits without touching the form.
        avrDataString = ""
        flashDataString = ""
        OpenFileDialog1.FileName = "*.zee"

        With OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open zee File"
            .RestoreDirectory = True
        End With

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            strFilename = OpenFileDialog1.FileName
            Dim reader As New StreamReader(strFilename)
            avrDataString = reader.ReadToEnd
            reader.Close()
        End If

        If avrDataString.Length = 0 Then Exit Sub

        Dim dataPos As UInt32
        Dim dataLen As UInt32
        ' The position and length found for the "01:" marker select the substring that must equal
        ' the same identifier Timer1_Tick requires from a connected device; any other file is
        ' rejected before ShowDataString runs.
        dataPos = GetDataPosition(avrDataString, "01:", 0)
        dataLen = GetDataLength(avrDataString, dataPos)

        ' check chip version!!!
        If avrDataString.Substring(dataPos, dataLen) <> "PDCI-26V" Then
            MsgBox("Incompatible data!", MsgBoxStyle.OkOnly, "Error!")
            Exit Sub
        End If

        TabControl1.Enabled = True
        ShowDataString()
    End Sub

    Private Sub ButtonProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProgram.Click
        ' With no FT link the handler jumps to Finish, skipping EnableAllFunctions; Timer1 was
        ' never stopped, so re-enabling it there is harmless.
        If ftConnectStatus = 0 Then GoTo Finish
        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        CollectData()
        ' dataArray and dataArraySize are read right after this call; the loop writes entries 0 to
        ' dataArraySize - 1.
        ConvertAvrStringToEepData(avrDataString)

        LabelProgram.BackColor = Color.Khaki
        LabelProgram.Text = "programming"
        Application.DoEvents()

        ' The address is set once; each AVR_WriteEeprom call below passes only a data byte.
        AVR_SetAddress(&H7)
        Dim _StartAddress As UInt32
        _StartAddress = 0
        Do While _StartAddress < dataArraySize
            Application.DoEvents()

            AVR_WriteEeprom(dataArray(_StartAddress))
            If comErr = 1 Then GoTo ErrorHandler

            _StartAddress += 1
            ' VB "/" is floating division, and the result is rounded on assignment: with
            ' dataArraySize 842, after 421 bytes the bar shows 421 / 842 * 100 = 50, and after the
            ' last byte it shows 100.
            ProgressBar.Value = (_StartAddress / (dataArraySize) * 100)
        Loop

        LabelProgram.BackColor = Color.Gold
        LabelProgram.Text = "verifying"
        Application.DoEvents()

        Dim avrEepDataStringTemp As String
        ' Order matters here: dataArray is copied into writtenData before
        ' ConvertAvrStringToEepData refills dataArray from the read-back, so the copy keeps what
        ' was sent. writtenData(2048) has 2049 slots, and the copy needs dataArray to have at
        ' least 2048 entries.
        avrEepDataStringTemp = ConvertAvrEepDataToString(ReadAllEep(842))
        Dim writtenData(2048) As Byte
        For _StartAddress = 0 To 2047
            writtenData(_StartAddress) = dataArray(_StartAddress)
        Next
        ConvertAvrStringToEepData(avrEepDataStringTemp)

        ' Only the first dataArraySize bytes are compared; one mismatch sets comErr and skips
        ' AVR_ApplyNewSettings, so unverified data is never applied.
        For _StartAddress = 0 To dataArraySize - 1
            If writtenData(_StartAddress) <> dataArray(_StartAddress) Then
                comErr = 1
                GoTo ErrorHandler
            End If
        Next

        AVR_ApplyNewSettings()

' Both the success path and the error jumps reach this label. Only comErr values 0 and 1 change
' the label; any other value leaves it showing "verifying" or "programming".
ErrorHandler:
        If comErr = 0 Then
            LabelProgram.BackColor = Color.LightGreen
            LabelProgram.Text = "ok"
        End If
        If comErr = 1 Then
            LabelProgram.BackColor = Color.Salmon
            LabelProgram.Text = "error"
        End If

        EnableAllFunctions(True)
Finish:
        ProgressBar.Visible = False
        Timer1.Enabled = True
    End Sub

    Private Sub ButtonRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRead.Click
        If ftConnectStatus = 0 Then GoTo Finish
        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        LabelRead.BackColor = Color.Khaki
        LabelRead.Text = "reading"
        Application.DoEvents()
        ' The block is read twice and accepted only if both reads return the same string, which
        ' catches an unstable link without a second source of truth.
        avrEepDataString = ReadAllEep(842)
        If comErr = 1 Then GoTo ErrorHandler

        LabelRead.BackColor = Color.Gold
        LabelRead.Text = "verifying"
        Application.DoEvents()
        If avrEepDataString <> ReadAllEep(842) Then
            comErr = 1
        End If
        If comErr = 1 Then
            GoTo ErrorHandler
        End If

        LabelRead.BackColor = Color.LightGreen
        LabelRead.Text = "ok"
        ' avrDataString is replaced only after both reads agree; on error the data loaded earlier
        ' stays on the form.
        avrDataString = ConvertAvrEepDataToString(avrEepDataString)
        ShowDataString()
        ' This jump skips the error label so that a successful read does not recolour LabelRead.
        GoTo ReadDone

ErrorHandler:
        If comErr = 1 Then
            LabelRead.BackColor = Color.Salmon
            LabelRead.Text = "error"
        End If

ReadDone:
        EnableAllFunctions(True)
Finish:
        ProgressBar.Visible = False
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' ShowCount advances on each tick while either status label is coloured; on the tenth such
        ' tick both reset to "---" and grey, so a result stays visible for ten timer intervals.
        If LabelRead.BackColor <> Color.Gainsboro Or LabelProgram.BackColor <> Color.Gainsboro Then
            ShowCount += 1
        End If
        If ShowCount >= 10 Then
            LabelRead.Text = "---"
            LabelRead.BackColor = Color.Gainsboro
            LabelProgram.Text = "---"
            LabelProgram.BackColor = Color.Gainsboro
            ShowCount = 0
        End If

        If ftConnectStatus = 0 Then
            'check for connected ft chip
            AVR_FT_Connect()
            If comErr = 1 Then
                GoTo ErrorHandler
            Else
                AVR_SetRTS(0)
            End If
        Else
            ' Once connected, the link is checked by polling FT_GetStatus; a failure drops both
            ' statuses, and the next tick tries AVR_FT_Connect again.
            If FT_GetStatus(ftHandle, rxSize, txSize, bW) <> FT_STATUS.FT_OK Then
                ftConnectStatus = 0
                avrConnectStatus = 0
                GoTo ErrorHandler
            End If
        End If

        ' With CTS at 0 the unit counts as absent: a single null byte is written and the unit
        ' status is cleared.
        If AVR_GetCTS() = 0 Then
            'check for connected avr device
            FT_Write(ftHandle, vbNullChar, 1, bW)
            avrConnectStatus = 0
            GoTo ErrorHandler
        Else
            ' A unit that is already identified is not queried again; the jump only refreshes the
            ' display.
            If avrConnectStatus = 1 Then
                GoTo ErrorHandler
            End If
            ' Both FT buffers are purged before identification so stale bytes cannot be read as
            ' the reply; if the purge fails, the sub exits with the display unchanged.
            If FT_Purge(ftHandle, FT_PURGE_RX Or FT_PURGE_TX) <> FT_STATUS.FT_OK Then
                comErr = 1
                Exit Sub
            End If
            ' Controls stay locked while AVR_ReadDeviceIdent runs; the code after ErrorHandler
            ' then re-applies the Read and Program states from the identification result.
            EnableAllFunctions(False)
            AVR_ReadDeviceIdent()
            EnableAllFunctions(True)
            If comErr = 1 Then
                avrConnectStatus = 0
            Else
                avrConnectStatus = 1
            End If
        End If

ErrorHandler:
        If ftConnectStatus = 0 Then
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            TextBoxFTconnect.BackColor = Color.Salmon
            TextBoxFTconnect.Text = "not connected"
        End If
        If ftConnectStatus = 1 Then
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            TextBoxFTconnect.BackColor = Color.LightGreen
            TextBoxFTconnect.Text = "connected"
        End If

        If avrConnectStatus = 0 Then
            TextBoxAVRconnect.BackColor = Color.Salmon
            TextBoxAVRconnect.Text = "not connected"
            TextBoxSoftwareVer.BackColor = Color.Gainsboro
            TextBoxSoftwareVer.Text = ""
            ButtonRead.Enabled = False
            ButtonProgram.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            AvrDeviceVerTxt = ""
            AvrSoftwareVer = ""
        End If
        If avrConnectStatus = 1 Then
            TextBoxAVRconnect.BackColor = Color.SkyBlue

            ' Read, Program and the monitor menu are enabled only for the "PDCI-26V" identifier;
            ' any other connected unit shows "not supported".
            If AvrDeviceVerTxt = "PDCI-26V" Then
                TextBoxAVRconnect.Text = AvrDeviceVerTxt
                ButtonRead.Enabled = True
                ButtonProgram.Enabled = True
                ConnectToolStripMenuItem.Enabled = True
            End If
            If AvrDeviceVerTxt <> "PDCI-26V" Then
                TextBoxAVRconnect.Text = "not supported"
                ButtonRead.Enabled = False
                ButtonProgram.Enabled = False
                ConnectToolStripMenuItem.Enabled = False
            End If

            TextBoxSoftwareVer.BackColor = Color.SkyBlue
            TextBoxSoftwareVer.Text = AvrSoftwareVer

            ' The first two characters are converted to a number for the comparison, so
            ' AvrSoftwareVer must start with two digits. For example, "30" gives 30 < 31 and hides
            ' the gear-sensor controls with the Honda type forced on, while "31" leaves them as
            ' they are.
            If AvrSoftwareVer.Substring(0, 2) < 31 Then
                'honda gear sensor no longer use in v3.1
                Me.GearSensorTypeHonda.Checked = True
                Me.GearSensorTypeHonda.Visible = False
                Me.GearSensorSpeed.Visible = False
                Me.GroupBoxSpeedGearSensor.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the same six controls together. Enabling turns on Read and Program regardless of the
    ''' connection, and the next Timer1_Tick narrows them again from avrConnectStatus and the device
    ''' identifier.
    ''' </summary>
    Private Sub EnableAllFunctions(ByVal _Enable As Boolean)

        If _Enable = False Then
            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            AboutToolStripMenuItem.Enabled = False
        End If

        If _Enable = True Then
            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            ConnectToolStripMenuItem.Enabled = True
            AboutToolStripMenuItem.Enabled = True
        End If

    End Sub

    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        FormMonitor.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub


    Private Sub ButtonTestPvClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestPvClose.Click
        FormPvClose.Show()
    End Sub

    Private Sub ButtonTestPvOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestPvOpen.Click
        FormPvOpen.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonCalibrateTpsClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateTpsClose.Click
        FormCalibrateTpsClose.Show()
    End Sub

    Private Sub ButtonCalibrateTpsOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateTpsOpen.Click
        FormCalibrateTpsOpen.Show()
    End Sub

    ''' <summary>
    ''' CalibrateGear is shared state that must be set before FormCalibrateGears is shown; each of
    ''' the seven buttons differs only in the index it stores, from 0 to 6.
    ''' </summary>
    Private Sub ButtonCalibrateGear0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateGear0.Click
        CalibrateGear = 0
        FormCalibrateGears.Show()
    End Sub

    Private Sub ButtonCalibrateGear1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateGear1.Click
        CalibrateGear = 1
        FormCalibrateGears.Show()
    End Sub

    Private Sub ButtonCalibrateGear2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateGear2.Click
        CalibrateGear = 2
        FormCalibrateGears.Show()
    End Sub

    Private Sub ButtonCalibrateGear3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateGear3.Click
        CalibrateGear = 3
        FormCalibrateGears.Show()
    End Sub

    Private Sub ButtonCalibrateGear4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateGear4.Click
        CalibrateGear = 4
        FormCalibrateGears.Show()
    End Sub

    Private Sub ButtonCalibrateGear5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateGear5.Click
        CalibrateGear = 5
        FormCalibrateGears.Show()
    End Sub

    Private Sub ButtonCalibrateGear6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCalibrateGear6.Click
        CalibrateGear = 6
        FormCalibrateGears.Show()
    End Sub

End Class
