' Holds event handlers for the main form: copying ignition angle tables, choosing the gear sensor
' type, and opening speed-based gear calibration. The two copy handlers take the 25 angles of
' group 1 of an ignition timing table and overwrite groups 2 and 3 with them. The two gear sensor
' handlers keep GearSensorTypeHonda and GearSensorSpeed opposite to each other and enable only the
' matching group box. Each calibrate button stores its gear number in CalibrateGear and then shows
' FormCalibrateSpeedGears.
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes groups 2 and 3 of ignition timing 1 equal to group 1, angle for angle. Only the values
    ''' at the moment of the click are copied. Later edits to group 1 do not reach the other groups
    ''' unless the button is pressed again.
    ''' </summary>
    Private Sub ButtonCopyIgn1Angle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyIgn1Angle.Click

        'Ignition timing 1
        Ign1Group2Angle1.Value = Ign1Group1Angle1.Value
        Ign1Group2Angle2.Value = Ign1Group1Angle2.Value
        Ign1Group2Angle3.Value = Ign1Group1Angle3.Value
        Ign1Group2Angle4.Value = Ign1Group1Angle4.Value
        Ign1Group2Angle5.Value = Ign1Group1Angle5.Value
        Ign1Group2Angle6.Value = Ign1Group1Angle6.Value
        Ign1Group2Angle7.Value = Ign1Group1Angle7.Value
        Ign1Group2Angle8.Value = Ign1Group1Angle8.Value
        Ign1Group2Angle9.Value = Ign1Group1Angle9.Value
        Ign1Group2Angle10.Value = Ign1Group1Angle10.Value
        Ign1Group2Angle11.Value = Ign1Group1Angle11.Value
        Ign1Group2Angle12.Value = Ign1Group1Angle12.Value
        Ign1Group2Angle13.Value = Ign1Group1Angle13.Value
        Ign1Group2Angle14.Value = Ign1Group1Angle14.Value
        Ign1Group2Angle15.Value = Ign1Group1Angle15.Value
        Ign1Group2Angle16.Value = Ign1Group1Angle16.Value
        Ign1Group2Angle17.Value = Ign1Group1Angle17.Value
        Ign1Group2Angle18.Value = Ign1Group1Angle18.Value
        Ign1Group2Angle19.Value = Ign1Group1Angle19.Value
        Ign1Group2Angle20.Value = Ign1Group1Angle20.Value
        Ign1Group2Angle21.Value = Ign1Group1Angle21.Value
        Ign1Group2Angle22.Value = Ign1Group1Angle22.Value
        Ign1Group2Angle23.Value = Ign1Group1Angle23.Value
        Ign1Group2Angle24.Value = Ign1Group1Angle24.Value
        Ign1Group2Angle25.Value = Ign1Group1Angle25.Value

        ' Group 3 also reads from group 1, not from group 2, so the two blocks could run in either
        ' order with the same result.
        Ign1Group3Angle1.Value = Ign1Group1Angle1.Value
        Ign1Group3Angle2.Value = Ign1Group1Angle2.Value
        Ign1Group3Angle3.Value = Ign1Group1Angle3.Value
        Ign1Group3Angle4.Value = Ign1Group1Angle4.Value
        Ign1Group3Angle5.Value = Ign1Group1Angle5.Value
        Ign1Group3Angle6.Value = Ign1Group1Angle6.Value
        Ign1Group3Angle7.Value = Ign1Group1Angle7.Value
        Ign1Group3Angle8.Value = Ign1Group1Angle8.Value
        Ign1Group3Angle9.Value = Ign1Group1Angle9.Value
        Ign1Group3Angle10.Value = Ign1Group1Angle10.Value
        Ign1Group3Angle11.Value = Ign1Group1Angle11.Value
        Ign1Group3Angle12.Value = Ign1Group1Angle12.Value
        Ign1Group3Angle13.Value = Ign1Group1Angle13.Value
        Ign1Group3Angle14.Value = Ign1Group1Angle14.Value
        Ign1Group3Angle15.Value = Ign1Group1Angle15.Value
        Ign1Group3Angle16.Value = Ign1Group1Angle16.Value
        Ign1Group3Angle17.Value = Ign1Group1Angle17.Value
        Ign1Group3Angle18.Value = Ign1Group1Angle18.Value
        Ign1Group3Angle19.Value = Ign1Group1Angle19.Value
        Ign1Group3Angle20.Value = Ign1Group1Angle20.Value
        Ign1Group3Angle21.Value = Ign1Group1Angle21.Value
        Ign1Group3Angle22.Value = Ign1Group1Angle22.Value
        Ign1Group3Angle23.Value = Ign1Group1Angle23.Value
        Ign1Group3Angle24.Value = Ign1Group1Angle24.Value
        Ign1Group3Angle25.Value = Ign1Group1Angle25.Value

    End Sub

    ''' <summary>
    ''' Same copy as for ignition timing 1, but on the Ign2 controls. Group 1 of ignition timing 2
    ''' overwrites groups 2 and 3, and the Ign1 tables are not touched.
    ''' </summary>
    Private Sub ButtonCopyIgn2Angle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyIgn2Angle.Click

        'Ignition timing 2
        Ign2Group2Angle1.Value = Ign2Group1Angle1.Value
        Ign2Group2Angle2.Value = Ign2Group1Angle2.Value
        Ign2Group2Angle3.Value = Ign2Group1Angle3.Value
        Ign2Group2Angle4.Value = Ign2Group1Angle4.Value
        Ign2Group2Angle5.Value = Ign2Group1Angle5.Value
        Ign2Group2Angle6.Value = Ign2Group1Angle6.Value
        Ign2Group2Angle7.Value = Ign2Group1Angle7.Value
        Ign2Group2Angle8.Value = Ign2Group1Angle8.Value
        Ign2Group2Angle9.Value = Ign2Group1Angle9.Value
        Ign2Group2Angle10.Value = Ign2Group1Angle10.Value
        Ign2Group2Angle11.Value = Ign2Group1Angle11.Value
        Ign2Group2Angle12.Value = Ign2Group1Angle12.Value
        Ign2Group2Angle13.Value = Ign2Group1Angle13.Value
        Ign2Group2Angle14.Value = Ign2Group1Angle14.Value
        Ign2Group2Angle15.Value = Ign2Group1Angle15.Value
        Ign2Group2Angle16.Value = Ign2Group1Angle16.Value
        Ign2Group2Angle17.Value = Ign2Group1Angle17.Value
        Ign2Group2Angle18.Value = Ign2Group1Angle18.Value
        Ign2Group2Angle19.Value = Ign2Group1Angle19.Value
        Ign2Group2Angle20.Value = Ign2Group1Angle20.Value
        Ign2Group2Angle21.Value = Ign2Group1Angle21.Value
        Ign2Group2Angle22.Value = Ign2Group1Angle22.Value
        Ign2Group2Angle23.Value = Ign2Group1Angle23.Value
        Ign2Group2Angle24.Value = Ign2Group1Angle24.Value
        Ign2Group2Angle25.Value = Ign2Group1Angle25.Value

        ' Group 3 again takes its values from group 1, matching the ignition timing 1 handler.
        Ign2Group3Angle1.Value = Ign2Group1Angle1.Value
        Ign2Group3Angle2.Value = Ign2Group1Angle2.Value
        Ign2Group3Angle3.Value = Ign2Group1Angle3.Value
        Ign2Group3Angle4.Value = Ign2Group1Angle4.Value
        Ign2Group3Angle5.Value = Ign2Group1Angle5.Value
        Ign2Group3Angle6.Value = Ign2Group1Angle6.Value
        Ign2Group3Angle7.Value = Ign2Group1Angle7.Value
        Ign2Group3Angle8.Value = Ign2Group1Angle8.Value
        Ign2Group3Angle9.Value = Ign2Group1Angle9.Value
        Ign2Group3Angle10.Value = Ign2Group1Angle10.Value
        Ign2Group3Angle11.Value = Ign2Group1Angle11.Value
        Ign2Group3Angle12.Value = Ign2Group1Angle12.Value
        Ign2Group3Angle13.Value = Ign2Group1Angle13.Value
        Ign2Group3Angle14.Value = Ign2Group1Angle14.Value
        Ign2Group3Angle15.Value = Ign2Group1Angle15.Value
        Ign2Group3Angle16.Value = Ign2Group1Angle16.Value
        Ign2Group3Angle17.Value = Ign2Group1Angle17.Value
        Ign2Group3Angle18.Value = Ign2Group1Angle18.Value
        Ign2Group3Angle19.Value = Ign2Group1Angle19.Value
        Ign2Group3Angle20.Value = Ign2Group1Angle20.Value
        Ign2Group3Angle21.Value = Ign2Group1Angle21.Value
        Ign2Group3Angle22.Value = Ign2Group1Angle22.Value
        Ign2Group3Angle23.Value = Ign2Group1Angle23.Value
        Ign2Group3Angle24.Value = Ign2Group1Angle24.Value
        Ign2Group3Angle25.Value = Ign2Group1Angle25.Value

    End Sub
    ''' <summary>
    ''' Keeps the two sensor choices opposite to each other. The setting on GearSensorSpeed raises
    ''' its own CheckedChanged handler, which ends after one step. Example: checking Honda sets
    ''' Speed to False, and Speed's handler then sets Honda to True. Honda is already True, so
    ''' CheckedChanged does not fire again. Both handlers leave the Honda box enabled and the Speed
    ''' box disabled, so the nested call and this one agree.
    ''' </summary>
    Private Sub GearSensorTypeHonda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GearSensorTypeHonda.CheckedChanged
        If GearSensorTypeHonda.Checked = True Then
            GearSensorSpeed.Checked = False
            GroupBoxHondaGearSensor.Enabled = True
            GroupBoxSpeedGearSensor.Enabled = False
        Else
            ' When Honda is unchecked, Speed becomes checked, so one of the two is always
            ' selected. The Speed group box is enabled in place of the Honda box.
            GearSensorSpeed.Checked = True
            GroupBoxHondaGearSensor.Enabled = False
            GroupBoxSpeedGearSensor.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Honda handler with the roles swapped. It is reached either by a user click or
    ''' by the nested call from GearSensorTypeHonda_CheckedChanged. In both cases it ends with only
    ''' the group box of the checked option enabled.
    ''' </summary>
    Private Sub GearSensorSpeed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GearSensorSpeed.CheckedChanged
        If GearSensorSpeed.Checked = True Then
            GearSensorTypeHonda.Checked = False
            GroupBoxHondaGearSensor.Enabled = False
            GroupBoxSpeedGearSensor.Enabled = True
        Else
            GearSensorTypeHonda.Checked = True
            GroupBoxHondaGearSensor.Enabled = True
            GroupBoxSpeedGearSensor.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' CalibrateGear is set before Show, so it already holds the gear number when
    ''' FormCalibrateSpeedGears opens. Show does not wait for that form to close, so pressing
    ''' another calibrate button changes CalibrateGear while it is open.
    ''' </summary>
    Private Sub ButtonCalibrateSpeedGear1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateSpeedGear1.Click
        CalibrateGear = 1
        FormCalibrateSpeedGears.Show()
    End Sub

    ''' <summary>
    ''' Same as gear 1, with CalibrateGear set to 2.
    ''' </summary>
    Private Sub ButtonCalibrateSpeedGear2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateSpeedGear2.Click
        CalibrateGear = 2
        FormCalibrateSpeedGears.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, with CalibrateGear set to 3.
    ''' </summary>
    Private Sub ButtonCalibrateSpeedGear3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateSpeedGear3.Click
        CalibrateGear = 3
        FormCalibrateSpeedGears.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, with CalibrateGear set to 4.
    ''' </summary>
    Private Sub ButtonCalibrateSpeedGear4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateSpeedGear4.Click
        CalibrateGear = 4
        FormCalibrateSpeedGears.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, with CalibrateGear set to 5.
    ''' </summary>
    Private Sub ButtonCalibrateSpeedGear5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateSpeedGear5.Click
        CalibrateGear = 5
        FormCalibrateSpeedGears.Show()
    End Sub

    ''' <summary>
    ''' Same pattern, with CalibrateGear set to 6, the highest gear a button offers.
    ''' </summary>
    Private Sub ButtonCalibrateSpeedGear6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateSpeedGear6.Click
        CalibrateGear = 6
        FormCalibrateSpeedGears.Show()
    End Sub

End Class
