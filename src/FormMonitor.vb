' Polls a device on each timer tick and shows the values it reads on labels. A tick sets a start
' address and then reads values one after another in a fixed order, so each label depends on its
' position in that sequence. A second address set starts the B block. Any communication error
' restarts the whole sequence from address 0, and after ten failed attempts in one tick the form
' closes. While this form is open, Form1 is disabled and its timer is stopped, and each close path
' restores both.
Imports System.Runtime.InteropServices.Marshal

Public Class FormMonitor

    Public ExitButton As Byte

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim str As String
        ' k counts attempts within the current tick only and goes back to zero on each new tick.
        Dim k As Integer

        k = 0
        ' The timer stays off during the reads and is turned back on only after a full pass
        ' succeeds, so ticks cannot overlap.
        Timer1.Enabled = False
        Form1.Timer1.Enabled = False


LAB_0:
        AVR_SetAddress(0)   '0xA0

        If comErr = 1 Then GoTo LAB_1
        str = Avr_ReadData()    'A0
        If comErr = 1 Then GoTo LAB_1
        str = str + Avr_ReadData()  'A1
        If comErr = 1 Then GoTo LAB_1
        ' Two consecutive reads are joined into one string before conversion, forming a single
        ' wider value.
        LabelRpm.Text = Convert16StrToDec(str)

        str = Avr_ReadData() 'A2
        If comErr = 1 Then GoTo LAB_1
        str = str + Avr_ReadData() 'A3
        If comErr = 1 Then GoTo LAB_1
        ' The value is in tenths, so a converted 123 is shown as "12.3".
        LabelIgnAngle.Text = Format(CDec(Convert16StrToDec(str) / 10), "0.0")


        str = Avr_ReadData() 'A4
        If comErr = 1 Then GoTo LAB_1
        LabelPvAngle.Text = ConvertStrToDec(str)


        str = Avr_ReadData() 'A5
        If comErr = 1 Then GoTo LAB_1
        Dim tpsStr As String = ConvertStrToDec(str)
        LabelTps.Text = (tpsStr) + "%"

        str = Avr_ReadData() 'A6
        If comErr = 1 Then GoTo LAB_1
        ' The device numbers maps from zero, so index 0 is shown as "#1".
        Dim iStr As String = CStr(ConvertStrToDec(str) + 1)
        LabelIgnMap.Text = "#" + iStr

        str = Avr_ReadData() 'A7
        If comErr = 1 Then GoTo LAB_1
        iStr = CStr(ConvertStrToDec(str) + 1)
        LabelPvMap.Text = "#" + iStr

        str = Avr_ReadData() 'A8
        If comErr = 1 Then GoTo LAB_1
        LabelGear.Text = ConvertStrToDec(str)

        str = Avr_ReadData() 'A9
        If comErr = 1 Then GoTo LAB_1
        Dim sign As String = ConvertStrToDec(str)
        ' Values other than 0 or 1 leave the label showing its previous text.
        If sign = 0 Then LabelPowerJet1.Text = "OFF"
        If sign = 1 Then LabelPowerJet1.Text = "ON"

        AVR_SetAddress(11) 'B0
        If comErr = 1 Then GoTo LAB_1
        str = Avr_ReadData() 'B0
        If comErr = 1 Then GoTo LAB_1
        Dim dutyJet2 As String = ConvertStrToDec(str)
        LabelDutyJet2.Text = (dutyJet2) + "%"

        str = Avr_ReadData() 'B1
        If comErr = 1 Then GoTo LAB_1
        sign = ConvertStrToDec(str)
        If sign = 0 Then LabelShiftLight.Text = "OFF"
        If sign = 1 Then LabelShiftLight.Text = "ON"

        str = Avr_ReadData() 'B2
        If comErr = 1 Then GoTo LAB_1
        sign = ConvertStrToDec(str)
        If sign = 0 Then LabelRevLimit.Text = ""
        If sign = 1 Then LabelRevLimit.Text = "REV LIMIT"

        str = Avr_ReadData() 'B3
        If comErr = 1 Then GoTo LAB_1
        sign = ConvertStrToDec(str)
        If sign = 0 Then LabelPvErr.Text = ""
        If sign = 1 Then LabelPvErr.Text = "PV Error 1"
        If sign = 2 Then LabelPvErr.Text = "PV Error 2"


        If ExitButton = 1 Then GoTo LAB_1
        Timer1.Enabled = True
        Exit Sub
' Every read error jumps here, and the sequence is retried from address 0 until k reaches 10.
LAB_1:
        k = k + 1
        If k < 10 Then GoTo LAB_0
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()

    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ExitButton = 1
        ' This branch acts only while the polling timer is running; otherwise the click just sets
        ' the flag.
        If Timer1.Enabled = True Then
            ' Discards any received bytes that have not yet been read from the device's receive
            ' buffer.
            FT_Purge(CInt(ftHandle), FT_PURGE_RX)
            Timer1.Enabled = False
            Form1.Enabled = True
            Form1.Timer1.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub FormMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ExitButton = 0
        ' Form1 is re-enabled on every close path.
        Form1.Enabled = False
    End Sub

    Private Sub FormMonitor_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This handler also runs when the form is closed by other means, so the main form is
        ' restored in every case.
        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub
End Class
