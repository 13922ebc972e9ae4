''' <summary>
''' Lets the user calibrate the gear sensor value for the gear selected in Form1.CalibrateGear (0
''' for neutral, 1–6 for gears), while Form1 is locked. On load it disables Form1 and its timer,
''' shows which gear to engage, writes 0 to EEPROM address 826 and applies the settings. Timer1 then
''' polls the device and compares the live reading with the value stored in Form1's matching Gear
''' control. ButtonOk copies the live reading into that control and writes it to the device as two
''' bytes. Every exit path calls Close, so the Closing handler restores Form1 and its timer, and any
''' communication error (comErr = 1) closes the form.
''' </summary>
Public Class FormCalibrateGears
    Private Sub FormCalibrateGears_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Form1 and its timer stay disabled for the whole calibration so the two forms do not poll
        ' the device at the same time. The Closing handler turns them back on.
        Form1.Timer1.Enabled = False
        Form1.Enabled = False
        Timer1.Enabled = True

        ' Only values 0 to 6 set a prompt. Any other value leaves Label1 with its designer text.
        If Form1.CalibrateGear = 0 Then
            Label1.Text = "Shift in neutral !"
        End If
        If Form1.CalibrateGear = 1 Then
            Label1.Text = "Shift in 1st gear !"
        End If
        If Form1.CalibrateGear = 2 Then
            Label1.Text = "Shift in 2nd gear !"
        End If
        If Form1.CalibrateGear = 3 Then
            Label1.Text = "Shift in 3rd gear !"
        End If
        If Form1.CalibrateGear = 4 Then
            Label1.Text = "Shift in 4th gear !"
        End If
        If Form1.CalibrateGear = 5 Then
            Label1.Text = "Shift in 5th gear !"
        End If
        If Form1.CalibrateGear = 6 Then
            Label1.Text = "Shift in 6th gear !"
        End If

        ' Unlike the other device calls in this form, this write and apply are not followed by a
        ' comErr check.
        AVR_SetAddress(826)
        AVR_WriteEeprom(0)
        AVR_ApplyNewSettings()

    End Sub
    Private Sub FormCalibrateGears_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closing
        Form1.Timer1.Enabled = True
        Form1.Enabled = True
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped before the serial reads so a slow read cannot overlap the next
        ' tick. It is re-armed only after a full pass succeeds.
        Timer1.Enabled = False

        ' The value read from address 0 is overwritten by the next read and is never used.
        AVR_SetAddress(0)
        If comErr = 1 Then
            GoTo CloseForm
        End If
        Dim tmp As String = Avr_ReadData()
        If comErr = 1 Then
            GoTo CloseForm
        End If
        ' Two reads follow this one address setting and are joined into one string, with the first
        ' read at the front.
        AVR_SetAddress(17)
        If comErr = 1 Then
            GoTo CloseForm
        End If
        tmp = Avr_ReadData()
        If comErr = 1 Then
            GoTo CloseForm
        End If
        tmp = tmp & Avr_ReadData()
        If comErr = 1 Then
            GoTo CloseForm
        End If
        ' LabelGear holds the converted reading both for the comparison below and for ButtonOk,
        ' which saves it.
        Dim tmpnum As String = Convert16StrToDec(tmp)
        LabelGear.Text = tmpnum

        ' A reading passes when it is within 15 of the stored value, inclusive. For example,
        ' stored 500 and reading 520 gives -20, so the status is "Calibrate". A reading of 515
        ' gives -15, so the status is "Calibration OK". LabelGear.Text is implicitly converted to
        ' a number for the subtraction.
        If Form1.CalibrateGear = 0 Then
            If ((Convert.ToDouble(Form1.Gear0.Value) - LabelGear.Text > 15) Or (Convert.ToDouble(Form1.Gear0.Value) - LabelGear.Text < -15)) Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 1 Then
            If ((Convert.ToDouble(Form1.Gear1.Value) - LabelGear.Text > 15) Or (Convert.ToDouble(Form1.Gear1.Value) - LabelGear.Text < -15)) Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 2 Then
            If ((Convert.ToDouble(Form1.Gear2.Value) - LabelGear.Text > 15) Or (Convert.ToDouble(Form1.Gear2.Value) - LabelGear.Text < -15)) Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 3 Then
            If ((Convert.ToDouble(Form1.Gear3.Value) - LabelGear.Text > 15) Or (Convert.ToDouble(Form1.Gear3.Value) - LabelGear.Text < -15)) Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 4 Then
            If ((Convert.ToDouble(Form1.Gear4.Value) - LabelGear.Text > 15) Or (Convert.ToDouble(Form1.Gear4.Value) - LabelGear.Text < -15)) Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 5 Then
            If ((Convert.ToDouble(Form1.Gear5.Value) - LabelGear.Text > 15) Or (Convert.ToDouble(Form1.Gear5.Value) - LabelGear.Text < -15)) Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 6 Then
            If ((Convert.ToDouble(Form1.Gear6.Value) - LabelGear.Text > 15) Or (Convert.ToDouble(Form1.Gear6.Value) - LabelGear.Text < -15)) Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If

        Timer1.Enabled = True
        Exit Sub

' Any communication failure jumps here, ending polling and returning control to Form1 through the
' Closing handler.
CloseForm:
        Close()

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click

        Close()

    End Sub


    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        ' The label text is implicitly converted to Integer. This assumes at least one tick has
        ' already put a number there.
        Dim tmp As Integer = LabelGear.Text

        ' Each gear owns a two-byte slot starting at 607 + 2 × gear, so gear 0 uses 607 and gear 6
        ' uses 619. The matching Gear control on Form1 is updated first so it matches the saved
        ' value.
        If Form1.CalibrateGear = 0 Then
            Form1.Gear0.Value = tmp
            AVR_SetAddress(607)
            If comErr = 1 Then
                GoTo CloseForm
            End If
        End If
        If Form1.CalibrateGear = 1 Then
            Form1.Gear1.Value = tmp
            AVR_SetAddress(609)
            If comErr = 1 Then
                GoTo CloseForm
            End If
        End If
        If Form1.CalibrateGear = 2 Then
            Form1.Gear2.Value = tmp
            AVR_SetAddress(611)
            If comErr = 1 Then
                GoTo CloseForm
            End If
        End If
        If Form1.CalibrateGear = 3 Then
            Form1.Gear3.Value = tmp
            AVR_SetAddress(613)
            If comErr = 1 Then
                GoTo CloseForm
            End If
        End If
        If Form1.CalibrateGear = 4 Then
            Form1.Gear4.Value = tmp
            AVR_SetAddress(615)
            If comErr = 1 Then
                GoTo CloseForm
            End If
        End If
        If Form1.CalibrateGear = 5 Then
            Form1.Gear5.Value = tmp
            AVR_SetAddress(617)
            If comErr = 1 Then
                GoTo CloseForm
            End If
        End If
        If Form1.CalibrateGear = 6 Then
            Form1.Gear6.Value = tmp
            AVR_SetAddress(619)
            If comErr = 1 Then
                GoTo CloseForm
            End If
        End If


        ' The value is written low byte first, then high byte. For example, 600 is written as 88
        ' and then 2. This only fits values from 0 to 65535.
        AVR_WriteEeprom(CByte((tmp) And (255)))
        If comErr = 1 Then
            GoTo CloseForm
        End If
        AVR_WriteEeprom(CByte((tmp And 65280) >> 8))
        If comErr = 1 Then
            GoTo CloseForm
        End If

        AVR_ApplyNewSettings()
        If comErr = 1 Then
            GoTo CloseForm
        End If
        ' The form is closed right after this, and the Closing handler disables Timer1 again.
        Timer1.Enabled = True

' Both success and communication errors end here, so the form always closes after OK.
CloseForm:
        Close()
    End Sub
End Class
