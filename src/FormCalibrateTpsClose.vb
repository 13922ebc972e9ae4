''' <summary>
''' Throttle sensor calibration, throttle closed: the live reading becomes Form1.TpsClose and the
''' unit's setting at EEPROM 467 (row 17).
''' </summary>
Public Class FormCalibrateTpsClose

    'the setting under test and its EEPROM address; FormCalibrateTpsOpen overrides both
    Protected Overridable Function Setting() As NumericUpDown
        Return Form1.TpsClose
    End Function

    Protected Overridable Function Address() As Integer
        Return 467
    End Function

    Private Sub FormCalibrateTpsClose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 and its polling stay off while the dialog talks to the unit; Closing restores both.
        Form1.Timer1.Enabled = False
        Form1.Enabled = False
        Timer1.Enabled = True
    End Sub

    Private Sub FormCalibrateTpsClose_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closing
        Form1.Timer1.Enabled = True
        Form1.Enabled = True
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        ' The throttle sensor's 16-bit reading is live data at 19 and 20, low byte first.
        AVR_SetAddress(19)
        If comErr = 1 Then GoTo CloseForm
        Dim tmp As String = Avr_ReadData()
        If comErr = 1 Then GoTo CloseForm
        tmp = tmp & Avr_ReadData()
        If comErr = 1 Then GoTo CloseForm
        LabelTps.Text = Convert16StrToDec(tmp)
        Timer1.Enabled = True
        Exit Sub

CloseForm:
        Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Dim tmp As Integer = LabelTps.Text
        Setting().Value = tmp
        AVR_SetAddress(Address())
        If comErr = 1 Then GoTo CloseForm
        AVR_WriteEeprom(CByte(tmp And 255))
        If comErr = 1 Then GoTo CloseForm
        AVR_WriteEeprom(CByte((tmp And 65280) >> 8))
        If comErr = 1 Then GoTo CloseForm
        AVR_ApplyNewSettings()

CloseForm:
        Close()
    End Sub
End Class
