''' <summary>
''' Lets the user calibrate the speed reading for one gear, chosen by Form1.CalibrateGear (1 to 6).
''' On load it disables Form1 and its timer, and writes 1 through AVR_SetAddress(826),
''' AVR_WriteEeprom and AVR_ApplyNewSettings. Timer1 then polls the device, shows the decoded value
''' in LabelGear, and marks it OK when it is within 4 of that gear's SpeedGear control. OK stores
''' the shown value in both the SpeedGear control and the device, then closes. Closing gives control
''' back to Form1, and any comErr of 1 also closes the form.
''' </summary>
Public Class FormCalibrateSpeedGears


    Private Sub FormCalibrateSpeedGears_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 stops polling and takes no input while this dialog runs; the Closing handler turns
        ' both back on.
        Form1.Timer1.Enabled = False
        Form1.Enabled = False
        Timer1.Enabled = True
        ' A CalibrateGear outside 1 to 6 leaves Label1 unchanged, and no gear branch later matches
        ' it either.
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
        AVR_SetAddress(826)
        AVR_WriteEeprom(1)
        AVR_ApplyNewSettings()
    End Sub

    Private Sub FormCalibrateSpeedGears_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closing
        Form1.Timer1.Enabled = True
        Form1.Enabled = True
        Timer1.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim str As String
        Dim s As String
        ' The timer stops itself during the serial exchange so a slow read cannot overlap the next
        ' tick, and it restarts at the end only if no comErr occurred.
        Timer1.Enabled = False
        AVR_SetAddress(0)
        If comErr = 1 Then GoTo Err
        str = Avr_ReadData
        If comErr = 1 Then GoTo Err
        AVR_SetAddress(17)
        If comErr = 1 Then GoTo Err
        str = Avr_ReadData
        If comErr = 1 Then GoTo Err
        ' The two reads made after address 17 are joined, first read first, and Convert16StrToDec
        ' turns the pair into the decimal text shown in LabelGear.
        str = str + Avr_ReadData
        If comErr = 1 Then GoTo Err
        s = Convert16StrToDec(str)
        LabelGear.Text = s
        If Form1.CalibrateGear = 1 Then
            ' LabelGear.Text is converted implicitly to a number here. With SpeedGear1 at 120, a
            ' reading of 124 gives -4 and "Calibration OK", while 125 gives -5 and "Calibrate".
            If Form1.SpeedGear1.Value - LabelGear.Text > 4 Or Form1.SpeedGear1.Value - LabelGear.Text < -4 Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 2 Then
            If Form1.SpeedGear2.Value - LabelGear.Text > 4 Or Form1.SpeedGear2.Value - LabelGear.Text < -4 Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 3 Then
            If Form1.SpeedGear3.Value - LabelGear.Text > 4 Or Form1.SpeedGear3.Value - LabelGear.Text < -4 Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 4 Then
            If Form1.SpeedGear4.Value - LabelGear.Text > 4 Or Form1.SpeedGear4.Value - LabelGear.Text < -4 Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 5 Then
            If Form1.SpeedGear5.Value - LabelGear.Text > 4 Or Form1.SpeedGear5.Value - LabelGear.Text < -4 Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        If Form1.CalibrateGear = 6 Then
            If Form1.SpeedGear6.Value - LabelGear.Text > 4 Or Form1.SpeedGear6.Value - LabelGear.Text < -4 Then
                LabelStatus.BackColor = Color.Salmon
                LabelStatus.Text = "Calibrate"
            Else
                LabelStatus.BackColor = Color.LightGreen
                LabelStatus.Text = "Calibration OK"
            End If
        End If
        Timer1.Enabled = True
        Exit Sub
Err:
        ' Closing on a communication error runs the Closing handler, which re-enables Form1 and
        ' stops this timer.
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Dim val As Integer
        ' The value is taken from the last reading shown, not from a fresh read.
        val = LabelGear.Text
        If Form1.CalibrateGear = 1 Then
            Form1.SpeedGear1.Value = val
            ' Each gear's value starts at address 827 + 2 × gear: gear 1 uses 829 and gear 6 uses
            ' 839. Each value takes two bytes.
            AVR_SetAddress(829)
            If comErr = 1 Then GoTo Err
        End If
        If Form1.CalibrateGear = 2 Then
            Form1.SpeedGear2.Value = val
            AVR_SetAddress(831)
            If comErr = 1 Then GoTo Err
        End If
        If Form1.CalibrateGear = 3 Then
            Form1.SpeedGear3.Value = val
            AVR_SetAddress(833)
            If comErr = 1 Then GoTo Err
        End If
        If Form1.CalibrateGear = 4 Then
            Form1.SpeedGear4.Value = val
            AVR_SetAddress(835)
            If comErr = 1 Then GoTo Err
        End If
        If Form1.CalibrateGear = 5 Then
            Form1.SpeedGear5.Value = val
            AVR_SetAddress(837)
            If comErr = 1 Then GoTo Err
        End If
        If Form1.CalibrateGear = 6 Then
            Form1.SpeedGear6.Value = val
            AVR_SetAddress(839)
            If comErr = 1 Then GoTo Err
        End If
        ' The low byte is written first, then the high byte. For example, 300 is stored as 44 and
        ' then 1.
        AVR_WriteEeprom(val And &HFF)
        If comErr = 1 Then GoTo Err
        AVR_WriteEeprom((val And &HFF00) >> 8)
        If comErr = 1 Then GoTo Err
        AVR_ApplyNewSettings()
        If comErr = 1 Then GoTo Err
        Timer1.Enabled = True
' This label is reached after a successful write as well as on error, so OK always closes the
' dialog, and the Closing handler then stops Timer1.
Err:
        Me.Close()
    End Sub
End Class
