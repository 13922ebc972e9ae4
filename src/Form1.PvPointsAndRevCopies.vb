' Keeps two PV grids of rpm and angle inputs in step with a chosen point count, and copies
' ignition rpm breakpoints from one group to the others. For each of PV1 and PV2, a change of
' count first re-enables all 24 rpm and 72 angle boxes of that valve. Six independent threshold
' tests then switch off whole point columns from the top down, so the result depends only on the
' current count and never on an earlier one. Each of the two ignition buttons overwrites the rpm
' values of groups 2 and 3 with those of group 1, for its own curve only. The four handlers touch
' separate sets of controls, share no other state and can run in any order.
Option Explicit On 
Option Strict On

Imports System.ComponentModel.Design
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ' --------------------------------------------------------------------------------------------------
    ' PV router
    ' --------------------------------------------------------------------------------------------------

    ' PV1 ----------------------------------------------------------------------------------------------


    Private Sub Pv1NrPoints_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pv1NrPoints.ValueChanged

        ' Every box is enabled first because the Ifs below only ever disable. Without this reset,
        ' raising the count would leave points greyed out that a lower count had switched off.
        Pv1Group1Rpm1.Enabled = True
        ' The number at the end of each rpm box name is its point index, and the threshold tests
        ' below use only that number. Point 8 is the first to be switched off as the count falls.
        Pv1Group1Rpm2.Enabled = True
        Pv1Group1Rpm3.Enabled = True
        Pv1Group1Rpm4.Enabled = True
        Pv1Group1Rpm5.Enabled = True
        Pv1Group1Rpm6.Enabled = True
        Pv1Group1Rpm7.Enabled = True
        Pv1Group1Rpm8.Enabled = True

        ' Only Enabled is changed here and no values are cleared. Values typed into points that
        ' are later disabled stay in their boxes and show again when the count is raised.
        Pv1Group2Rpm1.Enabled = True
        ' Group 2 uses the same eight point indices. A box's group number has no effect on when it
        ' is disabled; only its point suffix does.
        Pv1Group2Rpm2.Enabled = True
        Pv1Group2Rpm3.Enabled = True
        Pv1Group2Rpm4.Enabled = True
        Pv1Group2Rpm5.Enabled = True
        Pv1Group2Rpm6.Enabled = True
        Pv1Group2Rpm7.Enabled = True
        Pv1Group2Rpm8.Enabled = True

        ' This block completes the 24 rpm boxes of PV1. With a count of 8 or more, none of the
        ' later tests passes and all 24 stay enabled as set here.
        Pv1Group3Rpm1.Enabled = True
        Pv1Group3Rpm2.Enabled = True
        Pv1Group3Rpm3.Enabled = True
        Pv1Group3Rpm4.Enabled = True
        Pv1Group3Rpm5.Enabled = True
        Pv1Group3Rpm6.Enabled = True
        Pv1Group3Rpm7.Enabled = True
        Pv1Group3Rpm8.Enabled = True

        ' The angle boxes cover three groups times three TPS rows times eight points, 72 per
        ' valve, alongside the 24 rpm boxes above.
        Pv1Group1Tps1Angle1.Enabled = True
        Pv1Group1Tps1Angle2.Enabled = True
        Pv1Group1Tps1Angle3.Enabled = True
        Pv1Group1Tps1Angle4.Enabled = True
        Pv1Group1Tps1Angle5.Enabled = True
        Pv1Group1Tps1Angle6.Enabled = True
        Pv1Group1Tps1Angle7.Enabled = True
        Pv1Group1Tps1Angle8.Enabled = True

        ' Second TPS row of group 1. Because every row is reset without condition, the handler
        ' needs no record of the previous count to undo earlier disabling.
        Pv1Group1Tps2Angle1.Enabled = True
        Pv1Group1Tps2Angle2.Enabled = True
        Pv1Group1Tps2Angle3.Enabled = True
        Pv1Group1Tps2Angle4.Enabled = True
        Pv1Group1Tps2Angle5.Enabled = True
        Pv1Group1Tps2Angle6.Enabled = True
        Pv1Group1Tps2Angle7.Enabled = True
        Pv1Group1Tps2Angle8.Enabled = True

        ' Third TPS row of group 1, which closes that group's 24 angle boxes, three rows of eight.
        Pv1Group1Tps3Angle1.Enabled = True
        Pv1Group1Tps3Angle2.Enabled = True
        Pv1Group1Tps3Angle3.Enabled = True
        Pv1Group1Tps3Angle4.Enabled = True
        Pv1Group1Tps3Angle5.Enabled = True
        Pv1Group1Tps3Angle6.Enabled = True
        Pv1Group1Tps3Angle7.Enabled = True
        Pv1Group1Tps3Angle8.Enabled = True

        ' Group 2's angle rows mirror group 1 box for box. Adding a point would mean a new box and
        ' a new line in every group and row block, plus a new threshold test.
        Pv1Group2Tps1Angle1.Enabled = True
        Pv1Group2Tps1Angle2.Enabled = True
        Pv1Group2Tps1Angle3.Enabled = True
        Pv1Group2Tps1Angle4.Enabled = True
        Pv1Group2Tps1Angle5.Enabled = True
        Pv1Group2Tps1Angle6.Enabled = True
        Pv1Group2Tps1Angle7.Enabled = True
        Pv1Group2Tps1Angle8.Enabled = True

        Pv1Group2Tps2Angle1.Enabled = True
        Pv1Group2Tps2Angle2.Enabled = True
        Pv1Group2Tps2Angle3.Enabled = True
        Pv1Group2Tps2Angle4.Enabled = True
        Pv1Group2Tps2Angle5.Enabled = True
        Pv1Group2Tps2Angle6.Enabled = True
        Pv1Group2Tps2Angle7.Enabled = True
        Pv1Group2Tps2Angle8.Enabled = True

        Pv1Group2Tps3Angle1.Enabled = True
        Pv1Group2Tps3Angle2.Enabled = True
        Pv1Group2Tps3Angle3.Enabled = True
        Pv1Group2Tps3Angle4.Enabled = True
        Pv1Group2Tps3Angle5.Enabled = True
        Pv1Group2Tps3Angle6.Enabled = True
        Pv1Group2Tps3Angle7.Enabled = True
        Pv1Group2Tps3Angle8.Enabled = True

        ' Group 3's angle rows begin here and follow the same group, row, point order as groups 1
        ' and 2.
        Pv1Group3Tps1Angle1.Enabled = True
        Pv1Group3Tps1Angle2.Enabled = True
        Pv1Group3Tps1Angle3.Enabled = True
        Pv1Group3Tps1Angle4.Enabled = True
        Pv1Group3Tps1Angle5.Enabled = True
        Pv1Group3Tps1Angle6.Enabled = True
        Pv1Group3Tps1Angle7.Enabled = True
        Pv1Group3Tps1Angle8.Enabled = True

        Pv1Group3Tps2Angle1.Enabled = True
        Pv1Group3Tps2Angle2.Enabled = True
        Pv1Group3Tps2Angle3.Enabled = True
        Pv1Group3Tps2Angle4.Enabled = True
        Pv1Group3Tps2Angle5.Enabled = True
        Pv1Group3Tps2Angle6.Enabled = True
        Pv1Group3Tps2Angle7.Enabled = True
        Pv1Group3Tps2Angle8.Enabled = True

        ' After this last reset row, all 96 boxes of PV1 are enabled, and the tests below can only
        ' lower that number.
        Pv1Group3Tps3Angle1.Enabled = True
        Pv1Group3Tps3Angle2.Enabled = True
        Pv1Group3Tps3Angle3.Enabled = True
        Pv1Group3Tps3Angle4.Enabled = True
        Pv1Group3Tps3Angle5.Enabled = True
        Pv1Group3Tps3Angle6.Enabled = True
        Pv1Group3Tps3Angle7.Enabled = True
        Pv1Group3Tps3Angle8.Enabled = True

        ' These checks are separate Ifs, not ElseIf, so a low count passes every threshold above
        ' it. For a count of 5, the tests for 7, 6 and 5 all pass, which disables points 6, 7 and
        ' 8 and leaves points 1 to 5.
        If Pv1NrPoints.Value <= 7 Then
            ' For a count of 7, this is the only test that passes. It turns off 3 rpm boxes and 9
            ' angle boxes, which leaves 7 × 12 = 84 of the 96 boxes enabled.
            Pv1Group1Rpm8.Enabled = False
            Pv1Group2Rpm8.Enabled = False
            Pv1Group3Rpm8.Enabled = False

            ' One point index covers three rpm boxes and nine angle boxes: one rpm box per group,
            ' and one angle box per group and TPS row. All twelve are switched together so a
            ' column is never half usable.
            Pv1Group1Tps1Angle8.Enabled = False
            Pv1Group1Tps2Angle8.Enabled = False
            Pv1Group1Tps3Angle8.Enabled = False
            Pv1Group2Tps1Angle8.Enabled = False
            Pv1Group2Tps2Angle8.Enabled = False
            Pv1Group2Tps3Angle8.Enabled = False
            Pv1Group3Tps1Angle8.Enabled = False
            Pv1Group3Tps2Angle8.Enabled = False
            Pv1Group3Tps3Angle8.Enabled = False
        End If

        ' Each lower threshold adds one point to the disabled set. A count of 7 disables point 8,
        ' 6 also disables point 7, and so on down to 2, which also disables point 3.
        If Pv1NrPoints.Value <= 6 Then
            ' A count of 6 reaches here after the test for 7 has passed, so points 7 and 8 are
            ' off: 24 boxes disabled and 72 enabled.
            Pv1Group1Rpm7.Enabled = False
            Pv1Group2Rpm7.Enabled = False
            Pv1Group3Rpm7.Enabled = False

            Pv1Group1Tps1Angle7.Enabled = False
            Pv1Group1Tps2Angle7.Enabled = False
            Pv1Group1Tps3Angle7.Enabled = False
            Pv1Group2Tps1Angle7.Enabled = False
            Pv1Group2Tps2Angle7.Enabled = False
            Pv1Group2Tps3Angle7.Enabled = False
            Pv1Group3Tps1Angle7.Enabled = False
            Pv1Group3Tps2Angle7.Enabled = False
            Pv1Group3Tps3Angle7.Enabled = False
        End If


        ' Nothing in this handler changes the count, so each test reads the same value and the six
        ' tests always agree on which columns stay on.
        If Pv1NrPoints.Value <= 5 Then
            Pv1Group1Rpm6.Enabled = False
            Pv1Group2Rpm6.Enabled = False
            Pv1Group3Rpm6.Enabled = False

            Pv1Group1Tps1Angle6.Enabled = False
            Pv1Group1Tps2Angle6.Enabled = False
            Pv1Group1Tps3Angle6.Enabled = False
            Pv1Group2Tps1Angle6.Enabled = False
            Pv1Group2Tps2Angle6.Enabled = False
            Pv1Group2Tps3Angle6.Enabled = False
            Pv1Group3Tps1Angle6.Enabled = False
            Pv1Group3Tps2Angle6.Enabled = False
            Pv1Group3Tps3Angle6.Enabled = False
        End If

        ' For a count of 4, this is the fourth test in a row to pass. Points 5 to 8 are then off,
        ' which is 48 of the 96 boxes disabled.
        If Pv1NrPoints.Value <= 4 Then
            Pv1Group1Rpm5.Enabled = False
            Pv1Group2Rpm5.Enabled = False
            Pv1Group3Rpm5.Enabled = False

            Pv1Group1Tps1Angle5.Enabled = False
            Pv1Group1Tps2Angle5.Enabled = False
            Pv1Group1Tps3Angle5.Enabled = False
            Pv1Group2Tps1Angle5.Enabled = False
            Pv1Group2Tps2Angle5.Enabled = False
            Pv1Group2Tps3Angle5.Enabled = False
            Pv1Group3Tps1Angle5.Enabled = False
            Pv1Group3Tps2Angle5.Enabled = False
            Pv1Group3Tps3Angle5.Enabled = False
        End If

        ' For a count of 3, the fifth test passes as well. Points 4 to 8 are then off, with 60
        ' boxes disabled and 36 enabled: three in each rpm row and three in each TPS row.
        If Pv1NrPoints.Value <= 3 Then
            Pv1Group1Rpm4.Enabled = False
            Pv1Group2Rpm4.Enabled = False
            Pv1Group3Rpm4.Enabled = False

            Pv1Group1Tps1Angle4.Enabled = False
            Pv1Group1Tps2Angle4.Enabled = False
            Pv1Group1Tps3Angle4.Enabled = False
            Pv1Group2Tps1Angle4.Enabled = False
            Pv1Group2Tps2Angle4.Enabled = False
            Pv1Group2Tps3Angle4.Enabled = False
            Pv1Group3Tps1Angle4.Enabled = False
            Pv1Group3Tps2Angle4.Enabled = False
            Pv1Group3Tps3Angle4.Enabled = False
        End If

        ' This is the lowest threshold, so points 1 and 2 are never disabled. A count of 1 or less
        ' still leaves two points editable, and a count above 8 leaves all eight.
        If Pv1NrPoints.Value <= 2 Then
            ' A count of 2 or below ends with 72 boxes disabled and 24 enabled, two in each rpm
            ' row and two in each TPS row. This is the smallest grid the handler produces.
            Pv1Group1Rpm3.Enabled = False
            Pv1Group2Rpm3.Enabled = False
            Pv1Group3Rpm3.Enabled = False

            ' The rule in general: a count n from 2 to 8 leaves (8 − n) × 12 boxes disabled. For n
            ' = 5 that is 3 × 12 = 36.
            Pv1Group1Tps1Angle3.Enabled = False
            Pv1Group1Tps2Angle3.Enabled = False
            Pv1Group1Tps3Angle3.Enabled = False
            Pv1Group2Tps1Angle3.Enabled = False
            Pv1Group2Tps2Angle3.Enabled = False
            Pv1Group2Tps3Angle3.Enabled = False
            Pv1Group3Tps1Angle3.Enabled = False
            Pv1Group3Tps2Angle3.Enabled = False
            Pv1Group3Tps3Angle3.Enabled = False
        End If

    End Sub

    ' PV2 ----------------------------------------------------------------------------------------------


    Private Sub Pv2NrPoints_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pv2NrPoints.ValueChanged

        ' This handler applies the same enable-then-disable rules as Pv1NrPoints_ValueChanged, but
        ' to the PV2 controls. The two handlers must be changed together when thresholds or the
        ' grid layout change.
        Pv2Group1Rpm1.Enabled = True
        ' The PV2 grid has the same shape as PV1, with 24 rpm and 72 angle boxes, and all of them
        ' are reset here before any test runs.
        Pv2Group1Rpm2.Enabled = True
        Pv2Group1Rpm3.Enabled = True
        Pv2Group1Rpm4.Enabled = True
        Pv2Group1Rpm5.Enabled = True
        Pv2Group1Rpm6.Enabled = True
        Pv2Group1Rpm7.Enabled = True
        Pv2Group1Rpm8.Enabled = True

        ' Enabling here is independent of PV1. A change to PV1's count never touches these boxes,
        ' so the two valves can show different numbers of points.
        Pv2Group2Rpm1.Enabled = True
        Pv2Group2Rpm2.Enabled = True
        Pv2Group2Rpm3.Enabled = True
        Pv2Group2Rpm4.Enabled = True
        Pv2Group2Rpm5.Enabled = True
        Pv2Group2Rpm6.Enabled = True
        Pv2Group2Rpm7.Enabled = True
        Pv2Group2Rpm8.Enabled = True

        Pv2Group3Rpm1.Enabled = True
        Pv2Group3Rpm2.Enabled = True
        Pv2Group3Rpm3.Enabled = True
        Pv2Group3Rpm4.Enabled = True
        Pv2Group3Rpm5.Enabled = True
        Pv2Group3Rpm6.Enabled = True
        Pv2Group3Rpm7.Enabled = True
        Pv2Group3Rpm8.Enabled = True

        ' PV2's angle rows begin here, ordered by group, TPS row and point as in PV1.
        Pv2Group1Tps1Angle1.Enabled = True
        Pv2Group1Tps1Angle2.Enabled = True
        Pv2Group1Tps1Angle3.Enabled = True
        Pv2Group1Tps1Angle4.Enabled = True
        Pv2Group1Tps1Angle5.Enabled = True
        Pv2Group1Tps1Angle6.Enabled = True
        Pv2Group1Tps1Angle7.Enabled = True
        Pv2Group1Tps1Angle8.Enabled = True

        Pv2Group1Tps2Angle1.Enabled = True
        Pv2Group1Tps2Angle2.Enabled = True
        Pv2Group1Tps2Angle3.Enabled = True
        Pv2Group1Tps2Angle4.Enabled = True
        Pv2Group1Tps2Angle5.Enabled = True
        Pv2Group1Tps2Angle6.Enabled = True
        Pv2Group1Tps2Angle7.Enabled = True
        Pv2Group1Tps2Angle8.Enabled = True

        Pv2Group1Tps3Angle1.Enabled = True
        Pv2Group1Tps3Angle2.Enabled = True
        Pv2Group1Tps3Angle3.Enabled = True
        Pv2Group1Tps3Angle4.Enabled = True
        Pv2Group1Tps3Angle5.Enabled = True
        Pv2Group1Tps3Angle6.Enabled = True
        Pv2Group1Tps3Angle7.Enabled = True
        Pv2Group1Tps3Angle8.Enabled = True

        Pv2Group2Tps1Angle1.Enabled = True
        Pv2Group2Tps1Angle2.Enabled = True
        Pv2Group2Tps1Angle3.Enabled = True
        Pv2Group2Tps1Angle4.Enabled = True
        Pv2Group2Tps1Angle5.Enabled = True
        Pv2Group2Tps1Angle6.Enabled = True
        Pv2Group2Tps1Angle7.Enabled = True
        Pv2Group2Tps1Angle8.Enabled = True

        Pv2Group2Tps2Angle1.Enabled = True
        Pv2Group2Tps2Angle2.Enabled = True
        Pv2Group2Tps2Angle3.Enabled = True
        Pv2Group2Tps2Angle4.Enabled = True
        Pv2Group2Tps2Angle5.Enabled = True
        Pv2Group2Tps2Angle6.Enabled = True
        Pv2Group2Tps2Angle7.Enabled = True
        Pv2Group2Tps2Angle8.Enabled = True

        Pv2Group2Tps3Angle1.Enabled = True
        Pv2Group2Tps3Angle2.Enabled = True
        Pv2Group2Tps3Angle3.Enabled = True
        Pv2Group2Tps3Angle4.Enabled = True
        Pv2Group2Tps3Angle5.Enabled = True
        Pv2Group2Tps3Angle6.Enabled = True
        Pv2Group2Tps3Angle7.Enabled = True
        Pv2Group2Tps3Angle8.Enabled = True

        ' Group 3's angle rows for PV2. As in PV1, only the point suffix decides when a box is
        ' switched off.
        Pv2Group3Tps1Angle1.Enabled = True
        Pv2Group3Tps1Angle2.Enabled = True
        Pv2Group3Tps1Angle3.Enabled = True
        Pv2Group3Tps1Angle4.Enabled = True
        Pv2Group3Tps1Angle5.Enabled = True
        Pv2Group3Tps1Angle6.Enabled = True
        Pv2Group3Tps1Angle7.Enabled = True
        Pv2Group3Tps1Angle8.Enabled = True

        Pv2Group3Tps2Angle1.Enabled = True
        Pv2Group3Tps2Angle2.Enabled = True
        Pv2Group3Tps2Angle3.Enabled = True
        Pv2Group3Tps2Angle4.Enabled = True
        Pv2Group3Tps2Angle5.Enabled = True
        Pv2Group3Tps2Angle6.Enabled = True
        Pv2Group3Tps2Angle7.Enabled = True
        Pv2Group3Tps2Angle8.Enabled = True

        ' After this row every PV2 box is enabled, and the six tests below decide which point
        ' columns to take away.
        Pv2Group3Tps3Angle1.Enabled = True
        Pv2Group3Tps3Angle2.Enabled = True
        Pv2Group3Tps3Angle3.Enabled = True
        Pv2Group3Tps3Angle4.Enabled = True
        Pv2Group3Tps3Angle5.Enabled = True
        Pv2Group3Tps3Angle6.Enabled = True
        Pv2Group3Tps3Angle7.Enabled = True
        Pv2Group3Tps3Angle8.Enabled = True

        ' As for PV1, the independent Ifs make the disabling cumulative. A count of 3 passes the
        ' tests for 7 down to 3 and leaves points 1 to 3 enabled.
        If Pv2NrPoints.Value <= 7 Then
            ' For a count of 7 on PV2, only point 8 is switched off. That is 12 boxes, which
            ' leaves 84 enabled.
            Pv2Group1Rpm8.Enabled = False
            Pv2Group2Rpm8.Enabled = False
            Pv2Group3Rpm8.Enabled = False

            Pv2Group1Tps1Angle8.Enabled = False
            Pv2Group1Tps2Angle8.Enabled = False
            Pv2Group1Tps3Angle8.Enabled = False
            Pv2Group2Tps1Angle8.Enabled = False
            Pv2Group2Tps2Angle8.Enabled = False
            Pv2Group2Tps3Angle8.Enabled = False
            Pv2Group3Tps1Angle8.Enabled = False
            Pv2Group3Tps2Angle8.Enabled = False
            Pv2Group3Tps3Angle8.Enabled = False
        End If

        ' From here on, the tests match PV1's exactly. A threshold changed in one handler and not
        ' in the other would make the two grids disagree for the same count.
        If Pv2NrPoints.Value <= 6 Then
            Pv2Group1Rpm7.Enabled = False
            Pv2Group2Rpm7.Enabled = False
            Pv2Group3Rpm7.Enabled = False

            Pv2Group1Tps1Angle7.Enabled = False
            Pv2Group1Tps2Angle7.Enabled = False
            Pv2Group1Tps3Angle7.Enabled = False
            Pv2Group2Tps1Angle7.Enabled = False
            Pv2Group2Tps2Angle7.Enabled = False
            Pv2Group2Tps3Angle7.Enabled = False
            Pv2Group3Tps1Angle7.Enabled = False
            Pv2Group3Tps2Angle7.Enabled = False
            Pv2Group3Tps3Angle7.Enabled = False
        End If


        If Pv2NrPoints.Value <= 5 Then
            Pv2Group1Rpm6.Enabled = False
            Pv2Group2Rpm6.Enabled = False
            Pv2Group3Rpm6.Enabled = False

            Pv2Group1Tps1Angle6.Enabled = False
            Pv2Group1Tps2Angle6.Enabled = False
            Pv2Group1Tps3Angle6.Enabled = False
            Pv2Group2Tps1Angle6.Enabled = False
            Pv2Group2Tps2Angle6.Enabled = False
            Pv2Group2Tps3Angle6.Enabled = False
            Pv2Group3Tps1Angle6.Enabled = False
            Pv2Group3Tps2Angle6.Enabled = False
            Pv2Group3Tps3Angle6.Enabled = False
        End If

        ' For a count of 4 on PV2, the tests for 7, 6, 5 and 4 pass, so 48 boxes are disabled and
        ' points 1 to 4 remain.
        If Pv2NrPoints.Value <= 4 Then
            Pv2Group1Rpm5.Enabled = False
            Pv2Group2Rpm5.Enabled = False
            Pv2Group3Rpm5.Enabled = False

            Pv2Group1Tps1Angle5.Enabled = False
            Pv2Group1Tps2Angle5.Enabled = False
            Pv2Group1Tps3Angle5.Enabled = False
            Pv2Group2Tps1Angle5.Enabled = False
            Pv2Group2Tps2Angle5.Enabled = False
            Pv2Group2Tps3Angle5.Enabled = False
            Pv2Group3Tps1Angle5.Enabled = False
            Pv2Group3Tps2Angle5.Enabled = False
            Pv2Group3Tps3Angle5.Enabled = False
        End If

        If Pv2NrPoints.Value <= 3 Then
            Pv2Group1Rpm4.Enabled = False
            Pv2Group2Rpm4.Enabled = False
            Pv2Group3Rpm4.Enabled = False

            Pv2Group1Tps1Angle4.Enabled = False
            Pv2Group1Tps2Angle4.Enabled = False
            Pv2Group1Tps3Angle4.Enabled = False
            Pv2Group2Tps1Angle4.Enabled = False
            Pv2Group2Tps2Angle4.Enabled = False
            Pv2Group2Tps3Angle4.Enabled = False
            Pv2Group3Tps1Angle4.Enabled = False
            Pv2Group3Tps2Angle4.Enabled = False
            Pv2Group3Tps3Angle4.Enabled = False
        End If

        ' Points 1 and 2 of PV2 are likewise never disabled, whatever the count.
        If Pv2NrPoints.Value <= 2 Then
            ' For PV2 as well, a count n from 2 to 8 disables (8 − n) × 12 boxes. A count of 2
            ' gives 6 × 12 = 72 disabled.
            Pv2Group1Rpm3.Enabled = False
            Pv2Group2Rpm3.Enabled = False
            Pv2Group3Rpm3.Enabled = False

            Pv2Group1Tps1Angle3.Enabled = False
            Pv2Group1Tps2Angle3.Enabled = False
            Pv2Group1Tps3Angle3.Enabled = False
            Pv2Group2Tps1Angle3.Enabled = False
            Pv2Group2Tps2Angle3.Enabled = False
            Pv2Group2Tps3Angle3.Enabled = False
            Pv2Group3Tps1Angle3.Enabled = False
            Pv2Group3Tps2Angle3.Enabled = False
            Pv2Group3Tps3Angle3.Enabled = False
        End If
    End Sub


    ' --------------------------------------------------------------------------------------------------
    ' Ignition
    ' --------------------------------------------------------------------------------------------------
    ' Ign1 --------------------------------------------------------------

    Private Sub ButtonCopyIgn1Revs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyIgn1Revs.Click
        ' Group 1 is only read and never written, so the order of the copies does not matter and a
        ' second click gives the same result. Only the 25 rpm breakpoints are copied; every other
        ' value in groups 2 and 3 is left as it is.
        Ign1Group2Rpm1.Value = Ign1Group1Rpm1.Value
        ' Source and target are paired by the same suffix, so breakpoint k of group 1 lands in
        ' breakpoint k of group 2. The ignition curves have 25 breakpoints, not the 8 points of
        ' the PV grids, and no enabled state is changed here.
        Ign1Group2Rpm2.Value = Ign1Group1Rpm2.Value
        Ign1Group2Rpm3.Value = Ign1Group1Rpm3.Value
        Ign1Group2Rpm4.Value = Ign1Group1Rpm4.Value
        Ign1Group2Rpm5.Value = Ign1Group1Rpm5.Value
        Ign1Group2Rpm6.Value = Ign1Group1Rpm6.Value
        Ign1Group2Rpm7.Value = Ign1Group1Rpm7.Value
        Ign1Group2Rpm8.Value = Ign1Group1Rpm8.Value
        ' Values are copied exactly as they are. The order or spacing of group 1's breakpoints is
        ' not checked, so whatever group 1 holds is reproduced.
        Ign1Group2Rpm9.Value = Ign1Group1Rpm9.Value
        Ign1Group2Rpm10.Value = Ign1Group1Rpm10.Value
        Ign1Group2Rpm11.Value = Ign1Group1Rpm11.Value
        Ign1Group2Rpm12.Value = Ign1Group1Rpm12.Value
        Ign1Group2Rpm13.Value = Ign1Group1Rpm13.Value
        Ign1Group2Rpm14.Value = Ign1Group1Rpm14.Value
        Ign1Group2Rpm15.Value = Ign1Group1Rpm15.Value
        Ign1Group2Rpm16.Value = Ign1Group1Rpm16.Value
        Ign1Group2Rpm17.Value = Ign1Group1Rpm17.Value
        Ign1Group2Rpm18.Value = Ign1Group1Rpm18.Value
        Ign1Group2Rpm19.Value = Ign1Group1Rpm19.Value
        Ign1Group2Rpm20.Value = Ign1Group1Rpm20.Value
        Ign1Group2Rpm21.Value = Ign1Group1Rpm21.Value
        Ign1Group2Rpm22.Value = Ign1Group1Rpm22.Value
        Ign1Group2Rpm23.Value = Ign1Group1Rpm23.Value
        Ign1Group2Rpm24.Value = Ign1Group1Rpm24.Value
        Ign1Group2Rpm25.Value = Ign1Group1Rpm25.Value

        ' Group 3 is filled straight from group 1 rather than from group 2, so each target matches
        ' group 1 on its own.
        Ign1Group3Rpm1.Value = Ign1Group1Rpm1.Value
        ' Because both passes read group 1, hand edits made to group 2 or 3 after a click are
        ' overwritten by group 1's values on the next click.
        Ign1Group3Rpm2.Value = Ign1Group1Rpm2.Value
        Ign1Group3Rpm3.Value = Ign1Group1Rpm3.Value
        Ign1Group3Rpm4.Value = Ign1Group1Rpm4.Value
        Ign1Group3Rpm5.Value = Ign1Group1Rpm5.Value
        Ign1Group3Rpm6.Value = Ign1Group1Rpm6.Value
        Ign1Group3Rpm7.Value = Ign1Group1Rpm7.Value
        Ign1Group3Rpm8.Value = Ign1Group1Rpm8.Value
        Ign1Group3Rpm9.Value = Ign1Group1Rpm9.Value
        Ign1Group3Rpm10.Value = Ign1Group1Rpm10.Value
        ' For example, whatever value group 1 holds at breakpoint 10, groups 2 and 3 both hold
        ' that same value there after a click, whatever they held before.
        Ign1Group3Rpm11.Value = Ign1Group1Rpm11.Value
        Ign1Group3Rpm12.Value = Ign1Group1Rpm12.Value
        Ign1Group3Rpm13.Value = Ign1Group1Rpm13.Value
        Ign1Group3Rpm14.Value = Ign1Group1Rpm14.Value
        Ign1Group3Rpm15.Value = Ign1Group1Rpm15.Value
        Ign1Group3Rpm16.Value = Ign1Group1Rpm16.Value
        Ign1Group3Rpm17.Value = Ign1Group1Rpm17.Value
        Ign1Group3Rpm18.Value = Ign1Group1Rpm18.Value
        Ign1Group3Rpm19.Value = Ign1Group1Rpm19.Value
        Ign1Group3Rpm20.Value = Ign1Group1Rpm20.Value
        Ign1Group3Rpm21.Value = Ign1Group1Rpm21.Value
        Ign1Group3Rpm22.Value = Ign1Group1Rpm22.Value
        Ign1Group3Rpm23.Value = Ign1Group1Rpm23.Value
        Ign1Group3Rpm24.Value = Ign1Group1Rpm24.Value
        ' The last breakpoint, 25, completes this handler's 50 assignments, 25 for each target
        ' group.
        Ign1Group3Rpm25.Value = Ign1Group1Rpm25.Value
    End Sub

    ' -------------------------------------------------------------------
    ' Ign2 --------------------------------------------------------------

    Private Sub ButtonCopyIgn2Revs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCopyIgn2Revs.Click
        ' This is the same copy as for Ign1, limited to the Ign2 controls. Nothing is copied
        ' between the two curves, so each curve's group 1 must be set on its own.
        Ign2Group2Rpm1.Value = Ign2Group1Rpm1.Value
        ' Pairing is by index, as for Ign1: breakpoint k of Ign2 group 1 goes to breakpoint k of
        ' Ign2 group 2.
        Ign2Group2Rpm2.Value = Ign2Group1Rpm2.Value
        Ign2Group2Rpm3.Value = Ign2Group1Rpm3.Value
        Ign2Group2Rpm4.Value = Ign2Group1Rpm4.Value
        Ign2Group2Rpm5.Value = Ign2Group1Rpm5.Value
        Ign2Group2Rpm6.Value = Ign2Group1Rpm6.Value
        Ign2Group2Rpm7.Value = Ign2Group1Rpm7.Value
        Ign2Group2Rpm8.Value = Ign2Group1Rpm8.Value
        Ign2Group2Rpm9.Value = Ign2Group1Rpm9.Value
        Ign2Group2Rpm10.Value = Ign2Group1Rpm10.Value
        Ign2Group2Rpm11.Value = Ign2Group1Rpm11.Value
        Ign2Group2Rpm12.Value = Ign2Group1Rpm12.Value
        Ign2Group2Rpm13.Value = Ign2Group1Rpm13.Value
        Ign2Group2Rpm14.Value = Ign2Group1Rpm14.Value
        ' Breakpoints from the middle of the curve are copied one by one as well. No range is
        ' skipped, and none depends on any other.
        Ign2Group2Rpm15.Value = Ign2Group1Rpm15.Value
        Ign2Group2Rpm16.Value = Ign2Group1Rpm16.Value
        Ign2Group2Rpm17.Value = Ign2Group1Rpm17.Value
        Ign2Group2Rpm18.Value = Ign2Group1Rpm18.Value
        Ign2Group2Rpm19.Value = Ign2Group1Rpm19.Value
        Ign2Group2Rpm20.Value = Ign2Group1Rpm20.Value
        Ign2Group2Rpm21.Value = Ign2Group1Rpm21.Value
        Ign2Group2Rpm22.Value = Ign2Group1Rpm22.Value
        Ign2Group2Rpm23.Value = Ign2Group1Rpm23.Value
        Ign2Group2Rpm24.Value = Ign2Group1Rpm24.Value
        Ign2Group2Rpm25.Value = Ign2Group1Rpm25.Value

        ' Group 3 is again filled straight from group 1, so both targets end up identical to the
        ' source breakpoints.
        Ign2Group3Rpm1.Value = Ign2Group1Rpm1.Value
        ' As with Ign1, a repeat click gives the same values. Adding a group or a breakpoint means
        ' adding lines here and in the Ign1 handler if the two buttons are to stay alike.
        Ign2Group3Rpm2.Value = Ign2Group1Rpm2.Value
        Ign2Group3Rpm3.Value = Ign2Group1Rpm3.Value
        Ign2Group3Rpm4.Value = Ign2Group1Rpm4.Value
        Ign2Group3Rpm5.Value = Ign2Group1Rpm5.Value
        Ign2Group3Rpm6.Value = Ign2Group1Rpm6.Value
        Ign2Group3Rpm7.Value = Ign2Group1Rpm7.Value
        Ign2Group3Rpm8.Value = Ign2Group1Rpm8.Value
        Ign2Group3Rpm9.Value = Ign2Group1Rpm9.Value
        Ign2Group3Rpm10.Value = Ign2Group1Rpm10.Value
        Ign2Group3Rpm11.Value = Ign2Group1Rpm11.Value
        Ign2Group3Rpm12.Value = Ign2Group1Rpm12.Value
        Ign2Group3Rpm13.Value = Ign2Group1Rpm13.Value
        Ign2Group3Rpm14.Value = Ign2Group1Rpm14.Value
        Ign2Group3Rpm15.Value = Ign2Group1Rpm15.Value
        Ign2Group3Rpm16.Value = Ign2Group1Rpm16.Value
        Ign2Group3Rpm17.Value = Ign2Group1Rpm17.Value
        Ign2Group3Rpm18.Value = Ign2Group1Rpm18.Value
        Ign2Group3Rpm19.Value = Ign2Group1Rpm19.Value
        Ign2Group3Rpm20.Value = Ign2Group1Rpm20.Value
        Ign2Group3Rpm21.Value = Ign2Group1Rpm21.Value
        Ign2Group3Rpm22.Value = Ign2Group1Rpm22.Value
        Ign2Group3Rpm23.Value = Ign2Group1Rpm23.Value
        Ign2Group3Rpm24.Value = Ign2Group1Rpm24.Value
        ' With this last assignment, groups 2 and 3 of Ign2 match group 1 at all 25 breakpoints.
        Ign2Group3Rpm25.Value = Ign2Group1Rpm25.Value

    End Sub

 
End Class
