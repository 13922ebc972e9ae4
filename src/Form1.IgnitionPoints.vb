' Keeps the editable point fields of two ignition curves in step with two point-count values, so
' that only the first N points of each curve can be edited. Each curve has three groups, and each
' group holds an Rpm field and an Angle field per point, which gives six controls per point index.
' Each ValueChanged handler first enables every field from point 5 to point 25 of its curve. It
' then tests the count against each point from 25 down to 5 and disables every point whose index
' is above the count. This class never changes the fields for points 1 to 4, and the two handlers
' share no state, so changing one count leaves the other curve's fields as they were.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    '----------------------------------------------------------------------------------------------------------------------------------
    ' reaction on change of the number of points of Ignition Curve
    '----------------------------------------------------------------------------------------------------------------------------------

    ' Control of number of points of Ignition Curve 1
    Private Sub NrIgnPoints1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NrIgnPoints1.ValueChanged

        ' in order to see also better the points when disabled
        Ign1Group1Rpm5.Enabled = True
        ' The enable pass covers indices 5 to 25 of group 1 Rpm. It must run before the If blocks
        ' below, because those blocks only ever set Enabled to False. Without this pass, raising
        ' the count, for example from 10 back to 20, would leave points 11 to 20 disabled.
        Ign1Group1Rpm6.Enabled = True
        Ign1Group1Rpm7.Enabled = True
        Ign1Group1Rpm8.Enabled = True
        Ign1Group1Rpm9.Enabled = True
        Ign1Group1Rpm10.Enabled = True
        Ign1Group1Rpm11.Enabled = True
        Ign1Group1Rpm12.Enabled = True
        Ign1Group1Rpm13.Enabled = True
        Ign1Group1Rpm14.Enabled = True
        Ign1Group1Rpm15.Enabled = True
        Ign1Group1Rpm16.Enabled = True
        Ign1Group1Rpm17.Enabled = True
        Ign1Group1Rpm18.Enabled = True
        Ign1Group1Rpm19.Enabled = True
        Ign1Group1Rpm20.Enabled = True
        Ign1Group1Rpm21.Enabled = True
        Ign1Group1Rpm22.Enabled = True
        Ign1Group1Rpm23.Enabled = True
        Ign1Group1Rpm24.Enabled = True
        Ign1Group1Rpm25.Enabled = True

        ' Group 2 Rpm fields get the same reset over the same range 5 to 25. All three groups must
        ' be reset, because each disable block below switches off all three groups of a point
        ' together.
        Ign1Group2Rpm5.Enabled = True
        Ign1Group2Rpm6.Enabled = True
        Ign1Group2Rpm7.Enabled = True
        Ign1Group2Rpm8.Enabled = True
        Ign1Group2Rpm9.Enabled = True
        Ign1Group2Rpm10.Enabled = True
        Ign1Group2Rpm11.Enabled = True
        Ign1Group2Rpm12.Enabled = True
        Ign1Group2Rpm13.Enabled = True
        Ign1Group2Rpm14.Enabled = True
        Ign1Group2Rpm15.Enabled = True
        Ign1Group2Rpm16.Enabled = True
        Ign1Group2Rpm17.Enabled = True
        Ign1Group2Rpm18.Enabled = True
        Ign1Group2Rpm19.Enabled = True
        Ign1Group2Rpm20.Enabled = True
        Ign1Group2Rpm21.Enabled = True
        Ign1Group2Rpm22.Enabled = True
        Ign1Group2Rpm23.Enabled = True
        Ign1Group2Rpm24.Enabled = True
        Ign1Group2Rpm25.Enabled = True

        ' The group 3 Rpm reset completes the 63 Rpm fields (three groups times the 21 indices
        ' from 5 to 25) that this handler can change.
        Ign1Group3Rpm5.Enabled = True
        Ign1Group3Rpm6.Enabled = True
        Ign1Group3Rpm7.Enabled = True
        Ign1Group3Rpm8.Enabled = True
        Ign1Group3Rpm9.Enabled = True
        Ign1Group3Rpm10.Enabled = True
        Ign1Group3Rpm11.Enabled = True
        Ign1Group3Rpm12.Enabled = True
        Ign1Group3Rpm13.Enabled = True
        Ign1Group3Rpm14.Enabled = True
        Ign1Group3Rpm15.Enabled = True
        Ign1Group3Rpm16.Enabled = True
        Ign1Group3Rpm17.Enabled = True
        Ign1Group3Rpm18.Enabled = True
        Ign1Group3Rpm19.Enabled = True
        Ign1Group3Rpm20.Enabled = True
        Ign1Group3Rpm21.Enabled = True
        Ign1Group3Rpm22.Enabled = True
        Ign1Group3Rpm23.Enabled = True
        Ign1Group3Rpm24.Enabled = True
        Ign1Group3Rpm25.Enabled = True

        ' The Angle fields are reset in the same way as the Rpm fields. When the handler ends,
        ' each point index therefore has its Rpm and Angle controls in the same enabled state.
        Ign1Group1Angle5.Enabled = True
        Ign1Group1Angle6.Enabled = True
        Ign1Group1Angle7.Enabled = True
        Ign1Group1Angle8.Enabled = True
        Ign1Group1Angle9.Enabled = True
        Ign1Group1Angle10.Enabled = True
        Ign1Group1Angle11.Enabled = True
        Ign1Group1Angle12.Enabled = True
        Ign1Group1Angle13.Enabled = True
        Ign1Group1Angle14.Enabled = True
        Ign1Group1Angle15.Enabled = True
        Ign1Group1Angle16.Enabled = True
        Ign1Group1Angle17.Enabled = True
        Ign1Group1Angle18.Enabled = True
        Ign1Group1Angle19.Enabled = True
        Ign1Group1Angle20.Enabled = True
        Ign1Group1Angle21.Enabled = True
        Ign1Group1Angle22.Enabled = True
        Ign1Group1Angle23.Enabled = True
        Ign1Group1Angle24.Enabled = True
        Ign1Group1Angle25.Enabled = True

        ' Group 2 Angle reset, over the same index range as every other reset list in this
        ' handler.
        Ign1Group2Angle5.Enabled = True
        Ign1Group2Angle6.Enabled = True
        Ign1Group2Angle7.Enabled = True
        Ign1Group2Angle8.Enabled = True
        Ign1Group2Angle9.Enabled = True
        Ign1Group2Angle10.Enabled = True
        Ign1Group2Angle11.Enabled = True
        Ign1Group2Angle12.Enabled = True
        Ign1Group2Angle13.Enabled = True
        Ign1Group2Angle14.Enabled = True
        Ign1Group2Angle15.Enabled = True
        Ign1Group2Angle16.Enabled = True
        Ign1Group2Angle17.Enabled = True
        Ign1Group2Angle18.Enabled = True
        Ign1Group2Angle19.Enabled = True
        Ign1Group2Angle20.Enabled = True
        Ign1Group2Angle21.Enabled = True
        Ign1Group2Angle22.Enabled = True
        Ign1Group2Angle23.Enabled = True
        Ign1Group2Angle24.Enabled = True
        Ign1Group2Angle25.Enabled = True

        ' The group 3 Angle reset ends the enable pass, so that all 126 fields (21 points times
        ' six controls) are enabled before any threshold test runs.
        Ign1Group3Angle5.Enabled = True
        Ign1Group3Angle6.Enabled = True
        Ign1Group3Angle7.Enabled = True
        Ign1Group3Angle8.Enabled = True
        Ign1Group3Angle9.Enabled = True
        Ign1Group3Angle10.Enabled = True
        Ign1Group3Angle11.Enabled = True
        Ign1Group3Angle12.Enabled = True
        Ign1Group3Angle13.Enabled = True
        Ign1Group3Angle14.Enabled = True
        Ign1Group3Angle15.Enabled = True
        Ign1Group3Angle16.Enabled = True
        Ign1Group3Angle17.Enabled = True
        Ign1Group3Angle18.Enabled = True
        Ign1Group3Angle19.Enabled = True
        Ign1Group3Angle20.Enabled = True
        Ign1Group3Angle21.Enabled = True
        Ign1Group3Angle22.Enabled = True
        Ign1Group3Angle23.Enabled = True
        Ign1Group3Angle24.Enabled = True
        Ign1Group3Angle25.Enabled = True

        ' 25 points curve
        If NrIgnPoints1.Value <= 24 Then
            ' Each If below is a separate test, not an ElseIf, so the results add up. A field with
            ' index k is disabled whenever the value is at most k minus 1. For a value of 10,
            ' every block from this one down to the one that tests 10 fires, which disables points
            ' 11 to 25, while points 5 to 10 keep the True set above.
            Ign1Group1Rpm25.Enabled = False
            Ign1Group2Rpm25.Enabled = False
            Ign1Group3Rpm25.Enabled = False

            ' The Angle fields of point 25 follow its Rpm fields, so a point that is cut is
            ' disabled in all six of its controls at once.
            Ign1Group1Angle25.Enabled = False
            Ign1Group2Angle25.Enabled = False
            Ign1Group3Angle25.Enabled = False
        End If

        ' 24 points curve
        If NrIgnPoints1.Value <= 23 Then
            ' The label above each block names the curve length at which that block's point is the
            ' last one kept. Point 24 is cut for values of 23 or less. Because every block only
            ' disables, their top-to-bottom order does not change the final result.
            Ign1Group1Rpm24.Enabled = False
            Ign1Group2Rpm24.Enabled = False
            Ign1Group3Rpm24.Enabled = False

            Ign1Group1Angle24.Enabled = False
            Ign1Group2Angle24.Enabled = False
            Ign1Group3Angle24.Enabled = False
        End If
        ' 23 points curve
        If NrIgnPoints1.Value <= 22 Then
            ' With a value of 22, this block and the two above it fire, which leaves points 5 to
            ' 22 enabled and points 23 to 25 disabled.
            Ign1Group1Rpm23.Enabled = False
            Ign1Group2Rpm23.Enabled = False
            Ign1Group3Rpm23.Enabled = False

            Ign1Group1Angle23.Enabled = False
            Ign1Group2Angle23.Enabled = False
            Ign1Group3Angle23.Enabled = False

        End If

        ' 22 points curve
        If NrIgnPoints1.Value <= 21 Then
            ' Point 22 is cut when the value is 21 or less. A value of exactly 22 fails this test,
            ' which is why each comparison uses <= with one less than the point index.
            Ign1Group1Rpm22.Enabled = False
            Ign1Group2Rpm22.Enabled = False
            Ign1Group3Rpm22.Enabled = False

            Ign1Group1Angle22.Enabled = False
            Ign1Group2Angle22.Enabled = False
            Ign1Group3Angle22.Enabled = False

        End If

        ' 21 points curve
        If NrIgnPoints1.Value <= 20 Then
            ' With a value of 20, the first five blocks fire, and points 21 to 25 are disabled in
            ' all three groups.
            Ign1Group1Rpm21.Enabled = False
            Ign1Group2Rpm21.Enabled = False
            Ign1Group3Rpm21.Enabled = False

            Ign1Group1Angle21.Enabled = False
            Ign1Group2Angle21.Enabled = False
            Ign1Group3Angle21.Enabled = False


        End If

        ' 20 points curve
        If NrIgnPoints1.Value <= 19 Then
            ' If the value is not a whole number, the same test still decides: 19.5 is not at most
            ' 19, so point 20 stays enabled while point 21 and above are disabled.
            Ign1Group1Rpm20.Enabled = False
            Ign1Group2Rpm20.Enabled = False
            Ign1Group3Rpm20.Enabled = False

            Ign1Group1Angle20.Enabled = False
            Ign1Group2Angle20.Enabled = False
            Ign1Group3Angle20.Enabled = False


        End If

        ' 19 points curve
        If NrIgnPoints1.Value <= 18 Then
            ' At a value of 18, the fields of points 19 through 25 are all disabled, which is 42
            ' controls in total (seven points times six).
            Ign1Group1Rpm19.Enabled = False
            Ign1Group2Rpm19.Enabled = False
            Ign1Group3Rpm19.Enabled = False

            Ign1Group1Angle19.Enabled = False
            Ign1Group2Angle19.Enabled = False
            Ign1Group3Angle19.Enabled = False


        End If

        ' 18 points curve
        If NrIgnPoints1.Value <= 17 Then
            ' Point 18 is cut for values up to 17. At that value the 48 controls of points 18 to
            ' 25 end disabled, and the 78 controls of points 5 to 17 stay enabled.
            Ign1Group1Rpm18.Enabled = False
            Ign1Group2Rpm18.Enabled = False
            Ign1Group3Rpm18.Enabled = False

            Ign1Group1Angle18.Enabled = False
            Ign1Group2Angle18.Enabled = False
            Ign1Group3Angle18.Enabled = False


        End If

        ' 17 points curve
        If NrIgnPoints1.Value <= 16 Then
            ' Point 17 drops out for values of 16 or less. Each block repeats the same six-control
            ' pattern for a single index, so a newly added point needs its own block in this
            ' shape.
            Ign1Group1Rpm17.Enabled = False
            Ign1Group2Rpm17.Enabled = False
            Ign1Group3Rpm17.Enabled = False

            Ign1Group1Angle17.Enabled = False
            Ign1Group2Angle17.Enabled = False
            Ign1Group3Angle17.Enabled = False

        End If

        ' 16 points curve
        If NrIgnPoints1.Value <= 15 Then
            ' Point 16 is cut when the value is at most 15. Points 5 to 15 keep the True set by
            ' the reset pass at the top.
            Ign1Group1Rpm16.Enabled = False
            Ign1Group2Rpm16.Enabled = False
            Ign1Group3Rpm16.Enabled = False

            Ign1Group1Angle16.Enabled = False
            Ign1Group2Angle16.Enabled = False
            Ign1Group3Angle16.Enabled = False


        End If

        ' 15 points curve
        If NrIgnPoints1.Value <= 14 Then
            ' Point 15 is cut for values of 14 or less. All three groups lose the point together,
            ' so no group can keep more points than the others.
            Ign1Group1Rpm15.Enabled = False
            Ign1Group2Rpm15.Enabled = False
            Ign1Group3Rpm15.Enabled = False

            Ign1Group1Angle15.Enabled = False
            Ign1Group2Angle15.Enabled = False
            Ign1Group3Angle15.Enabled = False


        End If

        ' 14 points curve
        If NrIgnPoints1.Value <= 13 Then
            ' Point 14 is disabled for values up to 13. At 13, the controls of points 14 to 25,
            ' which is 72 fields, are disabled.
            Ign1Group1Rpm14.Enabled = False
            Ign1Group2Rpm14.Enabled = False
            Ign1Group3Rpm14.Enabled = False

            Ign1Group1Angle14.Enabled = False
            Ign1Group2Angle14.Enabled = False
            Ign1Group3Angle14.Enabled = False


        End If

        ' 13 points curve
        If NrIgnPoints1.Value <= 12 Then
            ' Point 13 goes for values of 12 or less. Because every earlier block also fires at
            ' such values, the disabled range always runs without gaps from the cut point up to
            ' 25.
            Ign1Group1Rpm13.Enabled = False
            Ign1Group2Rpm13.Enabled = False
            Ign1Group3Rpm13.Enabled = False

            Ign1Group1Angle13.Enabled = False
            Ign1Group2Angle13.Enabled = False
            Ign1Group3Angle13.Enabled = False


        End If

        ' 12 points curve
        If NrIgnPoints1.Value <= 11 Then
            ' Point 12 is cut when the value is at most 11, and its Rpm and Angle fields in every
            ' group are switched off.
            Ign1Group1Rpm12.Enabled = False
            Ign1Group2Rpm12.Enabled = False
            Ign1Group3Rpm12.Enabled = False

            Ign1Group1Angle12.Enabled = False
            Ign1Group2Angle12.Enabled = False
            Ign1Group3Angle12.Enabled = False

        End If

        ' 11 points curve
        If NrIgnPoints1.Value <= 10 Then
            ' Point 11 is disabled for values of 10 or less, which matches the worked case of 10
            ' noted at the first block.
            Ign1Group1Rpm11.Enabled = False
            Ign1Group2Rpm11.Enabled = False
            Ign1Group3Rpm11.Enabled = False

            Ign1Group1Angle11.Enabled = False
            Ign1Group2Angle11.Enabled = False
            Ign1Group3Angle11.Enabled = False

        End If

        ' 10 points curve
        If NrIgnPoints1.Value <= 9 Then
            ' Point 10 is cut for values up to 9. At that value 16 points are disabled, and only
            ' points 5 to 9 stay enabled within the range this handler manages.
            Ign1Group1Rpm10.Enabled = False
            Ign1Group2Rpm10.Enabled = False
            Ign1Group3Rpm10.Enabled = False

            Ign1Group1Angle10.Enabled = False
            Ign1Group2Angle10.Enabled = False
            Ign1Group3Angle10.Enabled = False

        End If

        ' 9 points curve
        If NrIgnPoints1.Value <= 8 Then
            ' Point 9 is cut when the value is 8 or less, again in all three groups and in both
            ' field kinds.
            Ign1Group1Rpm9.Enabled = False
            Ign1Group2Rpm9.Enabled = False
            Ign1Group3Rpm9.Enabled = False

            Ign1Group1Angle9.Enabled = False
            Ign1Group2Angle9.Enabled = False
            Ign1Group3Angle9.Enabled = False

        End If

        ' 8 points curve
        If NrIgnPoints1.Value <= 7 Then
            ' Point 8 drops out for values of 7 or less. The test reads the current value again,
            ' so no value is kept from earlier calls.
            Ign1Group1Rpm8.Enabled = False
            Ign1Group2Rpm8.Enabled = False
            Ign1Group3Rpm8.Enabled = False

            Ign1Group1Angle8.Enabled = False
            Ign1Group2Angle8.Enabled = False
            Ign1Group3Angle8.Enabled = False


        End If

        ' 7 points curve
        If NrIgnPoints1.Value <= 6 Then
            ' Point 7 is disabled for values up to 6. At 6, only point 5 and point 6 remain
            ' enabled among the managed fields.
            Ign1Group1Rpm7.Enabled = False
            Ign1Group2Rpm7.Enabled = False
            Ign1Group3Rpm7.Enabled = False

            Ign1Group1Angle7.Enabled = False
            Ign1Group2Angle7.Enabled = False
            Ign1Group3Angle7.Enabled = False


        End If

        ' 6 points curve
        If NrIgnPoints1.Value <= 5 Then
            ' Point 6 is cut when the value is at most 5. A value of 5 leaves point 5 as the only
            ' enabled index from 5 upward.
            Ign1Group1Rpm6.Enabled = False
            Ign1Group2Rpm6.Enabled = False
            Ign1Group3Rpm6.Enabled = False

            Ign1Group1Angle6.Enabled = False
            Ign1Group2Angle6.Enabled = False
            Ign1Group3Angle6.Enabled = False


        End If


        ' 5 points curve
        If NrIgnPoints1.Value <= 4 Then
            ' This is the lowest threshold. For a value of 4 or less every block has fired, so all
            ' 126 fields from point 5 to point 25 end disabled. A value of 25 or more fires no
            ' block, so all of them stay enabled.
            Ign1Group1Rpm5.Enabled = False
            Ign1Group2Rpm5.Enabled = False
            Ign1Group3Rpm5.Enabled = False

            ' No block handles points 1 to 4, so a count below 5 does not disable them. Their
            ' Enabled state is whatever it was before this handler ran.
            Ign1Group1Angle5.Enabled = False
            Ign1Group2Angle5.Enabled = False
            Ign1Group3Angle5.Enabled = False


        End If

    End Sub

    ' Control of number of points of Ignition Curve 2
    Private Sub NrIgnPoints2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NrIgnPoints2.ValueChanged

        ' in order to see also better the points when disabled
        Ign2Group1Rpm5.Enabled = True
        ' This is the same reset-then-disable pass as the handler for curve 1, but it is driven by
        ' NrIgnPoints2 and changes only Ign2 fields. The enable pass must again come first,
        ' because the blocks below can only disable.
        Ign2Group1Rpm6.Enabled = True
        Ign2Group1Rpm7.Enabled = True
        Ign2Group1Rpm8.Enabled = True
        Ign2Group1Rpm9.Enabled = True
        Ign2Group1Rpm10.Enabled = True
        Ign2Group1Rpm11.Enabled = True
        Ign2Group1Rpm12.Enabled = True
        Ign2Group1Rpm13.Enabled = True
        Ign2Group1Rpm14.Enabled = True
        Ign2Group1Rpm15.Enabled = True
        Ign2Group1Rpm16.Enabled = True
        Ign2Group1Rpm17.Enabled = True
        Ign2Group1Rpm18.Enabled = True
        Ign2Group1Rpm19.Enabled = True
        Ign2Group1Rpm20.Enabled = True
        Ign2Group1Rpm21.Enabled = True
        Ign2Group1Rpm22.Enabled = True
        Ign2Group1Rpm23.Enabled = True
        Ign2Group1Rpm24.Enabled = True
        Ign2Group1Rpm25.Enabled = True

        ' Group 2 Rpm fields of curve 2 are reset over indices 5 to 25, matching the range that
        ' the threshold blocks test.
        Ign2Group2Rpm5.Enabled = True
        Ign2Group2Rpm6.Enabled = True
        Ign2Group2Rpm7.Enabled = True
        Ign2Group2Rpm8.Enabled = True
        Ign2Group2Rpm9.Enabled = True
        Ign2Group2Rpm10.Enabled = True
        Ign2Group2Rpm11.Enabled = True
        Ign2Group2Rpm12.Enabled = True
        Ign2Group2Rpm13.Enabled = True
        Ign2Group2Rpm14.Enabled = True
        Ign2Group2Rpm15.Enabled = True
        Ign2Group2Rpm16.Enabled = True
        Ign2Group2Rpm17.Enabled = True
        Ign2Group2Rpm18.Enabled = True
        Ign2Group2Rpm19.Enabled = True
        Ign2Group2Rpm20.Enabled = True
        Ign2Group2Rpm21.Enabled = True
        Ign2Group2Rpm22.Enabled = True
        Ign2Group2Rpm23.Enabled = True
        Ign2Group2Rpm24.Enabled = True
        Ign2Group2Rpm25.Enabled = True

        ' The group 3 Rpm reset completes the 63 Rpm fields of curve 2 that this handler can
        ' change.
        Ign2Group3Rpm5.Enabled = True
        Ign2Group3Rpm6.Enabled = True
        Ign2Group3Rpm7.Enabled = True
        Ign2Group3Rpm8.Enabled = True
        Ign2Group3Rpm9.Enabled = True
        Ign2Group3Rpm10.Enabled = True
        Ign2Group3Rpm11.Enabled = True
        Ign2Group3Rpm12.Enabled = True
        Ign2Group3Rpm13.Enabled = True
        Ign2Group3Rpm14.Enabled = True
        Ign2Group3Rpm15.Enabled = True
        Ign2Group3Rpm16.Enabled = True
        Ign2Group3Rpm17.Enabled = True
        Ign2Group3Rpm18.Enabled = True
        Ign2Group3Rpm19.Enabled = True
        Ign2Group3Rpm20.Enabled = True
        Ign2Group3Rpm21.Enabled = True
        Ign2Group3Rpm22.Enabled = True
        Ign2Group3Rpm23.Enabled = True
        Ign2Group3Rpm24.Enabled = True
        Ign2Group3Rpm25.Enabled = True

        ' The Angle fields of curve 2 are reset like their Rpm fields, so each index ends with its
        ' Rpm and Angle controls in the same enabled state.
        Ign2Group1Angle5.Enabled = True
        Ign2Group1Angle6.Enabled = True
        Ign2Group1Angle7.Enabled = True
        Ign2Group1Angle8.Enabled = True
        Ign2Group1Angle9.Enabled = True
        Ign2Group1Angle10.Enabled = True
        Ign2Group1Angle11.Enabled = True
        Ign2Group1Angle12.Enabled = True
        Ign2Group1Angle13.Enabled = True
        Ign2Group1Angle14.Enabled = True
        Ign2Group1Angle15.Enabled = True
        Ign2Group1Angle16.Enabled = True
        Ign2Group1Angle17.Enabled = True
        Ign2Group1Angle18.Enabled = True
        Ign2Group1Angle19.Enabled = True
        Ign2Group1Angle20.Enabled = True
        Ign2Group1Angle21.Enabled = True
        Ign2Group1Angle22.Enabled = True
        Ign2Group1Angle23.Enabled = True
        Ign2Group1Angle24.Enabled = True
        Ign2Group1Angle25.Enabled = True

        ' Group 2 Angle reset for curve 2, over the same index range.
        Ign2Group2Angle5.Enabled = True
        Ign2Group2Angle6.Enabled = True
        Ign2Group2Angle7.Enabled = True
        Ign2Group2Angle8.Enabled = True
        Ign2Group2Angle9.Enabled = True
        Ign2Group2Angle10.Enabled = True
        Ign2Group2Angle11.Enabled = True
        Ign2Group2Angle12.Enabled = True
        Ign2Group2Angle13.Enabled = True
        Ign2Group2Angle14.Enabled = True
        Ign2Group2Angle15.Enabled = True
        Ign2Group2Angle16.Enabled = True
        Ign2Group2Angle17.Enabled = True
        Ign2Group2Angle18.Enabled = True
        Ign2Group2Angle19.Enabled = True
        Ign2Group2Angle20.Enabled = True
        Ign2Group2Angle21.Enabled = True
        Ign2Group2Angle22.Enabled = True
        Ign2Group2Angle23.Enabled = True
        Ign2Group2Angle24.Enabled = True
        Ign2Group2Angle25.Enabled = True

        ' The last reset list. After it, all 126 managed fields of curve 2 are enabled before the
        ' tests run.
        Ign2Group3Angle5.Enabled = True
        Ign2Group3Angle6.Enabled = True
        Ign2Group3Angle7.Enabled = True
        Ign2Group3Angle8.Enabled = True
        Ign2Group3Angle9.Enabled = True
        Ign2Group3Angle10.Enabled = True
        Ign2Group3Angle11.Enabled = True
        Ign2Group3Angle12.Enabled = True
        Ign2Group3Angle13.Enabled = True
        Ign2Group3Angle14.Enabled = True
        Ign2Group3Angle15.Enabled = True
        Ign2Group3Angle16.Enabled = True
        Ign2Group3Angle17.Enabled = True
        Ign2Group3Angle18.Enabled = True
        Ign2Group3Angle19.Enabled = True
        Ign2Group3Angle20.Enabled = True
        Ign2Group3Angle21.Enabled = True
        Ign2Group3Angle22.Enabled = True
        Ign2Group3Angle23.Enabled = True
        Ign2Group3Angle24.Enabled = True
        Ign2Group3Angle25.Enabled = True

        ' 25 points curve
        If NrIgnPoints2.Value <= 24 Then
            ' As in the curve 1 handler, each If is independent and the results add up. Point k is
            ' disabled when NrIgnPoints2 is at most k minus 1. A value of 12 fires every block
            ' from here down to the one that tests 12, which disables points 13 to 25.
            Ign2Group1Rpm25.Enabled = False
            Ign2Group2Rpm25.Enabled = False
            Ign2Group3Rpm25.Enabled = False

            ' Point 25's Angle fields are switched off together with its Rpm fields, so the whole
            ' point is cut in all three groups.
            Ign2Group1Angle25.Enabled = False
            Ign2Group2Angle25.Enabled = False
            Ign2Group3Angle25.Enabled = False
        End If

        ' 24 points curve
        If NrIgnPoints2.Value <= 23 Then
            ' Point 24 is cut for values of 23 or less. The order of the blocks does not affect
            ' the result, because none of them enables anything.
            Ign2Group1Rpm24.Enabled = False
            Ign2Group2Rpm24.Enabled = False
            Ign2Group3Rpm24.Enabled = False

            Ign2Group1Angle24.Enabled = False
            Ign2Group2Angle24.Enabled = False
            Ign2Group3Angle24.Enabled = False
        End If
        ' 23 points curve
        If NrIgnPoints2.Value <= 22 Then
            ' A value of 22 fires this block and the two above it, which leaves points 5 to 22 of
            ' curve 2 enabled.
            Ign2Group1Rpm23.Enabled = False
            Ign2Group2Rpm23.Enabled = False
            Ign2Group3Rpm23.Enabled = False

            Ign2Group1Angle23.Enabled = False
            Ign2Group2Angle23.Enabled = False
            Ign2Group3Angle23.Enabled = False

        End If

        ' 22 points curve
        If NrIgnPoints2.Value <= 21 Then
            ' Point 22 stays enabled at a value of exactly 22, because the test compares against
            ' 21.
            Ign2Group1Rpm22.Enabled = False
            Ign2Group2Rpm22.Enabled = False
            Ign2Group3Rpm22.Enabled = False

            Ign2Group1Angle22.Enabled = False
            Ign2Group2Angle22.Enabled = False
            Ign2Group3Angle22.Enabled = False

        End If

        ' 21 points curve
        If NrIgnPoints2.Value <= 20 Then
            ' Point 21 is cut for values up to 20. At 20, points 21 to 25, which is 30 controls,
            ' are disabled.
            Ign2Group1Rpm21.Enabled = False
            Ign2Group2Rpm21.Enabled = False
            Ign2Group3Rpm21.Enabled = False

            Ign2Group1Angle21.Enabled = False
            Ign2Group2Angle21.Enabled = False
            Ign2Group3Angle21.Enabled = False


        End If

        ' 20 points curve
        If NrIgnPoints2.Value <= 19 Then
            ' Point 20 is disabled for values of 19 or less in every group of curve 2.
            Ign2Group1Rpm20.Enabled = False
            Ign2Group2Rpm20.Enabled = False
            Ign2Group3Rpm20.Enabled = False

            Ign2Group1Angle20.Enabled = False
            Ign2Group2Angle20.Enabled = False
            Ign2Group3Angle20.Enabled = False


        End If

        ' 19 points curve
        If NrIgnPoints2.Value <= 18 Then
            ' Point 19 is cut at 18 or less. At 18, 42 controls of curve 2 end disabled.
            Ign2Group1Rpm19.Enabled = False
            Ign2Group2Rpm19.Enabled = False
            Ign2Group3Rpm19.Enabled = False

            Ign2Group1Angle19.Enabled = False
            Ign2Group2Angle19.Enabled = False
            Ign2Group3Angle19.Enabled = False


        End If

        ' 18 points curve
        If NrIgnPoints2.Value <= 17 Then
            ' Point 18 is cut for values of 17 or less. These blocks never read NrIgnPoints1, so
            ' curve 1 is unaffected.
            Ign2Group1Rpm18.Enabled = False
            Ign2Group2Rpm18.Enabled = False
            Ign2Group3Rpm18.Enabled = False

            Ign2Group1Angle18.Enabled = False
            Ign2Group2Angle18.Enabled = False
            Ign2Group3Angle18.Enabled = False


        End If

        ' 17 points curve
        If NrIgnPoints2.Value <= 16 Then
            ' Point 17 drops out for values up to 16, and all six of its controls go together.
            Ign2Group1Rpm17.Enabled = False
            Ign2Group2Rpm17.Enabled = False
            Ign2Group3Rpm17.Enabled = False

            Ign2Group1Angle17.Enabled = False
            Ign2Group2Angle17.Enabled = False
            Ign2Group3Angle17.Enabled = False

        End If

        ' 16 points curve
        If NrIgnPoints2.Value <= 15 Then
            ' Point 16 is disabled when the value is at most 15.
            Ign2Group1Rpm16.Enabled = False
            Ign2Group2Rpm16.Enabled = False
            Ign2Group3Rpm16.Enabled = False

            Ign2Group1Angle16.Enabled = False
            Ign2Group2Angle16.Enabled = False
            Ign2Group3Angle16.Enabled = False


        End If

        ' 15 points curve
        If NrIgnPoints2.Value <= 14 Then
            ' Point 15 is cut for values of 14 or less.
            Ign2Group1Rpm15.Enabled = False
            Ign2Group2Rpm15.Enabled = False
            Ign2Group3Rpm15.Enabled = False

            Ign2Group1Angle15.Enabled = False
            Ign2Group2Angle15.Enabled = False
            Ign2Group3Angle15.Enabled = False


        End If

        ' 14 points curve
        If NrIgnPoints2.Value <= 13 Then
            ' Point 14 is cut for values up to 13. At 13, 72 fields of curve 2 are disabled.
            Ign2Group1Rpm14.Enabled = False
            Ign2Group2Rpm14.Enabled = False
            Ign2Group3Rpm14.Enabled = False

            Ign2Group1Angle14.Enabled = False
            Ign2Group2Angle14.Enabled = False
            Ign2Group3Angle14.Enabled = False


        End If

        ' 13 points curve
        If NrIgnPoints2.Value <= 12 Then
            ' Point 13 goes for values of 12 or less, which matches the example given at the first
            ' block of this handler.
            Ign2Group1Rpm13.Enabled = False
            Ign2Group2Rpm13.Enabled = False
            Ign2Group3Rpm13.Enabled = False

            Ign2Group1Angle13.Enabled = False
            Ign2Group2Angle13.Enabled = False
            Ign2Group3Angle13.Enabled = False


        End If

        ' 12 points curve
        If NrIgnPoints2.Value <= 11 Then
            ' Point 12 is disabled when the value is at most 11.
            Ign2Group1Rpm12.Enabled = False
            Ign2Group2Rpm12.Enabled = False
            Ign2Group3Rpm12.Enabled = False

            Ign2Group1Angle12.Enabled = False
            Ign2Group2Angle12.Enabled = False
            Ign2Group3Angle12.Enabled = False

        End If

        ' 11 points curve
        If NrIgnPoints2.Value <= 10 Then
            ' Point 11 is cut for values of 10 or less.
            Ign2Group1Rpm11.Enabled = False
            Ign2Group2Rpm11.Enabled = False
            Ign2Group3Rpm11.Enabled = False

            Ign2Group1Angle11.Enabled = False
            Ign2Group2Angle11.Enabled = False
            Ign2Group3Angle11.Enabled = False

        End If

        ' 10 points curve
        If NrIgnPoints2.Value <= 9 Then
            ' Point 10 is cut for values up to 9, leaving only points 5 to 9 enabled within the
            ' managed range.
            Ign2Group1Rpm10.Enabled = False
            Ign2Group2Rpm10.Enabled = False
            Ign2Group3Rpm10.Enabled = False

            Ign2Group1Angle10.Enabled = False
            Ign2Group2Angle10.Enabled = False
            Ign2Group3Angle10.Enabled = False

        End If

        ' 9 points curve
        If NrIgnPoints2.Value <= 8 Then
            ' Point 9 is disabled for values of 8 or less.
            Ign2Group1Rpm9.Enabled = False
            Ign2Group2Rpm9.Enabled = False
            Ign2Group3Rpm9.Enabled = False

            Ign2Group1Angle9.Enabled = False
            Ign2Group2Angle9.Enabled = False
            Ign2Group3Angle9.Enabled = False

        End If

        ' 8 points curve
        If NrIgnPoints2.Value <= 7 Then
            ' Point 8 drops out for values up to 7.
            Ign2Group1Rpm8.Enabled = False
            Ign2Group2Rpm8.Enabled = False
            Ign2Group3Rpm8.Enabled = False

            Ign2Group1Angle8.Enabled = False
            Ign2Group2Angle8.Enabled = False
            Ign2Group3Angle8.Enabled = False


        End If

        ' 7 points curve
        If NrIgnPoints2.Value <= 6 Then
            ' Point 7 is cut for values of 6 or less.
            Ign2Group1Rpm7.Enabled = False
            Ign2Group2Rpm7.Enabled = False
            Ign2Group3Rpm7.Enabled = False

            Ign2Group1Angle7.Enabled = False
            Ign2Group2Angle7.Enabled = False
            Ign2Group3Angle7.Enabled = False


        End If

        ' 6 points curve
        If NrIgnPoints2.Value <= 5 Then
            ' Point 6 is disabled when the value is at most 5, which leaves point 5 as the only
            ' enabled managed index.
            Ign2Group1Rpm6.Enabled = False
            Ign2Group2Rpm6.Enabled = False
            Ign2Group3Rpm6.Enabled = False

            Ign2Group1Angle6.Enabled = False
            Ign2Group2Angle6.Enabled = False
            Ign2Group3Angle6.Enabled = False


        End If


        ' 5 points curve
        If NrIgnPoints2.Value <= 4 Then
            ' For a value of 4 or less, every block in this handler has fired, so all 126 managed
            ' fields of curve 2 end disabled. For 25 or more, none fire and all stay enabled.
            Ign2Group1Rpm5.Enabled = False
            Ign2Group2Rpm5.Enabled = False
            Ign2Group3Rpm5.Enabled = False

            ' Points 1 to 4 of curve 2 are never touched here, so they keep their prior Enabled
            ' state whatever the count is.
            Ign2Group1Angle5.Enabled = False
            Ign2Group2Angle5.Enabled = False
            Ign2Group3Angle5.Enabled = False


        End If

    End Sub

#End Region


End Class
