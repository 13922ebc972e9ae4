' Copies every setting in the shared text avrDataString into Form1's controls, one tag after
' another from 05 to 56, and then warns when dataError is 1. GetDataPosition locates each value
' and GetDataLength measures it. The slice goes into its control as plain text, as a number raised
' by one, or as a check-box state. Once all fields are in, a walk over Form1's whole control tree
' sets each NumericUpDown's text again so its Value matches what it shows. The boxes filled here
' are the ones the copy handlers, the throttle calibration dialogs and the power valve tests read
' afterwards.
Partial Module pdci26v_mod
    ''' <summary>
    ''' Fills the main form from the settings text in avrDataString. Each field is found by a tag of
    ''' two lowercase hex digits and a colon. Tags that hold a list also take an element index. Most
    ''' values go into their controls as text, unchanged. The two map numbers are shown one higher,
    ''' and check boxes go through a String-to-Boolean conversion. dataError is only ever set to 0
    ''' inside this method and is tested after the last field. A 1 at the end can therefore only
    ''' come from the calls made in between. Resetting it first stops a flag left by an earlier load
    ''' from raising the message for this string. Form1 is the form's default instance, so the
    ''' values land in that instance only.
    ''' </summary>
    Public Sub ShowDataString()
        ' Counter for the tag 0a loop only. When that loop ends it holds 25, and nothing reads it
        ' again.
        Dim i As Byte
        ' Counter for the tag 0b loop only. Like i, it holds 25 once its loop ends and is not used
        ' after that.
        Dim j As Byte
        ' Shared by every loop from tag 0c onward. None of those loops is nested in another, so
        ' one counter is enough. A loop placed inside another loop that also used k would
        ' overwrite the outer count.
        Dim k As Byte
        ' Character index of the current field's first character, as returned by GetDataPosition.
        ' Every lookup overwrites it, so it only ever describes the field about to be assigned.
        Dim dataStart As UInt32
        ' Character count of the current field, as returned by GetDataLength for the start just
        ' found. With dataStart it forms the argument pair of every Substring call below.
        Dim dataLength As UInt32

        'data error reset
        dataError = 0

        ' dataStart and dataLength are shared by every field in this method. Each GetDataLength
        ' call must come straight after the GetDataPosition call for the same tag. A lookup placed
        ' between the two would measure the length against the wrong start.
        dataStart = GetDataPosition(avrDataString, "05:", 0)
        ' Worked example: a start of 12 and a length of 3 make the Substring below take characters
        ' 12, 13 and 14 of avrDataString and nothing else.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Substring raises ArgumentOutOfRangeException when dataStart plus dataLength runs past
        ' the end of avrDataString. Nothing in this method catches it, so a field that does not
        ' fit stops the fill at that point. Later controls keep their old values and the error
        ' message at the end is never reached. Both UInt32 values are narrowed to Integer for the
        ' call, which raises OverflowException above Integer.MaxValue.
        Form1.StaticAngle.Text = avrDataString.Substring(dataStart, dataLength)

        ' Tag 06 is the second of five single-value fields in a row, 05 to 09. Each is read only
        ' at element 0, and none is looped over.
        dataStart = GetDataPosition(avrDataString, "06:", 0)
        ' The length is measured from tag 06's own start, so a field of a different width than tag
        ' 05 is cut correctly.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' RevLimit gets the slice exactly as it stands. No conversion runs, so leading zeros or
        ' spaces in the field are handed over too.
        Form1.RevLimit.Text = avrDataString.Substring(dataStart, dataLength)

        ' Tag 07 follows the same three steps: position, length, assignment.
        dataStart = GetDataPosition(avrDataString, "07:", 0)
        ' Recomputed from the new start; the tag 06 length is not reused.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' DelayComp gets the raw slice. Unlike IgnitionMap two fields on, no CDbl call is made
        ' here.
        Form1.DelayComp.Text = avrDataString.Substring(dataStart, dataLength)

        ' Tag 08 is the last plain single value before the map number.
        dataStart = GetDataPosition(avrDataString, "08:", 0)
        ' Measured from tag 08's start, found on the line above.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' PulsesPerRev is shown as stored, with no scaling applied.
        Form1.PulsesPerRev.Text = avrDataString.Substring(dataStart, dataLength)

        ' Tag 09 is the only one of the fields 05 to 09 that passes through a numeric conversion
        ' before it is shown.
        dataStart = GetDataPosition(avrDataString, "09:", 0)
        ' The sum below is a Double, and assigning it to Text turns it back into a string. A
        ' stored "4" becomes 5.0, which the conversion writes as "5" with no decimal part.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' The map number is shown one higher than the stored value: stored "0" appears as 1 and
        ' stored "2" as 3. Anything that turns this box back into the stored value has to take the
        ' one off again. Text that is not a number under the current culture, an empty field
        ' included, makes CDbl raise InvalidCastException.
        Form1.IgnitionMap.Text = CDbl(avrDataString.Substring(dataStart, dataLength)) + 1

        'ignitions
        For i = &H0 To &H18
            ' The loop index is passed as the element number within the tagged list, and element i
            ' fills box i + 1. Index 0 fills Angle1 and index 24 (&H18) fills Angle25, giving 25
            ' values. i is a Byte, so a loop bound must stay below 255; at 255 the counter would
            ' overflow on its final step.
            dataStart = GetDataPosition(avrDataString, "0a:", i)
            ' Each of the 25 passes makes a fresh position and length lookup for element i of tag
            ' 0a. The tag text stays fixed while only the element number changes, so this table
            ' costs 25 pairs of calls.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Every If in the chain is tested on each pass and exactly one matches, so the chain
            ' acts as a lookup from index to control. A new element needs both a higher loop bound
            ' and its own If. An index with no matching If is located but written nowhere.
            If i = &H0 Then
                ' Element 0 of tag 0a. The Substring call sits inside the If, so the slice is cut
                ' only for the control that matches i. The other 24 tests cost just a comparison.
                Form1.Ign1Group1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H1 Then
                ' On the pass where i is 1, this is the only assignment that runs. Angle2 gets
                ' element 1.
                Form1.Ign1Group1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H2 Then
                Form1.Ign1Group1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H3 Then
                Form1.Ign1Group1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H4 Then
                Form1.Ign1Group1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H5 Then
                Form1.Ign1Group1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H6 Then
                Form1.Ign1Group1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H7 Then
                ' &H7 is 7, so element 7 goes to Angle8, one higher in the box name.
                Form1.Ign1Group1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H8 Then
                Form1.Ign1Group1Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H9 Then
                Form1.Ign1Group1Angle10.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &HA Then
                Form1.Ign1Group1Angle11.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &HB Then
                Form1.Ign1Group1Angle12.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &HC Then
                ' &HC is 12 in decimal, so it fills Angle13. Each hex literal in these tests reads
                ' as the decimal index, and the box number is that index plus one.
                Form1.Ign1Group1Angle13.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &HD Then
                Form1.Ign1Group1Angle14.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &HE Then
                Form1.Ign1Group1Angle15.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &HF Then
                Form1.Ign1Group1Angle16.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H10 Then
                ' &H10 is 16, filling Angle17. From here on the hex tests carry two digits.
                Form1.Ign1Group1Angle17.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H11 Then
                Form1.Ign1Group1Angle18.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H12 Then
                Form1.Ign1Group1Angle19.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H13 Then
                Form1.Ign1Group1Angle20.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H14 Then
                Form1.Ign1Group1Angle21.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H15 Then
                Form1.Ign1Group1Angle22.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H16 Then
                Form1.Ign1Group1Angle23.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H17 Then
                Form1.Ign1Group1Angle24.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If i = &H18 Then
                ' &H18 is 24, the last index and the loop's upper bound, filling Angle25.
                ' ButtonCopyIgn1Angle_Click reads these same 25 group 1 boxes as the source for
                ' groups 2 and 3.
                Form1.Ign1Group1Angle25.Text = avrDataString.Substring(dataStart, dataLength)
            End If
        Next i 'next ignition1

        ' Tag 0b holds the second ignition's group 1 angles, indices 0 to 24. The angle tags
        ' alternate between ignition 1 and ignition 2 within each group: 0a and 0b for group 1, 0c
        ' and 0d for group 2, 0e and 0f for group 3. The RPM tags 10 to 15 below follow the same
        ' alternation.
        For j = &H0 To &H18
            ' Same lookups as the tag 0a loop, with j in place of i. The tag text is the only
            ' other difference, so this tag alone decides whether ignition 2's boxes get ignition
            ' 2's values.
            dataStart = GetDataPosition(avrDataString, "0b:", j)
            ' Each element is measured on its own, so angles of different text widths in one table
            ' are each cut to their own length.
            dataLength = GetDataLength(avrDataString, dataStart)

            If j = &H0 Then
                ' Element 0 of tag 0b goes to Ign2Group1Angle1, the first source box that
                ' ButtonCopyIgn2Angle_Click reads.
                Form1.Ign2Group1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H1 Then
                Form1.Ign2Group1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H2 Then
                Form1.Ign2Group1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H3 Then
                Form1.Ign2Group1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H4 Then
                Form1.Ign2Group1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H5 Then
                Form1.Ign2Group1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H6 Then
                Form1.Ign2Group1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H7 Then
                Form1.Ign2Group1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H8 Then
                Form1.Ign2Group1Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            ' &H9 is 9, filling Angle10. The last hex test with a single digit comes next.
            If j = &H9 Then
                Form1.Ign2Group1Angle10.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &HA Then
                Form1.Ign2Group1Angle11.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &HB Then
                Form1.Ign2Group1Angle12.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &HC Then
                Form1.Ign2Group1Angle13.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &HD Then
                Form1.Ign2Group1Angle14.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &HE Then
                Form1.Ign2Group1Angle15.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &HF Then
                Form1.Ign2Group1Angle16.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H10 Then
                Form1.Ign2Group1Angle17.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H11 Then
                Form1.Ign2Group1Angle18.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H12 Then
                Form1.Ign2Group1Angle19.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H13 Then
                Form1.Ign2Group1Angle20.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H14 Then
                Form1.Ign2Group1Angle21.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H15 Then
                Form1.Ign2Group1Angle22.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H16 Then
                Form1.Ign2Group1Angle23.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H17 Then
                Form1.Ign2Group1Angle24.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If j = &H18 Then
                ' Index &H18 fills the 25th box. The ignition 2 copy handler reads boxes 1 to 25
                ' of this group, the same count filled here.
                Form1.Ign2Group1Angle25.Text = avrDataString.Substring(dataStart, dataLength)
            End If
        Next j 'next ignition2

        ' From here on k serves every loop, and each loop starts it again at 0, so no value
        ' carries over between tables. Tag 0c is ignition 1, group 2.
        For k = &H0 To &H18
            ' Tag 0c fills Ign1Group2, the boxes that ButtonCopyIgn1Angle_Click overwrites from
            ' group 1. Pressing that button after a load replaces what this loop wrote.
            dataStart = GetDataPosition(avrDataString, "0c:", k)
            ' The length comes from the element just located, as in every loop.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = &H0 Then
                ' First box of ignition 1, group 2, from element 0 of tag 0c.
                Form1.Ign1Group2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H1 Then
                Form1.Ign1Group2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H2 Then
                Form1.Ign1Group2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H3 Then
                Form1.Ign1Group2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H4 Then
                Form1.Ign1Group2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H5 Then
                Form1.Ign1Group2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H6 Then
                Form1.Ign1Group2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H7 Then
                Form1.Ign1Group2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H8 Then
                Form1.Ign1Group2Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H9 Then
                Form1.Ign1Group2Angle10.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HA Then
                Form1.Ign1Group2Angle11.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HB Then
                Form1.Ign1Group2Angle12.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            ' &HC, decimal 12, fills Angle13 here as in the group 1 tables.
            If k = &HC Then
                Form1.Ign1Group2Angle13.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HD Then
                Form1.Ign1Group2Angle14.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HE Then
                Form1.Ign1Group2Angle15.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HF Then
                Form1.Ign1Group2Angle16.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H10 Then
                Form1.Ign1Group2Angle17.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H11 Then
                Form1.Ign1Group2Angle18.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H12 Then
                Form1.Ign1Group2Angle19.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H13 Then
                Form1.Ign1Group2Angle20.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H14 Then
                Form1.Ign1Group2Angle21.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H15 Then
                Form1.Ign1Group2Angle22.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H16 Then
                Form1.Ign1Group2Angle23.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H17 Then
                Form1.Ign1Group2Angle24.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H18 Then
                ' Last box of ignition 1, group 2. After this loop, 75 angle boxes are filled:
                ' three tables of 25.
                Form1.Ign1Group2Angle25.Text = avrDataString.Substring(dataStart, dataLength)
            End If
        Next k 'next ignition 3

        ' Tag 0d is ignition 2, group 2, with the same 25-element indexing as the tables above.
        For k = &H0 To &H18
            ' Tag 0d fills Ign2Group2, which ButtonCopyIgn2Angle_Click overwrites with group 1's
            ' values when it is pressed.
            dataStart = GetDataPosition(avrDataString, "0d:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = &H0 Then
                ' Element 0 of tag 0d goes to Ign2Group2Angle1.
                Form1.Ign2Group2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H1 Then
                Form1.Ign2Group2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H2 Then
                Form1.Ign2Group2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H3 Then
                Form1.Ign2Group2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H4 Then
                Form1.Ign2Group2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H5 Then
                Form1.Ign2Group2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H6 Then
                Form1.Ign2Group2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H7 Then
                Form1.Ign2Group2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H8 Then
                Form1.Ign2Group2Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H9 Then
                Form1.Ign2Group2Angle10.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HA Then
                Form1.Ign2Group2Angle11.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HB Then
                Form1.Ign2Group2Angle12.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HC Then
                Form1.Ign2Group2Angle13.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HD Then
                Form1.Ign2Group2Angle14.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HE Then
                Form1.Ign2Group2Angle15.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HF Then
                Form1.Ign2Group2Angle16.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H10 Then
                Form1.Ign2Group2Angle17.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H11 Then
                Form1.Ign2Group2Angle18.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H12 Then
                Form1.Ign2Group2Angle19.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H13 Then
                Form1.Ign2Group2Angle20.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H14 Then
                Form1.Ign2Group2Angle21.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H15 Then
                Form1.Ign2Group2Angle22.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H16 Then
                Form1.Ign2Group2Angle23.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H17 Then
                Form1.Ign2Group2Angle24.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H18 Then
                ' Last box of ignition 2, group 2. Four of the six angle tables are now filled.
                Form1.Ign2Group2Angle25.Text = avrDataString.Substring(dataStart, dataLength)
            End If
        Next k 'next igntion4

        ' Tag 0e is ignition 1, group 3.
        For k = &H0 To &H18
            ' Tag 0e fills Ign1Group3, the second target of the ignition 1 copy handler.
            dataStart = GetDataPosition(avrDataString, "0e:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            ' First box of ignition 1, group 3.
            If k = &H0 Then
                Form1.Ign1Group3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H1 Then
                Form1.Ign1Group3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H2 Then
                Form1.Ign1Group3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H3 Then
                Form1.Ign1Group3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H4 Then
                Form1.Ign1Group3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H5 Then
                Form1.Ign1Group3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H6 Then
                Form1.Ign1Group3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H7 Then
                Form1.Ign1Group3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H8 Then
                Form1.Ign1Group3Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H9 Then
                Form1.Ign1Group3Angle10.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HA Then
                Form1.Ign1Group3Angle11.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HB Then
                Form1.Ign1Group3Angle12.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HC Then
                Form1.Ign1Group3Angle13.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HD Then
                Form1.Ign1Group3Angle14.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HE Then
                Form1.Ign1Group3Angle15.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HF Then
                Form1.Ign1Group3Angle16.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H10 Then
                Form1.Ign1Group3Angle17.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H11 Then
                Form1.Ign1Group3Angle18.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H12 Then
                Form1.Ign1Group3Angle19.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H13 Then
                Form1.Ign1Group3Angle20.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H14 Then
                Form1.Ign1Group3Angle21.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H15 Then
                Form1.Ign1Group3Angle22.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H16 Then
                Form1.Ign1Group3Angle23.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H17 Then
                Form1.Ign1Group3Angle24.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H18 Then
                ' Index 24 closes the fifth angle table.
                Form1.Ign1Group3Angle25.Text = avrDataString.Substring(dataStart, dataLength)
            End If
        Next k 'next ignition5

        ' Tag 0f is ignition 2, group 3 and is the last angle table; the RPM points start at tag
        ' 10.
        For k = &H0 To &H18
            ' Tag 0f fills Ign2Group3, the second target of the ignition 2 copy handler.
            dataStart = GetDataPosition(avrDataString, "0f:", k)
            ' Measured from element k's start of tag 0f.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = &H0 Then
                Form1.Ign2Group3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H1 Then
                Form1.Ign2Group3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H2 Then
                Form1.Ign2Group3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H3 Then
                Form1.Ign2Group3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H4 Then
                Form1.Ign2Group3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H5 Then
                Form1.Ign2Group3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H6 Then
                Form1.Ign2Group3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H7 Then
                Form1.Ign2Group3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H8 Then
                Form1.Ign2Group3Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H9 Then
                Form1.Ign2Group3Angle10.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HA Then
                Form1.Ign2Group3Angle11.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HB Then
                Form1.Ign2Group3Angle12.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HC Then
                Form1.Ign2Group3Angle13.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HD Then
                Form1.Ign2Group3Angle14.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HE Then
                Form1.Ign2Group3Angle15.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &HF Then
                Form1.Ign2Group3Angle16.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H10 Then
                Form1.Ign2Group3Angle17.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H11 Then
                Form1.Ign2Group3Angle18.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H12 Then
                Form1.Ign2Group3Angle19.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H13 Then
                Form1.Ign2Group3Angle20.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H14 Then
                Form1.Ign2Group3Angle21.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H15 Then
                Form1.Ign2Group3Angle22.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H16 Then
                Form1.Ign2Group3Angle23.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H17 Then
                Form1.Ign2Group3Angle24.Text = avrDataString.Substring(dataStart, dataLength)
            End If
            If k = &H18 Then
                ' The last angle box. When this loop ends, 150 angle boxes have been filled: six
                ' tables of 25.
                Form1.Ign2Group3Angle25.Text = avrDataString.Substring(dataStart, dataLength)
            End If
        Next k 'next gnition6

        ' The RPM point tables have the same 25-element count and the same index-to-box offset as
        ' the angle tables: index 0 fills Rpm1 and index 24 fills Rpm25. Tag 10 is ignition 1,
        ' group 1.
        For k = 0 To &H18
            ' Tag 10 opens the six RPM tables. Together they take six times 25, or 150, more
            ' lookup pairs, the same count as the angle tables.
            dataStart = GetDataPosition(avrDataString, "10:", k)
            ' Each RPM element is measured on its own, like the angles.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' The single-line If form behaves like the block Ifs above: only the line whose index
            ' matches assigns.
            If k = 0 Then Form1.Ign1Group1Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            ' Decimal literals are used from here on, so k = 1 fills Rpm2 directly. These tests
            ' mean the same as the &H forms above.
            If k = 1 Then Form1.Ign1Group1Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Ign1Group1Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Ign1Group1Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Ign1Group1Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Ign1Group1Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Ign1Group1Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Ign1Group1Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.Ign1Group1Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 9 Then Form1.Ign1Group1Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 10 Then Form1.Ign1Group1Rpm11.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 11 Then Form1.Ign1Group1Rpm12.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 12 Then Form1.Ign1Group1Rpm13.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 13 Then Form1.Ign1Group1Rpm14.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 14 Then Form1.Ign1Group1Rpm15.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 15 Then Form1.Ign1Group1Rpm16.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 16 Then Form1.Ign1Group1Rpm17.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 17 Then Form1.Ign1Group1Rpm18.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 18 Then Form1.Ign1Group1Rpm19.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 19 Then Form1.Ign1Group1Rpm20.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 20 Then Form1.Ign1Group1Rpm21.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 21 Then Form1.Ign1Group1Rpm22.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 22 Then Form1.Ign1Group1Rpm23.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 23 Then Form1.Ign1Group1Rpm24.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 24 fills Rpm25, the last box of this table. The copy handlers copy only angle
            ' boxes, so these RPM boxes keep what this loop writes.
            If k = 24 Then Form1.Ign1Group1Rpm25.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 11 is ignition 2, group 1.
        For k = 0 To &H18
            ' The loop body differs from the tag 10 loop only in the tag and the Ign2 box names.
            dataStart = GetDataPosition(avrDataString, "11:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 11 fills Ign2Group1Rpm1.
            If k = 0 Then Form1.Ign2Group1Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Ign2Group1Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Ign2Group1Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Ign2Group1Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Ign2Group1Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Ign2Group1Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Ign2Group1Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Ign2Group1Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.Ign2Group1Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 9 Then Form1.Ign2Group1Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 10 Then Form1.Ign2Group1Rpm11.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 11 Then Form1.Ign2Group1Rpm12.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 12 Then Form1.Ign2Group1Rpm13.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 13 Then Form1.Ign2Group1Rpm14.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 14 Then Form1.Ign2Group1Rpm15.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 15 Then Form1.Ign2Group1Rpm16.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 16 Then Form1.Ign2Group1Rpm17.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 17 Then Form1.Ign2Group1Rpm18.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 18 Then Form1.Ign2Group1Rpm19.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 19 Then Form1.Ign2Group1Rpm20.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 20 Then Form1.Ign2Group1Rpm21.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 21 Then Form1.Ign2Group1Rpm22.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 22 Then Form1.Ign2Group1Rpm23.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 23 Then Form1.Ign2Group1Rpm24.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of ignition 2, group 1.
            If k = 24 Then Form1.Ign2Group1Rpm25.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 12 is ignition 1, group 2.
        For k = 0 To &H18
            ' Same 25-element lookup for tag 12. The Ign1Group2 RPM boxes filled here sit beside
            ' the Ign1Group2 angle boxes from tag 0c.
            dataStart = GetDataPosition(avrDataString, "12:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 12.
            If k = 0 Then Form1.Ign1Group2Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Ign1Group2Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Ign1Group2Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Ign1Group2Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Ign1Group2Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Ign1Group2Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Ign1Group2Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Ign1Group2Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.Ign1Group2Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 9 Then Form1.Ign1Group2Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 10 Then Form1.Ign1Group2Rpm11.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 11 Then Form1.Ign1Group2Rpm12.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 12 Then Form1.Ign1Group2Rpm13.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 13 Then Form1.Ign1Group2Rpm14.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 14 Then Form1.Ign1Group2Rpm15.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 15 Then Form1.Ign1Group2Rpm16.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 16 Then Form1.Ign1Group2Rpm17.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 17 Then Form1.Ign1Group2Rpm18.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 18 Then Form1.Ign1Group2Rpm19.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 19 Then Form1.Ign1Group2Rpm20.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 20 Then Form1.Ign1Group2Rpm21.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 21 Then Form1.Ign1Group2Rpm22.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 22 Then Form1.Ign1Group2Rpm23.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 23 Then Form1.Ign1Group2Rpm24.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 24 ends the third RPM table.
            If k = 24 Then Form1.Ign1Group2Rpm25.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 13 is ignition 2, group 2.
        For k = 0 To &H18
            ' Tag 13, the fourth RPM table, filled with the same 25 lookups.
            dataStart = GetDataPosition(avrDataString, "13:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Ign2Group2Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Ign2Group2Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Ign2Group2Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Ign2Group2Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Ign2Group2Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Ign2Group2Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Ign2Group2Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            ' Worked example: when k is 7, only this line runs and writes Rpm8. The other 24 lines
            ' compare and skip.
            If k = 7 Then Form1.Ign2Group2Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.Ign2Group2Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 9 Then Form1.Ign2Group2Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 10 Then Form1.Ign2Group2Rpm11.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 11 Then Form1.Ign2Group2Rpm12.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 12 Then Form1.Ign2Group2Rpm13.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 13 Then Form1.Ign2Group2Rpm14.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 14 Then Form1.Ign2Group2Rpm15.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 15 Then Form1.Ign2Group2Rpm16.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 16 Then Form1.Ign2Group2Rpm17.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 17 Then Form1.Ign2Group2Rpm18.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 18 Then Form1.Ign2Group2Rpm19.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 19 Then Form1.Ign2Group2Rpm20.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 20 Then Form1.Ign2Group2Rpm21.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 21 Then Form1.Ign2Group2Rpm22.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 22 Then Form1.Ign2Group2Rpm23.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 23 Then Form1.Ign2Group2Rpm24.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of ignition 2, group 2.
            If k = 24 Then Form1.Ign2Group2Rpm25.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 14 is ignition 1, group 3.
        For k = 0 To &H18
            ' Tag 14, the fifth RPM table.
            dataStart = GetDataPosition(avrDataString, "14:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 14 fills Ign1Group3Rpm1.
            If k = 0 Then Form1.Ign1Group3Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Ign1Group3Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Ign1Group3Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Ign1Group3Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Ign1Group3Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Ign1Group3Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Ign1Group3Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Ign1Group3Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.Ign1Group3Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 9 Then Form1.Ign1Group3Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 10 Then Form1.Ign1Group3Rpm11.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 11 Then Form1.Ign1Group3Rpm12.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 12 Then Form1.Ign1Group3Rpm13.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 13 Then Form1.Ign1Group3Rpm14.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 14 Then Form1.Ign1Group3Rpm15.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 15 Then Form1.Ign1Group3Rpm16.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 16 Then Form1.Ign1Group3Rpm17.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 17 Then Form1.Ign1Group3Rpm18.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 18 Then Form1.Ign1Group3Rpm19.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 19 Then Form1.Ign1Group3Rpm20.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 20 Then Form1.Ign1Group3Rpm21.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 21 Then Form1.Ign1Group3Rpm22.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 22 Then Form1.Ign1Group3Rpm23.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 23 Then Form1.Ign1Group3Rpm24.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 24 ends the fifth RPM table.
            If k = 24 Then Form1.Ign1Group3Rpm25.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 15 is ignition 2, group 3 and is the last of the 25-element tables.
        For k = 0 To &H18
            ' Tag 15, the sixth RPM table. Its 25 lookups bring the total for the ignition tables
            ' to 300.
            dataStart = GetDataPosition(avrDataString, "15:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 15.
            If k = 0 Then Form1.Ign2Group3Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Ign2Group3Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Ign2Group3Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Ign2Group3Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Ign2Group3Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Ign2Group3Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Ign2Group3Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Ign2Group3Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.Ign2Group3Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 9 Then Form1.Ign2Group3Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 10 Then Form1.Ign2Group3Rpm11.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 11 Then Form1.Ign2Group3Rpm12.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 12 Then Form1.Ign2Group3Rpm13.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 13 Then Form1.Ign2Group3Rpm14.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 14 Then Form1.Ign2Group3Rpm15.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 15 Then Form1.Ign2Group3Rpm16.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 16 Then Form1.Ign2Group3Rpm17.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 17 Then Form1.Ign2Group3Rpm18.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 18 Then Form1.Ign2Group3Rpm19.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 19 Then Form1.Ign2Group3Rpm20.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 20 Then Form1.Ign2Group3Rpm21.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 21 Then Form1.Ign2Group3Rpm22.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 22 Then Form1.Ign2Group3Rpm23.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 23 Then Form1.Ign2Group3Rpm24.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last RPM box. All 300 ignition table boxes now hold their loaded text: 150 angles
            ' and 150 RPM points.
            If k = 24 Then Form1.Ign2Group3Rpm25.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'nr ign points
        dataStart = GetDataPosition(avrDataString, "16:", 0)
        ' Tag 16 carries two elements under one tag. Element 0 is read here for the first count
        ' and element 1 follows for the second.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' NrIgnPoints1 is shown as stored. It is filled on its own, apart from the 25-box tables
        ' above.
        Form1.NrIgnPoints1.Text = avrDataString.Substring(dataStart, dataLength)

        ' Element 1 of the same tag 16, read with the same position-then-length pairing.
        dataStart = GetDataPosition(avrDataString, "16:", &H1)
        ' The length is measured again for element 1. The element 0 length is not reused, so the
        ' two counts may differ in text width.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' NrIgnPoints2 gets element 1 of tag 16 with no conversion.
        Form1.NrIgnPoints2.Text = avrDataString.Substring(dataStart, dataLength)


        'tps close
        dataStart = GetDataPosition(avrDataString, "17:", 0)
        ' Tag 17 has one element, read at index 0 like every single-value field.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' TpsClose is the NumericUpDown that FormCalibrateTpsClose returns from Setting(). On OK
        ' that dialog sets its Value from the live reading and writes the same number to EEPROM
        ' 467, low byte first. This line sets only the box's text and sends nothing to the unit.
        Form1.TpsClose.Text = avrDataString.Substring(dataStart, dataLength)

        'tps open
        dataStart = GetDataPosition(avrDataString, "18:", 0)
        ' Tag 18 is the matching single value for the open throttle position.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' TpsOpen is the box that FormCalibrateTpsOpen updates through its overridden Setting().
        ' That dialog writes to EEPROM 469, two above TpsClose's 467, because each value takes a
        ' low and a high byte.
        Form1.TpsOpen.Text = avrDataString.Substring(dataStart, dataLength)

        'dutyJet2 rpm
        For k = 0 To &H9
            ' Tags 19, 1a and 1b give the RPM points for the three duty-jet groups. Each holds 10
            ' values at indices 0 to 9 (&H9), and index k fills box k + 1.
            dataStart = GetDataPosition(avrDataString, "19:", k)
            ' Each of the three duty-jet RPM tags takes ten lookup pairs, so tags 19, 1a and 1b
            ' fill 30 boxes in all.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Index 0 fills DutyJet2Group1Rpm1. With only 10 elements, this chain has 10
            ' single-line tests instead of 25.
            If k = 0 Then Form1.DutyJet2Group1Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group1Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group1Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group1Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group1Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group1Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group1Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group1Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group1Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 9, the loop bound &H9, fills Rpm10, the last duty-jet RPM box of group 1.
            If k = 9 Then Form1.DutyJet2Group1Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 1a is duty-jet group 2, with the same 10-element layout.
        For k = 0 To &H9
            ' Same ten-element pattern as tag 19; only the tag and the Group2 box names change.
            dataStart = GetDataPosition(avrDataString, "1a:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group2Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group2Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group2Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group2Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group2Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group2Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group2Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group2Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group2Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 9 fills the last duty-jet RPM box of group 2.
            If k = 9 Then Form1.DutyJet2Group2Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 1b is duty-jet group 3.
        For k = 0 To &H9
            ' Tag 1b fills group 3, the third and last set of ten duty-jet RPM points.
            dataStart = GetDataPosition(avrDataString, "1b:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group3Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group3Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group3Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group3Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group3Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group3Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group3Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group3Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group3Rpm9.Text = avrDataString.Substring(dataStart, dataLength)
            ' After this loop all 30 duty-jet RPM boxes are filled.
            If k = 9 Then Form1.DutyJet2Group3Rpm10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'dutyJet2 group1
        For k = 0 To &H9
            ' The duty-jet tables run one whole group at a time, TPS 1, 2 and 3 within each group.
            ' Tags 1c to 1e are group 1, 1f to 21 are group 2 and 22 to 24 are group 3. Each holds
            ' 10 values, the same count as each group's RPM points.
            dataStart = GetDataPosition(avrDataString, "1c:", k)
            ' Nine duty-jet angle tables follow, each with ten elements, so tags 1c to 24 fill 90
            ' boxes.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 1c fills DutyJet2Group1Tps1Angle1.
            If k = 0 Then Form1.DutyJet2Group1Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group1Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group1Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group1Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group1Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group1Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group1Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group1Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group1Tps1Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 9 fills Angle10, the highest box number in the duty-jet angle tables.
            If k = 9 Then Form1.DutyJet2Group1Tps1Angle10.Text = avrDataString.Substring(dataStart, dataLength)

        Next k

        ' Tag 1d is group 1, TPS 2.
        For k = 0 To &H9
            ' The box names here differ from the tag 1c loop only in the Tps digit. A box renamed
            ' on the form must be renamed in its line here, or the line no longer compiles.
            dataStart = GetDataPosition(avrDataString, "1d:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group1Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group1Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group1Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group1Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group1Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group1Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group1Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group1Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group1Tps2Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of group 1, TPS 2.
            If k = 9 Then Form1.DutyJet2Group1Tps2Angle10.Text = avrDataString.Substring(dataStart, dataLength)

        Next k

        ' Tag 1e is group 1, TPS 3, the last of group 1.
        For k = 0 To &H9
            ' Third of the three group 1 duty-jet tables.
            dataStart = GetDataPosition(avrDataString, "1e:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group1Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group1Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group1Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group1Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group1Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group1Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group1Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group1Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group1Tps3Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 9 ends group 1. Thirty duty-jet angle boxes are now filled.
            If k = 9 Then Form1.DutyJet2Group1Tps3Angle10.Text = avrDataString.Substring(dataStart, dataLength)

        Next k

        'dutyJet2 group2
        For k = 0 To &H9
            ' Tag 1f starts group 2 with TPS 1.
            dataStart = GetDataPosition(avrDataString, "1f:", k)
            ' Ten lookups of tag 1f, the first group 2 table.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group2Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group2Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group2Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group2Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group2Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group2Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group2Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group2Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group2Tps1Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of group 2, TPS 1.
            If k = 9 Then Form1.DutyJet2Group2Tps1Angle10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 20 is group 2, TPS 2.
        For k = 0 To &H9
            ' Tags are hex, so 1f is followed by 20 with no gap: 1f is 31 in decimal and 20 is 32.
            dataStart = GetDataPosition(avrDataString, "20:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group2Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group2Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group2Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group2Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group2Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group2Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group2Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group2Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group2Tps2Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of group 2, TPS 2.
            If k = 9 Then Form1.DutyJet2Group2Tps2Angle10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 21 is group 2, TPS 3, the last of group 2.
        For k = 0 To &H9
            ' Tag 21 directly follows 20. It closes group 2 with three tags, as 1c, 1d and 1e
            ' closed group 1.
            dataStart = GetDataPosition(avrDataString, "21:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group2Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group2Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group2Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group2Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group2Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group2Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group2Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group2Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group2Tps3Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 9 ends group 2. Sixty duty-jet angle boxes are filled.
            If k = 9 Then Form1.DutyJet2Group2Tps3Angle10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'dutyJet2 group3
        For k = 0 To &H9
            ' Tag 22 starts group 3 with TPS 1.
            dataStart = GetDataPosition(avrDataString, "22:", k)
            ' Tag 22, the first of group 3's three tables.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group3Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group3Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group3Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group3Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group3Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group3Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group3Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group3Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group3Tps1Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of group 3, TPS 1.
            If k = 9 Then Form1.DutyJet2Group3Tps1Angle10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 23 is group 3, TPS 2.
        For k = 0 To &H9
            ' Ten lookups of tag 23.
            dataStart = GetDataPosition(avrDataString, "23:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group3Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group3Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group3Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group3Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group3Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group3Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group3Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group3Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group3Tps2Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of group 3, TPS 2.
            If k = 9 Then Form1.DutyJet2Group3Tps2Angle10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        ' Tag 24 is group 3, TPS 3, the last duty-jet table.
        For k = 0 To &H9
            ' Tag 24, the ninth duty-jet angle table.
            dataStart = GetDataPosition(avrDataString, "24:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.DutyJet2Group3Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.DutyJet2Group3Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.DutyJet2Group3Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.DutyJet2Group3Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.DutyJet2Group3Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.DutyJet2Group3Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.DutyJet2Group3Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.DutyJet2Group3Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 8 Then Form1.DutyJet2Group3Tps3Angle9.Text = avrDataString.Substring(dataStart, dataLength)
            ' Index 9 ends the duty-jet tables. All 90 angle boxes now hold their loaded text.
            If k = 9 Then Form1.DutyJet2Group3Tps3Angle10.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'shift light
        dataStart = GetDataPosition(avrDataString, "25:", 0)
        ' Tag 25 is a single value shown as stored.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' ShiftLight gets the slice unchanged from element 0 of tag 25.
        Form1.ShiftLight.Text = avrDataString.Substring(dataStart, dataLength)

        'shift kill time
        For k = 0 To &H5
            ' Tag 26 has six elements, and index k fills the box for gear k + 1: index 0 is gear 1
            ' and index 5 is gear 6.
            dataStart = GetDataPosition(avrDataString, "26:", k)
            ' Six lookup pairs, one per gear box, all from tag 26.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' The six boxes filled by this loop are written nowhere else in this method.
            If k = 0 Then Form1.ShiftKillTimeGear1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.ShiftKillTimeGear2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.ShiftKillTimeGear3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.ShiftKillTimeGear4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.ShiftKillTimeGear5.Text = avrDataString.Substring(dataStart, dataLength)
            ' k = 5, the loop bound &H5, fills the gear 6 box.
            If k = 5 Then Form1.ShiftKillTimeGear6.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'smart shift
        dataStart = GetDataPosition(avrDataString, "27:", 0)
        ' SmartShift is the first of seven check boxes filled from this string. Tags 27, 28, 29,
        ' 35, 51, 52 and 53 all go through Checked rather than Text.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Checked takes the text through the VB String-to-Boolean conversion. "True" and "False"
        ' in any letter case are accepted. A number also works: 0 gives False and any other number
        ' gives True. Other text, an empty field included, raises InvalidCastException and stops
        ' the fill here. Setting Checked raises CheckedChanged whenever the value actually
        ' changes.
        Form1.SmartShift.Checked = avrDataString.Substring(dataStart, dataLength)


        'tct mode
        dataStart = GetDataPosition(avrDataString, "28:", 0)
        ' Tag 28 sits between the check-box tags 27 and 29, so three Checked conversions run back
        ' to back here.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Same String-to-Boolean conversion as SmartShift, with the same exception on text that is
        ' neither a number nor True or False.
        Form1.TctMode.Checked = avrDataString.Substring(dataStart, dataLength)

        'map switch
        dataStart = GetDataPosition(avrDataString, "29:", 0)
        ' MapSwitch is the last of the three check boxes in a row. The next field, tag 2a, goes
        ' back to plain text.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Same conversion again; a stored "0" leaves the box unchecked.
        Form1.MapSwitch.Checked = avrDataString.Substring(dataStart, dataLength)

        'advance : ign correction
        dataStart = GetDataPosition(avrDataString, "2a:", 0)
        ' Advance, Advance1 and Advance2 are three separate boxes with three separate tags: 2a, 4f
        ' and 50.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Tag 2a is shown as stored, with no shift or conversion, unlike the map numbers.
        Form1.Advance.Text = avrDataString.Substring(dataStart, dataLength)

        'Power Jet 1
        dataStart = GetDataPosition(avrDataString, "2b:", 0)
        ' Measured from tag 2b's start. It is the first of four power jet 1 fields.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Power jet 1 uses four single-value tags in a row: 2b, 2c, 2d and 2e, each read at index
        ' 0.
        Form1.PowerJet1OnRpm.Text = avrDataString.Substring(dataStart, dataLength)

        ' OffRpm comes from tag 2c, straight after OnRpm's 2b. The on and off values are stored
        ' RPM pair first, then TPS pair.
        dataStart = GetDataPosition(avrDataString, "2c:", 0)
        dataLength = GetDataLength(avrDataString, dataStart)

        ' PowerJet1OffRpm is shown as stored.
        Form1.PowerJet1OffRpm.Text = avrDataString.Substring(dataStart, dataLength)

        ' Tags 2d and 2e hold the TPS pair in the same on-then-off order.
        dataStart = GetDataPosition(avrDataString, "2d:", 0)
        dataLength = GetDataLength(avrDataString, dataStart)

        ' PowerJet1OnTps gets element 0 of tag 2d.
        Form1.PowerJet1OnTps.Text = avrDataString.Substring(dataStart, dataLength)

        ' Tag 2e is the last power jet 1 field. This method reads no tag 2f, so the next lookup is
        ' tag 30.
        dataStart = GetDataPosition(avrDataString, "2e:", 0)
        dataLength = GetDataLength(avrDataString, dataStart)

        ' PowerJet1OffTps is shown as stored.
        Form1.PowerJet1OffTps.Text = avrDataString.Substring(dataStart, dataLength)


        ' Tag 30 has seven elements, 0 to 6. Here the index matches the box name directly, so
        ' index 0 fills Gear0 and index 6 fills Gear6. The shift-kill and speed tables instead
        ' start their box names at 1.
        For k = 0 To &H6
            ' Tag 30's seven lookups make the only loop in this method whose bound is &H6.
            dataStart = GetDataPosition(avrDataString, "30:", k)
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Gear0 is the only box in this method whose name ends in 0. In this chain, k and the
            ' box number are equal on every line.
            If k = 0 Then Form1.Gear0.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Gear1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Gear2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Gear3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Gear4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Gear5.Text = avrDataString.Substring(dataStart, dataLength)
            ' k = 6 fills Gear6, the last of the seven gear boxes.
            If k = 6 Then Form1.Gear6.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'variable ignition
        'pv map
        dataStart = GetDataPosition(avrDataString, "31:", 0)
        ' PvMap and IgnitionMap are the only two boxes this method adjusts arithmetically. Every
        ' other value is copied as text or converted to a Boolean.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Same plus-one shift as the ignition map: stored "1" shows as 2. The same
        ' InvalidCastException applies to text that is not a number.
        Form1.PvMap.Text = CDbl(avrDataString.Substring(dataStart, dataLength)) + 1

        'close position
        dataStart = GetDataPosition(avrDataString, "32:", 0)
        ' FormPvClose sends this box's Value to EEPROM 622 when it opens, low byte first, and then
        ' compares the live valve position against it. Worked example: 300 goes out as 44 then 1,
        ' because 300 And 255 is 44 and (300 And 65280) >> 8 is 1.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Tags 32, 33 and 34 are single values shown as stored.
        Form1.ClosePosition.Text = avrDataString.Substring(dataStart, dataLength)

        'open position
        dataStart = GetDataPosition(avrDataString, "33:", 0)
        ' OpenPosition's tag 33 follows ClosePosition's 32 directly. The two power valve dialogs
        ' use EEPROM 622 and 624 in the same order.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' FormPvOpen uses this box the same way at EEPROM 624, two above ClosePosition's 622.
        Form1.OpenPosition.Text = avrDataString.Substring(dataStart, dataLength)

        'deviation
        dataStart = GetDataPosition(avrDataString, "34:", 0)
        ' Deviation is one tolerance for both positions. FormPvOpen overrides only Setting and
        ' Address, so the tick handler it gets from FormPvClose compares against this same box.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' The dialogs test Math.Abs(position - setting) against this Value. With ClosePosition at
        ' 100 and Deviation at 5, a reading of 105 shows Test OK and 106 shows Error, because only
        ' a gap strictly above the deviation fails.
        Form1.Deviation.Text = avrDataString.Substring(dataStart, dataLength)

        'power up test
        dataStart = GetDataPosition(avrDataString, "35:", 0)
        ' Tag 35 is the only check box among the power valve settings 31 to 36.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Same String-to-Boolean conversion as the other check boxes.
        Form1.PowerUpTest.Checked = avrDataString.Substring(dataStart, dataLength)

        'nr points pv1,pv2
        For k = 0 To &H1
            ' Tag 36 holds two elements: index 0 fills the PV1 count and index 1 the PV2 count.
            dataStart = GetDataPosition(avrDataString, "36:", k)
            ' Only two lookups, elements 0 and 1. A loop is used here, while tag 16 above used two
            ' separate blocks for the same two-element shape.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Pv1NrPoints is shown as stored and is filled apart from the 8-box PV tables that
            ' follow.
            If k = 0 Then Form1.Pv1NrPoints.Text = avrDataString.Substring(dataStart, dataLength)
            ' k = 1, the loop bound, fills the PV2 count.
            If k = 1 Then Form1.Pv2NrPoints.Text = avrDataString.Substring(dataStart, dataLength)

        Next k

        'pv1 group1 tps1
        For k = 0 To &H7
            ' The PV tables alternate PV1 and PV2 at every step. Tags 37 and 38 are group 1, TPS
            ' 1; 39 and 3a are group 1, TPS 2; 3b and 3c are group 1, TPS 3. Group 2 then runs
            ' from 3d to 42 and group 3 from 43 to 48 in the same order. Each table holds 8 values
            ' at indices 0 to 7 (&H7), and index k fills Angle k + 1.
            dataStart = GetDataPosition(avrDataString, "37:", k)
            ' Eighteen PV angle tables of 8 elements follow, tags 37 through 48.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 37 fills Pv1Group1Tps1Angle1.
            If k = 0 Then Form1.Pv1Group1Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group1Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group1Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group1Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group1Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group1Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group1Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            ' &H7 is the last index, and Angle8 is the highest box number in the PV tables.
            If k = 7 Then Form1.Pv1Group1Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group1 tps1
        For k = 0 To &H7
            ' Tag 38 is the PV2 partner of tag 37 and has the same 8 elements.
            dataStart = GetDataPosition(avrDataString, "38:", k)
            ' Mirrors the tag 37 loop. Both stop at &H7, so PV1 and PV2 show the same number of
            ' angle boxes per TPS row.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group1Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group1Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group1Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group1Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group1Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group1Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group1Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of the second PV table.
            If k = 7 Then Form1.Pv2Group1Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 grpup1 tps2
        For k = 0 To &H7
            ' Tag 39 is PV1 for TPS 2 of group 1; its PV2 partner is 3a.
            dataStart = GetDataPosition(avrDataString, "39:", k)
            ' Element k of tag 39 for k from 0 to 7, the same pattern as 37 and 38.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group1Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group1Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group1Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group1Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group1Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group1Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group1Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group1Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group1 tps2
        For k = 0 To &H7
            ' Tag 3a is PV2, group 1, TPS 2.
            dataStart = GetDataPosition(avrDataString, "3a:", k)
            ' Tag 3a follows 39 because the tags are hex: after 39 comes 3a, not 40.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group1Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group1Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group1Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group1Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group1Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group1Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group1Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group1Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group1 tps3
        For k = 0 To &H7
            ' Tag 3b is PV1, group 1, TPS 3; its PV2 partner is 3c.
            dataStart = GetDataPosition(avrDataString, "3b:", k)
            ' Eight more lookup pairs. This is the fifth of the six group 1 PV tables.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group1Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group1Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group1Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group1Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group1Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group1Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group1Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group1Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k


        'pv2 group1 tps3
        For k = 0 To &H7
            ' Tag 3c closes group 1 of the PV tables.
            dataStart = GetDataPosition(avrDataString, "3c:", k)
            ' Sixth and last group 1 table. When this loop ends, 48 group 1 angle boxes are
            ' filled.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group1Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group1Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group1Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group1Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group1Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group1Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group1Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group1Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group2 tps1
        For k = 0 To &H7
            ' Tag 3d starts group 2 with the same PV1 and PV2 alternation.
            dataStart = GetDataPosition(avrDataString, "3d:", k)
            ' Group 2's tags start at 3d, which is 61 in decimal, six above group 1's 37 (55).
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group2Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group2Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group2Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group2Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group2Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group2Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group2Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group2Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group2 tps1
        For k = 0 To &H7
            ' Tag 3e is PV2, group 2, TPS 1.
            dataStart = GetDataPosition(avrDataString, "3e:", k)
            ' The only differences from the 3d loop are the tag and the leading Pv2 in each box
            ' name.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group2Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group2Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group2Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group2Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group2Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group2Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group2Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group2Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group2 tps2
        For k = 0 To &H7
            ' Tag 3f is PV1, group 2, TPS 2.
            dataStart = GetDataPosition(avrDataString, "3f:", k)
            ' 3f is 63 in decimal, and the next tag, 40, is 64. The hex digits roll over between
            ' these two loops with no gap in the numbering.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group2Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group2Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group2Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group2Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group2Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group2Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group2Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group2Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group2 tps2
        For k = 0 To &H7
            ' Tag 40 is PV2, group 2, TPS 2.
            dataStart = GetDataPosition(avrDataString, "40:", k)
            ' After this loop, 10 of the 18 PV angle tables are filled.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group2Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group2Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group2Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group2Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group2Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group2Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group2Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group2Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group2 tps3
        For k = 0 To &H7
            ' Tag 41 is PV1, group 2, TPS 3.
            dataStart = GetDataPosition(avrDataString, "41:", k)
            ' Eleventh PV angle table, eight lookups of tag 41.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group2Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group2Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group2Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group2Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group2Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group2Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group2Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group2Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group2 tps3
        For k = 0 To &H7
            ' Tag 42 closes group 2.
            dataStart = GetDataPosition(avrDataString, "42:", k)
            ' After this loop, 96 PV angle boxes are filled: 12 tables of 8.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group2Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group2Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group2Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group2Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group2Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group2Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group2Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group2Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group3 tps1
        For k = 0 To &H7
            ' Tag 43 starts group 3.
            dataStart = GetDataPosition(avrDataString, "43:", k)
            ' Tag 43 is 67 in decimal. The three groups start every six tags, at hex 37, 3d and
            ' 43, that is 55, 61 and 67.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group3Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group3Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group3Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group3Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group3Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group3Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group3Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group3Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group3 tps1
        For k = 0 To &H7
            ' Tag 44 is PV2, group 3, TPS 1.
            dataStart = GetDataPosition(avrDataString, "44:", k)
            ' Same eight-element shape; only the tag and the Pv2Group3Tps1 names differ from the
            ' loop above.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group3Tps1Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group3Tps1Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group3Tps1Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group3Tps1Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group3Tps1Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group3Tps1Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group3Tps1Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group3Tps1Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group3 tps2
        For k = 0 To &H7
            ' Tag 45 is PV1, group 3, TPS 2.
            dataStart = GetDataPosition(avrDataString, "45:", k)
            ' Fifteenth PV angle table.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group3Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group3Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group3Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group3Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group3Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group3Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group3Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group3Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group3 tps2
        For k = 0 To &H7
            ' Tag 46 is PV2, group 3, TPS 2.
            dataStart = GetDataPosition(avrDataString, "46:", k)
            ' Sixteenth PV angle table, eight lookups of tag 46.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group3Tps2Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group3Tps2Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group3Tps2Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group3Tps2Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group3Tps2Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group3Tps2Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group3Tps2Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group3Tps2Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group3 tps3
        For k = 0 To &H7
            ' Tag 47 is PV1, group 3, TPS 3.
            dataStart = GetDataPosition(avrDataString, "47:", k)
            ' Seventeenth PV angle table; one remains after it.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group3Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group3Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group3Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group3Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group3Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group3Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group3Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group3Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group3 tps3
        For k = 0 To &H7
            ' Tag 48 is the last PV angle table.
            dataStart = GetDataPosition(avrDataString, "48:", k)
            ' The eighteenth table. When it ends, all 144 PV angle boxes hold their loaded text.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group3Tps3Angle1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group3Tps3Angle2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group3Tps3Angle3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group3Tps3Angle4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group3Tps3Angle5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group3Tps3Angle6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group3Tps3Angle7.Text = avrDataString.Substring(dataStart, dataLength)
            ' k = 7 fills the final PV angle box.
            If k = 7 Then Form1.Pv2Group3Tps3Angle8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group1 rpm's
        For k = 0 To &H7
            ' The PV RPM points sit under tags 49 to 4e, again alternating PV1 and PV2 within each
            ' group. Each holds 8 values, the same count as each PV angle table, and index k fills
            ' Rpm k + 1.
            dataStart = GetDataPosition(avrDataString, "49:", k)
            ' Six PV RPM tables of 8 elements, tags 49 to 4e, fill 48 boxes.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 49 fills Pv1Group1Rpm1.
            If k = 0 Then Form1.Pv1Group1Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group1Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group1Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group1Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group1Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group1Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group1Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last box of PV1, group 1 RPM points.
            If k = 7 Then Form1.Pv1Group1Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group1 rpm's
        For k = 0 To &H7
            ' Tag 4a is the PV2 partner of tag 49.
            dataStart = GetDataPosition(avrDataString, "4a:", k)
            ' Only the tag and the Pv2 prefix change from the tag 49 loop.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group1Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group1Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group1Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group1Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group1Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group1Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group1Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group1Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group2 rpm's
        For k = 0 To &H7
            ' Tag 4b starts group 2 of the PV RPM points.
            dataStart = GetDataPosition(avrDataString, "4b:", k)
            ' Third PV RPM table, eight lookups of tag 4b.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group2Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group2Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group2Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group2Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group2Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group2Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group2Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group2Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group2 rpm's
        For k = 0 To &H7
            ' Tag 4c is PV2, group 2.
            dataStart = GetDataPosition(avrDataString, "4c:", k)
            ' Fourth PV RPM table.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group2Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group2Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group2Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group2Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group2Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group2Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group2Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv2Group2Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv1 group3 rpm's
        For k = 0 To &H7
            ' Tag 4d starts group 3.
            dataStart = GetDataPosition(avrDataString, "4d:", k)
            ' Fifth PV RPM table, eight lookups of tag 4d.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv1Group3Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv1Group3Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv1Group3Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv1Group3Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv1Group3Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv1Group3Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv1Group3Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 7 Then Form1.Pv1Group3Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'pv2 group3 rpm's
        For k = 0 To &H7
            ' Tag 4e is the last PV RPM table.
            dataStart = GetDataPosition(avrDataString, "4e:", k)
            ' Tag 4e closes the PV RPM tables. The next tags, 4f and 50, are single values.
            dataLength = GetDataLength(avrDataString, dataStart)

            If k = 0 Then Form1.Pv2Group3Rpm1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.Pv2Group3Rpm2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.Pv2Group3Rpm3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.Pv2Group3Rpm4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.Pv2Group3Rpm5.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 5 Then Form1.Pv2Group3Rpm6.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 6 Then Form1.Pv2Group3Rpm7.Text = avrDataString.Substring(dataStart, dataLength)
            ' Last PV RPM box. All 48 are now filled.
            If k = 7 Then Form1.Pv2Group3Rpm8.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'advance 1
        dataStart = GetDataPosition(avrDataString, "4f:", 0)
        ' Measured from element 0 of tag 4f.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Tags 4f and 50 are single values shown as stored.
        Form1.Advance1.Text = avrDataString.Substring(dataStart, dataLength)

        'advance 2
        dataStart = GetDataPosition(avrDataString, "50:", 0)
        ' Tag 50 directly follows 4f.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Advance2 is shown as stored, like Advance1.
        Form1.Advance2.Text = avrDataString.Substring(dataStart, dataLength)

        'pj1 invert polarity
        dataStart = GetDataPosition(avrDataString, "51:", 0)
        ' Tags 51 and 52 are a pair of check boxes, one for each power jet.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Same String-to-Boolean conversion as the other check boxes; tag 52 below works the same
        ' way.
        Form1.Pj1InvertPolarity.Checked = avrDataString.Substring(dataStart, dataLength)

        'pj2 invert polarity
        dataStart = GetDataPosition(avrDataString, "52:", 0)
        ' Element 0 of tag 52, measured from its own start.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Pj2InvertPolarity goes through the same String-to-Boolean conversion as Pj1.
        Form1.Pj2InvertPolarity.Checked = avrDataString.Substring(dataStart, dataLength)

        'gear sensor speed
        dataStart = GetDataPosition(avrDataString, "53:", 0)
        ' When the Checked value assigned below differs from the current one,
        ' GearSensorSpeed_CheckedChanged runs. It sets GearSensorTypeHonda to the opposite state
        ' and enables only the matching group box, so a stored false switches the form to the
        ' Honda sensor settings. If the value is unchanged, no event fires and the group boxes
        ' keep their state.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Same conversion; text that is neither a number nor True or False raises
        ' InvalidCastException here.
        Form1.GearSensorSpeed.Checked = avrDataString.Substring(dataStart, dataLength)

        'wheel size
        dataStart = GetDataPosition(avrDataString, "54:", 0)
        ' Tag 54 is read at element 0 like the other single values.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Tag 54 is a single value shown as stored.
        Form1.WheelSize.Text = avrDataString.Substring(dataStart, dataLength)

        'speed gear's
        For k = 0 To &H5
            ' Tag 55 has six elements, and index k fills SpeedGear k + 1. The gear numbering here
            ' starts at 1, while the Gear boxes from tag 30 start at 0.
            dataStart = GetDataPosition(avrDataString, "55:", k)
            ' SpeedGear1 to SpeedGear6 use the same 1 to 6 numbering that the six calibrate
            ' buttons in Form1 store in CalibrateGear.
            dataLength = GetDataLength(avrDataString, dataStart)

            ' Element 0 of tag 55 fills SpeedGear1.
            If k = 0 Then Form1.SpeedGear1.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 1 Then Form1.SpeedGear2.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 2 Then Form1.SpeedGear3.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 3 Then Form1.SpeedGear4.Text = avrDataString.Substring(dataStart, dataLength)
            If k = 4 Then Form1.SpeedGear5.Text = avrDataString.Substring(dataStart, dataLength)
            ' k = 5, the bound &H5, fills SpeedGear6.
            If k = 5 Then Form1.SpeedGear6.Text = avrDataString.Substring(dataStart, dataLength)
        Next k

        'nr pickups
        dataStart = GetDataPosition(avrDataString, "56:", 0)
        ' Measured from tag 56's start. This is the last position and length pair in the method.
        dataLength = GetDataLength(avrDataString, dataStart)

        ' Tag 56 is the last field read; everything above must have been written before the error
        ' check runs.
        Form1.NrPickups.Text = avrDataString.Substring(dataStart, dataLength)

        ' Mono's NumericUpDown can take a text set from code for the echo of its own formatting and
        ' never parse it; setting each box's text anew makes Value take up what it shows, as on .NET.
        Dim boxes As New List(Of Control) From {Form1}
        ' Read position in boxes. Items are appended behind it as it moves, so the list works as a
        ' queue, and each control is visited once in breadth-first order: Form1 first, then its
        ' direct children, then theirs.
        Dim index As Integer = 0
        ' The bound is read again on every pass because boxes grows inside the loop. A For Each
        ' over boxes would raise InvalidOperationException once AddRange changed the list.
        Do While index < boxes.Count
            ' Appends the children of the control being visited. Any child controls a
            ' NumericUpDown has of its own are added and visited too, but they are not
            ' NumericUpDown, so the test below leaves them alone.
            boxes.AddRange(boxes(index).Controls.Cast(Of Control))
            ' The test goes by type alone, so every NumericUpDown on Form1 has its text set again,
            ' whether or not this method filled it.
            If TypeOf boxes(index) Is NumericUpDown Then
                ' The shown text is captured first, because the next line clears it.
                Dim shown As String = boxes(index).Text
                ' Clearing first makes the following assignment a real change even when shown
                ' equals the current text, which a single assignment of the same string would not
                ' be.
                boxes(index).Text = ""
                ' Puts the captured text back. If it was empty, both assignments set the same
                ' empty string.
                boxes(index).Text = shown
            End If
            ' Moves past the visited control. The loop ends when index reaches the list's length,
            ' after the deepest controls, which add no children.
            index += 1
        Loop

        ' Only a value of exactly 1 brings up the message, and any other nonzero value passes
        ' silently. By this point every control is already filled, so the warning does not stop
        ' the values from being shown. The check is reached only when no field above raised an
        ' exception.
        If dataError = 1 Then
            ' MsgBox is modal and returns only after OK is pressed, so the method does not end
            ' until the user closes the message.
            MsgBox("Data error!", MsgBoxStyle.OkOnly, "Error!")
        End If

    End Sub
End Module
