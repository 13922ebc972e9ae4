''' <summary>
''' Power valve test, close position: the unit drives the valve to Form1.ClosePosition and the dialog
''' shows where it stands.
''' </summary>
Public Class FormPvClose

    'the setting under test and its EEPROM address; FormPvOpen overrides both
    Protected Overridable Function Setting() As NumericUpDown
        Return Form1.ClosePosition
    End Function

    Protected Overridable Function Address() As Integer
        Return 622
    End Function

    Private Sub FormPvClose_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 and its polling stay off while the dialog talks to the unit; Closing restores both.
        Form1.Timer1.Enabled = False
        Form1.Enabled = False
        Timer1.Enabled = True

        ' The position under test goes to the unit's setting at Address() (row 32 here), low
        ' byte first, and the unit takes it up.
        Dim tmp As Integer = Setting().Value
        AVR_SetAddress(Address())
        AVR_WriteEeprom(CByte(tmp And 255))
        AVR_WriteEeprom(CByte((tmp And 65280) >> 8))
        AVR_ApplyNewSettings()
    End Sub

    Private Sub FormPvClose_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closing
        Form1.Timer1.Enabled = True
        Form1.Enabled = True
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        ' The valve's 16-bit position is live data at 21 and 22, low byte first.
        AVR_SetAddress(21)
        If comErr = 1 Then GoTo CloseForm
        Dim tmp As String = Avr_ReadData()
        If comErr = 1 Then GoTo CloseForm
        tmp = tmp & Avr_ReadData()
        If comErr = 1 Then GoTo CloseForm
        Dim position As Integer = Convert16StrToDec(tmp)
        LabelPosition.Text = position

        If Math.Abs(position - Setting().Value) > Form1.Deviation.Value Then
            LabelStatus.BackColor = Color.Salmon
            LabelStatus.Text = "Error"
        Else
            LabelStatus.BackColor = Color.LightGreen
            LabelStatus.Text = "Test OK"
        End If
        Timer1.Enabled = True
        Exit Sub

CloseForm:
        Close()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Close()
    End Sub
End Class
