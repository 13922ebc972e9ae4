' Builds, on each call, a full text image of the settings shown on Form1 and leaves it in the
' shared avrDataString. The text has one record per line: a two-digit lowercase hexadecimal key, a
' colon and space, the values separated by single spaces, and a tag in angle brackets naming the
' entry. The keys run contiguously from 00 to 56. Every value is read from the form's controls at
' the moment of the call, so the string matches whatever the form holds then. Code that reads
' avrDataString sees a complete record only after CollectData returns.
Option Explicit On
Partial Module pdci26v_mod

    ''' <summary>
    ''' Walks the settings in a fixed order and appends one line per key, so each entry's place in
    ''' the output depends only on the order of the statements here, never on the form's layout.
    ''' Keys are hexadecimal: 56 hex is 86 decimal, so there are 87 lines in all. Keys are written
    ''' strictly in sequence, so inserting an entry in the middle would force every later key to be
    ''' renumbered to keep the run contiguous.
    ''' </summary>
    Public Sub CollectData()
        ' Assigns rather than appends, so each call starts from a fresh string and repeated calls
        ' never stack old records. Key 00 is written with nothing after its separator, only the
        ' line break. vbNewLine is a carriage return plus line feed pair, and every record in the
        ' string ends with it.
        avrDataString = "00: " & vbNewLine
        ' Key 01 holds a fixed device label rather than a form value, so it is identical in every
        ' output whatever the controls hold.
        avrDataString = avrDataString & "01: PDCI-26V <device ver>" & vbNewLine
        ' Keys 02 to 04 copy the three version values held outside this method, as they are at
        ' call time. They are not read from Form1, so whatever sets them must run before
        ' CollectData for these lines to carry the intended versions.
        avrDataString = avrDataString & "02: " & AvrBootVer & " <boot ver>" & vbNewLine
        avrDataString = avrDataString & "03: " & AvrSoftwareVer & " <software ver>" & vbNewLine
        avrDataString = avrDataString & "04: " & AvrDataVer & " <data ver>" & vbNewLine
        ' One String scratch variable serves every single-value key. Each scalar block assigns it
        ' before appending, so no value carries over from one key to the next. Numbers assigned to
        ' it are turned into text by Visual Basic's implicit conversion.
        Dim data As String

        ' The value is multiplied by ten and divided back, so it comes out numerically unchanged:
        ' 12.5 becomes 125 and then 12.5 again, and that result is what gets converted to text.
        ' The / operator is true division and keeps the fractional part, so a half-degree setting
        ' is written as 12.5 rather than rounded. The implicit conversion to String formats the
        ' number with the current culture's settings.
        data = (Form1.StaticAngle.Value * 10) / 10
        avrDataString = avrDataString & "05: " & data & " <static angle>" & vbNewLine

        ' Keys 06 to 08 copy their controls with no scaling and no range check here. The text is
        ' exactly the control value converted to String.
        data = Form1.RevLimit.Value
        avrDataString = avrDataString & "06: " & data & " <rev limit>" & vbNewLine

        data = Form1.DelayComp.Value
        avrDataString = avrDataString & "07: " & data & " <delay comp>" & vbNewLine

        data = Form1.PulsesPerRev.Value
        avrDataString = avrDataString & "08: " & data & " <pulse per rev>" & vbNewLine

        ' The form's selector counts from one, while key 09 stores a zero-based number, hence the
        ' subtraction: map 1 is written as 0 and map 3 as 2. The PV selector at key 31 gets the
        ' same shift, so both selectors share this convention.
        data = (Form1.IgnitionMap.Value - 1)
        avrDataString = avrDataString & "09: " & data & " <ign setting nr>" & vbNewLine

        ' ignition table, group 1, ignition #1
        Dim data0, data1, data2, data3, data4, data5, data6, data7, data8, data9 As String
        ' A list of names followed by a single As String gives every name in the list the String
        ' type in Visual Basic .NET. All twenty-five table slots are therefore strings, and the
        ' numbers assigned to them are converted on assignment.
        Dim data10, data11, data12, data13, data14, data15, data16, data17, data18, data19 As String
        Dim data20, data21, data22, data23, data24 As String

        ' The ignition tables occupy keys 0a to 15: six angle rows, then six rev rows, each
        ' holding 25 values. Rows are ordered by group 1 to 3 and, within each group, ignition #1
        ' before #2. For group g and ignition i, the angle key is 0a + 2(g-1) + (i-1) in hex, and
        ' the rev key is 10 hex plus the same offset. Group 2, ignition #2, therefore gives angle
        ' key 0d and rev key 13.
        data0 = Form1.Ign1Group1Angle1.Value
        data1 = Form1.Ign1Group1Angle2.Value
        data2 = Form1.Ign1Group1Angle3.Value
        data3 = Form1.Ign1Group1Angle4.Value
        data4 = Form1.Ign1Group1Angle5.Value
        data5 = Form1.Ign1Group1Angle6.Value
        data6 = Form1.Ign1Group1Angle7.Value
        data7 = Form1.Ign1Group1Angle8.Value
        data8 = Form1.Ign1Group1Angle9.Value
        data9 = Form1.Ign1Group1Angle10.Value
        data10 = Form1.Ign1Group1Angle11.Value
        data11 = Form1.Ign1Group1Angle12.Value
        data12 = Form1.Ign1Group1Angle13.Value
        data13 = Form1.Ign1Group1Angle14.Value
        data14 = Form1.Ign1Group1Angle15.Value
        data15 = Form1.Ign1Group1Angle16.Value
        data16 = Form1.Ign1Group1Angle17.Value
        data17 = Form1.Ign1Group1Angle18.Value
        data18 = Form1.Ign1Group1Angle19.Value
        data19 = Form1.Ign1Group1Angle20.Value
        data20 = Form1.Ign1Group1Angle21.Value
        data21 = Form1.Ign1Group1Angle22.Value
        data22 = Form1.Ign1Group1Angle23.Value
        data23 = Form1.Ign1Group1Angle24.Value
        data24 = Form1.Ign1Group1Angle25.Value
        ' The values are joined with one space each, and the tag follows the last value after one
        ' more space. If every slot in this table holds 10, the line is 0a: followed by
        ' twenty-five 10s separated by twenty-four spaces, then <group 1 ign angle #1>. All 25
        ' slots are written whatever NrIgnPoints1 and NrIgnPoints2 hold.
        avrDataString = avrDataString & "0a: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
        data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
        data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
        data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
        data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
        " <group 1 ign angle #1>" & vbNewLine
        ' ignition table, group 1, ignition #2
        data0 = Form1.Ign2Group1Angle1.Value
        data1 = Form1.Ign2Group1Angle2.Value
        data2 = Form1.Ign2Group1Angle3.Value
        data3 = Form1.Ign2Group1Angle4.Value
        data4 = Form1.Ign2Group1Angle5.Value
        data5 = Form1.Ign2Group1Angle6.Value
        data6 = Form1.Ign2Group1Angle7.Value
        data7 = Form1.Ign2Group1Angle8.Value
        data8 = Form1.Ign2Group1Angle9.Value
        data9 = Form1.Ign2Group1Angle10.Value
        data10 = Form1.Ign2Group1Angle11.Value
        data11 = Form1.Ign2Group1Angle12.Value
        data12 = Form1.Ign2Group1Angle13.Value
        data13 = Form1.Ign2Group1Angle14.Value
        data14 = Form1.Ign2Group1Angle15.Value
        data15 = Form1.Ign2Group1Angle16.Value
        data16 = Form1.Ign2Group1Angle17.Value
        data17 = Form1.Ign2Group1Angle18.Value
        data18 = Form1.Ign2Group1Angle19.Value
        data19 = Form1.Ign2Group1Angle20.Value
        data20 = Form1.Ign2Group1Angle21.Value
        data21 = Form1.Ign2Group1Angle22.Value
        data22 = Form1.Ign2Group1Angle23.Value
        data23 = Form1.Ign2Group1Angle24.Value
        data24 = Form1.Ign2Group1Angle25.Value
        ' The same twenty-five scratch strings are overwritten here for ignition #2 of group 1.
        ' Every slot is reassigned before this join, so nothing from key 0a survives into 0b.
        avrDataString = avrDataString & "0b: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 1 ign angle #2>" & vbNewLine
        ' ignition table, group 2, ignition #1
        data0 = Form1.Ign1Group2Angle1.Value
        data1 = Form1.Ign1Group2Angle2.Value
        data2 = Form1.Ign1Group2Angle3.Value
        data3 = Form1.Ign1Group2Angle4.Value
        data4 = Form1.Ign1Group2Angle5.Value
        data5 = Form1.Ign1Group2Angle6.Value
        data6 = Form1.Ign1Group2Angle7.Value
        data7 = Form1.Ign1Group2Angle8.Value
        data8 = Form1.Ign1Group2Angle9.Value
        data9 = Form1.Ign1Group2Angle10.Value
        data10 = Form1.Ign1Group2Angle11.Value
        data11 = Form1.Ign1Group2Angle12.Value
        data12 = Form1.Ign1Group2Angle13.Value
        data13 = Form1.Ign1Group2Angle14.Value
        data14 = Form1.Ign1Group2Angle15.Value
        data15 = Form1.Ign1Group2Angle16.Value
        data16 = Form1.Ign1Group2Angle17.Value
        data17 = Form1.Ign1Group2Angle18.Value
        data18 = Form1.Ign1Group2Angle19.Value
        data19 = Form1.Ign1Group2Angle20.Value
        data20 = Form1.Ign1Group2Angle21.Value
        data21 = Form1.Ign1Group2Angle22.Value
        data22 = Form1.Ign1Group2Angle23.Value
        data23 = Form1.Ign1Group2Angle24.Value
        data24 = Form1.Ign1Group2Angle25.Value
        ' Group 2 begins at key 0c. Each group takes two angle keys, so group 2 starts at 0a plus
        ' 2.
        avrDataString = avrDataString & "0c: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 2 ign angle #1>" & vbNewLine
        ' ignition table, group 2, ignition #2
        data0 = Form1.Ign2Group2Angle1.Value
        data1 = Form1.Ign2Group2Angle2.Value
        data2 = Form1.Ign2Group2Angle3.Value
        data3 = Form1.Ign2Group2Angle4.Value
        data4 = Form1.Ign2Group2Angle5.Value
        data5 = Form1.Ign2Group2Angle6.Value
        data6 = Form1.Ign2Group2Angle7.Value
        data7 = Form1.Ign2Group2Angle8.Value
        data8 = Form1.Ign2Group2Angle9.Value
        data9 = Form1.Ign2Group2Angle10.Value
        data10 = Form1.Ign2Group2Angle11.Value
        data11 = Form1.Ign2Group2Angle12.Value
        data12 = Form1.Ign2Group2Angle13.Value
        data13 = Form1.Ign2Group2Angle14.Value
        data14 = Form1.Ign2Group2Angle15.Value
        data15 = Form1.Ign2Group2Angle16.Value
        data16 = Form1.Ign2Group2Angle17.Value
        data17 = Form1.Ign2Group2Angle18.Value
        data18 = Form1.Ign2Group2Angle19.Value
        data19 = Form1.Ign2Group2Angle20.Value
        data20 = Form1.Ign2Group2Angle21.Value
        data21 = Form1.Ign2Group2Angle22.Value
        data22 = Form1.Ign2Group2Angle23.Value
        data23 = Form1.Ign2Group2Angle24.Value
        data24 = Form1.Ign2Group2Angle25.Value
        ' Key 0d is group 2's ignition #2 angle row, matching the offset formula 0a + 2 + 1.
        avrDataString = avrDataString & "0d: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 2 ign angle #2>" & vbNewLine
        ' ignition table, group 3, ignition #1
        data0 = Form1.Ign1Group3Angle1.Value
        data1 = Form1.Ign1Group3Angle2.Value
        data2 = Form1.Ign1Group3Angle3.Value
        data3 = Form1.Ign1Group3Angle4.Value
        data4 = Form1.Ign1Group3Angle5.Value
        data5 = Form1.Ign1Group3Angle6.Value
        data6 = Form1.Ign1Group3Angle7.Value
        data7 = Form1.Ign1Group3Angle8.Value
        data8 = Form1.Ign1Group3Angle9.Value
        data9 = Form1.Ign1Group3Angle10.Value
        data10 = Form1.Ign1Group3Angle11.Value
        data11 = Form1.Ign1Group3Angle12.Value
        data12 = Form1.Ign1Group3Angle13.Value
        data13 = Form1.Ign1Group3Angle14.Value
        data14 = Form1.Ign1Group3Angle15.Value
        data15 = Form1.Ign1Group3Angle16.Value
        data16 = Form1.Ign1Group3Angle17.Value
        data17 = Form1.Ign1Group3Angle18.Value
        data18 = Form1.Ign1Group3Angle19.Value
        data19 = Form1.Ign1Group3Angle20.Value
        data20 = Form1.Ign1Group3Angle21.Value
        data21 = Form1.Ign1Group3Angle22.Value
        data22 = Form1.Ign1Group3Angle23.Value
        data23 = Form1.Ign1Group3Angle24.Value
        data24 = Form1.Ign1Group3Angle25.Value
        ' Group 3, ignition #1, lands on 0e (0a + 4), the fifth of the six angle rows.
        avrDataString = avrDataString & "0e: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 3 ign angle #1>" & vbNewLine
        ' ignition table, group 3, ignition #2
        data0 = Form1.Ign2Group3Angle1.Value
        data1 = Form1.Ign2Group3Angle2.Value
        data2 = Form1.Ign2Group3Angle3.Value
        data3 = Form1.Ign2Group3Angle4.Value
        data4 = Form1.Ign2Group3Angle5.Value
        data5 = Form1.Ign2Group3Angle6.Value
        data6 = Form1.Ign2Group3Angle7.Value
        data7 = Form1.Ign2Group3Angle8.Value
        data8 = Form1.Ign2Group3Angle9.Value
        data9 = Form1.Ign2Group3Angle10.Value
        data10 = Form1.Ign2Group3Angle11.Value
        data11 = Form1.Ign2Group3Angle12.Value
        data12 = Form1.Ign2Group3Angle13.Value
        data13 = Form1.Ign2Group3Angle14.Value
        data14 = Form1.Ign2Group3Angle15.Value
        data15 = Form1.Ign2Group3Angle16.Value
        data16 = Form1.Ign2Group3Angle17.Value
        data17 = Form1.Ign2Group3Angle18.Value
        data18 = Form1.Ign2Group3Angle19.Value
        data19 = Form1.Ign2Group3Angle20.Value
        data20 = Form1.Ign2Group3Angle21.Value
        data21 = Form1.Ign2Group3Angle22.Value
        data22 = Form1.Ign2Group3Angle23.Value
        data23 = Form1.Ign2Group3Angle24.Value
        data24 = Form1.Ign2Group3Angle25.Value
        ' Key 0f closes the angle rows. The rev rows that follow restart the same
        ' group-and-ignition order at key 10, so the nth angle row and the nth rev row describe
        ' the same group and ignition.
        avrDataString = avrDataString & "0f: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 3 ign angle #2>" & vbNewLine

        ' ignition rev group 1, ignition #1
        data0 = Form1.Ign1Group1Rpm1.Value
        data1 = Form1.Ign1Group1Rpm2.Value
        data2 = Form1.Ign1Group1Rpm3.Value
        data3 = Form1.Ign1Group1Rpm4.Value
        data4 = Form1.Ign1Group1Rpm5.Value
        data5 = Form1.Ign1Group1Rpm6.Value
        data6 = Form1.Ign1Group1Rpm7.Value
        data7 = Form1.Ign1Group1Rpm8.Value
        data8 = Form1.Ign1Group1Rpm9.Value
        data9 = Form1.Ign1Group1Rpm10.Value
        data10 = Form1.Ign1Group1Rpm11.Value
        data11 = Form1.Ign1Group1Rpm12.Value
        data12 = Form1.Ign1Group1Rpm13.Value
        data13 = Form1.Ign1Group1Rpm14.Value
        data14 = Form1.Ign1Group1Rpm15.Value
        data15 = Form1.Ign1Group1Rpm16.Value
        data16 = Form1.Ign1Group1Rpm17.Value
        data17 = Form1.Ign1Group1Rpm18.Value
        data18 = Form1.Ign1Group1Rpm19.Value
        data19 = Form1.Ign1Group1Rpm20.Value
        data20 = Form1.Ign1Group1Rpm21.Value
        data21 = Form1.Ign1Group1Rpm22.Value
        data22 = Form1.Ign1Group1Rpm23.Value
        data23 = Form1.Ign1Group1Rpm24.Value
        data24 = Form1.Ign1Group1Rpm25.Value
        ' This first rev row, group 1 ignition #1 at key 10, sits six keys after its angle row 0a.
        ' Angle and rev rows for one group and ignition are kept on separate keys rather than
        ' interleaved, and each lists its controls in slot order from Rpm1 to Rpm25.
        avrDataString = avrDataString & "10: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 1 ign rev #1>" & vbNewLine
        ' ignition rev group 1, ignition #2
        data0 = Form1.Ign2Group1Rpm1.Value
        data1 = Form1.Ign2Group1Rpm2.Value
        data2 = Form1.Ign2Group1Rpm3.Value
        data3 = Form1.Ign2Group1Rpm4.Value
        data4 = Form1.Ign2Group1Rpm5.Value
        data5 = Form1.Ign2Group1Rpm6.Value
        data6 = Form1.Ign2Group1Rpm7.Value
        data7 = Form1.Ign2Group1Rpm8.Value
        data8 = Form1.Ign2Group1Rpm9.Value
        data9 = Form1.Ign2Group1Rpm10.Value
        data10 = Form1.Ign2Group1Rpm11.Value
        data11 = Form1.Ign2Group1Rpm12.Value
        data12 = Form1.Ign2Group1Rpm13.Value
        data13 = Form1.Ign2Group1Rpm14.Value
        data14 = Form1.Ign2Group1Rpm15.Value
        data15 = Form1.Ign2Group1Rpm16.Value
        data16 = Form1.Ign2Group1Rpm17.Value
        data17 = Form1.Ign2Group1Rpm18.Value
        data18 = Form1.Ign2Group1Rpm19.Value
        data19 = Form1.Ign2Group1Rpm20.Value
        data20 = Form1.Ign2Group1Rpm21.Value
        data21 = Form1.Ign2Group1Rpm22.Value
        data22 = Form1.Ign2Group1Rpm23.Value
        data23 = Form1.Ign2Group1Rpm24.Value
        data24 = Form1.Ign2Group1Rpm25.Value
        ' Key 11 pairs with angle key 0b. Its twenty-five rev values reuse the scratch strings,
        ' all of which are reassigned above.
        avrDataString = avrDataString & "11: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 1 ign rev #2>" & vbNewLine
        ' ignition rev group 2, ignition #1
        data0 = Form1.Ign1Group2Rpm1.Value
        data1 = Form1.Ign1Group2Rpm2.Value
        data2 = Form1.Ign1Group2Rpm3.Value
        data3 = Form1.Ign1Group2Rpm4.Value
        data4 = Form1.Ign1Group2Rpm5.Value
        data5 = Form1.Ign1Group2Rpm6.Value
        data6 = Form1.Ign1Group2Rpm7.Value
        data7 = Form1.Ign1Group2Rpm8.Value
        data8 = Form1.Ign1Group2Rpm9.Value
        data9 = Form1.Ign1Group2Rpm10.Value
        data10 = Form1.Ign1Group2Rpm11.Value
        data11 = Form1.Ign1Group2Rpm12.Value
        data12 = Form1.Ign1Group2Rpm13.Value
        data13 = Form1.Ign1Group2Rpm14.Value
        data14 = Form1.Ign1Group2Rpm15.Value
        data15 = Form1.Ign1Group2Rpm16.Value
        data16 = Form1.Ign1Group2Rpm17.Value
        data17 = Form1.Ign1Group2Rpm18.Value
        data18 = Form1.Ign1Group2Rpm19.Value
        data19 = Form1.Ign1Group2Rpm20.Value
        data20 = Form1.Ign1Group2Rpm21.Value
        data21 = Form1.Ign1Group2Rpm22.Value
        data22 = Form1.Ign1Group2Rpm23.Value
        data23 = Form1.Ign1Group2Rpm24.Value
        data24 = Form1.Ign1Group2Rpm25.Value
        ' The rev row for group 2, ignition #1, is key 12, that is 10 + 2(2-1) + 0.
        avrDataString = avrDataString & "12: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 2 ign rev #1>" & vbNewLine
        ' ignition rev group 2, ignition #2
        data0 = Form1.Ign2Group2Rpm1.Value
        data1 = Form1.Ign2Group2Rpm2.Value
        data2 = Form1.Ign2Group2Rpm3.Value
        data3 = Form1.Ign2Group2Rpm4.Value
        data4 = Form1.Ign2Group2Rpm5.Value
        data5 = Form1.Ign2Group2Rpm6.Value
        data6 = Form1.Ign2Group2Rpm7.Value
        data7 = Form1.Ign2Group2Rpm8.Value
        data8 = Form1.Ign2Group2Rpm9.Value
        data9 = Form1.Ign2Group2Rpm10.Value
        data10 = Form1.Ign2Group2Rpm11.Value
        data11 = Form1.Ign2Group2Rpm12.Value
        data12 = Form1.Ign2Group2Rpm13.Value
        data13 = Form1.Ign2Group2Rpm14.Value
        data14 = Form1.Ign2Group2Rpm15.Value
        data15 = Form1.Ign2Group2Rpm16.Value
        data16 = Form1.Ign2Group2Rpm17.Value
        data17 = Form1.Ign2Group2Rpm18.Value
        data18 = Form1.Ign2Group2Rpm19.Value
        data19 = Form1.Ign2Group2Rpm20.Value
        data20 = Form1.Ign2Group2Rpm21.Value
        data21 = Form1.Ign2Group2Rpm22.Value
        data22 = Form1.Ign2Group2Rpm23.Value
        data23 = Form1.Ign2Group2Rpm24.Value
        data24 = Form1.Ign2Group2Rpm25.Value
        ' Key 13 pairs with angle key 0d: group 2, ignition #2.
        avrDataString = avrDataString & "13: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 2 ign rev #2>" & vbNewLine
        ' ignition rev group 3, ignition #1
        data0 = Form1.Ign1Group3Rpm1.Value
        data1 = Form1.Ign1Group3Rpm2.Value
        data2 = Form1.Ign1Group3Rpm3.Value
        data3 = Form1.Ign1Group3Rpm4.Value
        data4 = Form1.Ign1Group3Rpm5.Value
        data5 = Form1.Ign1Group3Rpm6.Value
        data6 = Form1.Ign1Group3Rpm7.Value
        data7 = Form1.Ign1Group3Rpm8.Value
        data8 = Form1.Ign1Group3Rpm9.Value
        data9 = Form1.Ign1Group3Rpm10.Value
        data10 = Form1.Ign1Group3Rpm11.Value
        data11 = Form1.Ign1Group3Rpm12.Value
        data12 = Form1.Ign1Group3Rpm13.Value
        data13 = Form1.Ign1Group3Rpm14.Value
        data14 = Form1.Ign1Group3Rpm15.Value
        data15 = Form1.Ign1Group3Rpm16.Value
        data16 = Form1.Ign1Group3Rpm17.Value
        data17 = Form1.Ign1Group3Rpm18.Value
        data18 = Form1.Ign1Group3Rpm19.Value
        data19 = Form1.Ign1Group3Rpm20.Value
        data20 = Form1.Ign1Group3Rpm21.Value
        data21 = Form1.Ign1Group3Rpm22.Value
        data22 = Form1.Ign1Group3Rpm23.Value
        data23 = Form1.Ign1Group3Rpm24.Value
        data24 = Form1.Ign1Group3Rpm25.Value
        ' Key 14 is group 3, ignition #1, an offset of 4 from key 10.
        avrDataString = avrDataString & "14: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 3 ign rev #1>" & vbNewLine
        ' ignition rev group 3, ignition #2
        data0 = Form1.Ign2Group3Rpm1.Value
        data1 = Form1.Ign2Group3Rpm2.Value
        data2 = Form1.Ign2Group3Rpm3.Value
        data3 = Form1.Ign2Group3Rpm4.Value
        data4 = Form1.Ign2Group3Rpm5.Value
        data5 = Form1.Ign2Group3Rpm6.Value
        data6 = Form1.Ign2Group3Rpm7.Value
        data7 = Form1.Ign2Group3Rpm8.Value
        data8 = Form1.Ign2Group3Rpm9.Value
        data9 = Form1.Ign2Group3Rpm10.Value
        data10 = Form1.Ign2Group3Rpm11.Value
        data11 = Form1.Ign2Group3Rpm12.Value
        data12 = Form1.Ign2Group3Rpm13.Value
        data13 = Form1.Ign2Group3Rpm14.Value
        data14 = Form1.Ign2Group3Rpm15.Value
        data15 = Form1.Ign2Group3Rpm16.Value
        data16 = Form1.Ign2Group3Rpm17.Value
        data17 = Form1.Ign2Group3Rpm18.Value
        data18 = Form1.Ign2Group3Rpm19.Value
        data19 = Form1.Ign2Group3Rpm20.Value
        data20 = Form1.Ign2Group3Rpm21.Value
        data21 = Form1.Ign2Group3Rpm22.Value
        data22 = Form1.Ign2Group3Rpm23.Value
        data23 = Form1.Ign2Group3Rpm24.Value
        data24 = Form1.Ign2Group3Rpm25.Value
        ' Key 15 ends the ignition block. Twelve rows of 25 values, 300 values in all, have now
        ' been written between 0a and 15.
        avrDataString = avrDataString & "15: " & data0 & " " & data1 & " " & data2 & " " & data3 & " " & data4 & " " & _
            data5 & " " & data6 & " " & data7 & " " & data8 & " " & data9 & " " & _
            data10 & " " & data11 & " " & data12 & " " & data13 & " " & data14 & " " & _
            data15 & " " & data16 & " " & data17 & " " & data18 & " " & data19 & " " & _
            data20 & " " & data21 & " " & data22 & " " & data23 & " " & data24 & _
            " <group 3 ign rev #2>" & vbNewLine

        ' Two separate slots carry the point counts instead of reusing table slots, so key 16
        ' holds exactly two values, NrIgnPoints1 first and NrIgnPoints2 second.
        Dim data25, data26 As String
        data25 = Form1.NrIgnPoints1.Value
        data26 = Form1.NrIgnPoints2.Value
        avrDataString = avrDataString & "16: " & data25 & " " & data26 & " <nr ign points>" & vbNewLine

        ' Keys 17 and 18 hold the two throttle end points, close before open, each as a single
        ' value on its own line.
        data = Form1.TpsClose.Value
        avrDataString = avrDataString & "17: " & data & " <tps close>" & vbNewLine
        data = Form1.TpsOpen.Value
        avrDataString = avrDataString & "18: " & data & " <tps open>" & vbNewLine
        ' duty jet rev group 1, 2, 3
        Dim dutyJet0, dutyJet1, dutyJet2, dutyJet3, dutyJet4 As String
        ' Ten slots serve every duty jet row from key 19 to key 24, so each of these rows has
        ' exactly ten values, unlike the 25 in an ignition row.
        Dim dutyJet5, dutyJet6, dutyJet7, dutyJet8, dutyJet9 As String
        dutyJet0 = Form1.DutyJet2Group1Rpm1.Value
        dutyJet1 = Form1.DutyJet2Group1Rpm2.Value
        dutyJet2 = Form1.DutyJet2Group1Rpm3.Value
        dutyJet3 = Form1.DutyJet2Group1Rpm4.Value
        dutyJet4 = Form1.DutyJet2Group1Rpm5.Value
        dutyJet5 = Form1.DutyJet2Group1Rpm6.Value
        dutyJet6 = Form1.DutyJet2Group1Rpm7.Value
        dutyJet7 = Form1.DutyJet2Group1Rpm8.Value
        dutyJet8 = Form1.DutyJet2Group1Rpm9.Value
        dutyJet9 = Form1.DutyJet2Group1Rpm10.Value
        ' Keys 19 to 1b hold one rev row per group, with group g at 19 + (g-1). Group 1 comes
        ' first, with Rpm1 to Rpm10 in slot order.
        avrDataString = avrDataString & "19: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 1 duty jet rev>" & vbNewLine
        dutyJet0 = Form1.DutyJet2Group2Rpm1.Value
        dutyJet1 = Form1.DutyJet2Group2Rpm2.Value
        dutyJet2 = Form1.DutyJet2Group2Rpm3.Value
        dutyJet3 = Form1.DutyJet2Group2Rpm4.Value
        dutyJet4 = Form1.DutyJet2Group2Rpm5.Value
        dutyJet5 = Form1.DutyJet2Group2Rpm6.Value
        dutyJet6 = Form1.DutyJet2Group2Rpm7.Value
        dutyJet7 = Form1.DutyJet2Group2Rpm8.Value
        dutyJet8 = Form1.DutyJet2Group2Rpm9.Value
        dutyJet9 = Form1.DutyJet2Group2Rpm10.Value
        ' Group 2's rev row is key 1a. All ten slots are reassigned before this join, so no group
        ' 1 value remains.
        avrDataString = avrDataString & "1a: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 2 duty jet rev>" & vbNewLine
        dutyJet0 = Form1.DutyJet2Group3Rpm1.Value
        dutyJet1 = Form1.DutyJet2Group3Rpm2.Value
        dutyJet2 = Form1.DutyJet2Group3Rpm3.Value
        dutyJet3 = Form1.DutyJet2Group3Rpm4.Value
        dutyJet4 = Form1.DutyJet2Group3Rpm5.Value
        dutyJet5 = Form1.DutyJet2Group3Rpm6.Value
        dutyJet6 = Form1.DutyJet2Group3Rpm7.Value
        dutyJet7 = Form1.DutyJet2Group3Rpm8.Value
        dutyJet8 = Form1.DutyJet2Group3Rpm9.Value
        dutyJet9 = Form1.DutyJet2Group3Rpm10.Value
        ' Group 3's rev row is key 1b, the last of the three duty jet rev rows.
        avrDataString = avrDataString & "1b: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 3 duty jet rev>" & vbNewLine
        ' duty jet pw tps 33% group 1
        dutyJet0 = Form1.DutyJet2Group1Tps1Angle1.Value
        dutyJet1 = Form1.DutyJet2Group1Tps1Angle2.Value
        dutyJet2 = Form1.DutyJet2Group1Tps1Angle3.Value
        dutyJet3 = Form1.DutyJet2Group1Tps1Angle4.Value
        dutyJet4 = Form1.DutyJet2Group1Tps1Angle5.Value
        dutyJet5 = Form1.DutyJet2Group1Tps1Angle6.Value
        dutyJet6 = Form1.DutyJet2Group1Tps1Angle7.Value
        dutyJet7 = Form1.DutyJet2Group1Tps1Angle8.Value
        dutyJet8 = Form1.DutyJet2Group1Tps1Angle9.Value
        dutyJet9 = Form1.DutyJet2Group1Tps1Angle10.Value
        ' The pulse-width rows start at 1c and are ordered by group, then by throttle column
        ' within the group: key = 1c + 3(g-1) + (t-1), where t = 1, 2, 3 for the 33, 66 and 100
        ' percent columns. Group 1 at 33 percent is therefore 1c, and each row lists Angle1 to
        ' Angle10.
        avrDataString = avrDataString & "1c: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 1 duty jet pw tps33%>" & vbNewLine
        ' duty jet pw tps 66% group 1
        dutyJet0 = Form1.DutyJet2Group1Tps2Angle1.Value
        dutyJet1 = Form1.DutyJet2Group1Tps2Angle2.Value
        dutyJet2 = Form1.DutyJet2Group1Tps2Angle3.Value
        dutyJet3 = Form1.DutyJet2Group1Tps2Angle4.Value
        dutyJet4 = Form1.DutyJet2Group1Tps2Angle5.Value
        dutyJet5 = Form1.DutyJet2Group1Tps2Angle6.Value
        dutyJet6 = Form1.DutyJet2Group1Tps2Angle7.Value
        dutyJet7 = Form1.DutyJet2Group1Tps2Angle8.Value
        dutyJet8 = Form1.DutyJet2Group1Tps2Angle9.Value
        dutyJet9 = Form1.DutyJet2Group1Tps2Angle10.Value
        ' Group 1 with t = 2 gives 1c + 1 = 1d.
        avrDataString = avrDataString & "1d: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 1 duty jet pw tps66%>" & vbNewLine
        ' duty jet pw tps 100% group 1
        dutyJet0 = Form1.DutyJet2Group1Tps3Angle1.Value
        dutyJet1 = Form1.DutyJet2Group1Tps3Angle2.Value
        dutyJet2 = Form1.DutyJet2Group1Tps3Angle3.Value
        dutyJet3 = Form1.DutyJet2Group1Tps3Angle4.Value
        dutyJet4 = Form1.DutyJet2Group1Tps3Angle5.Value
        dutyJet5 = Form1.DutyJet2Group1Tps3Angle6.Value
        dutyJet6 = Form1.DutyJet2Group1Tps3Angle7.Value
        dutyJet7 = Form1.DutyJet2Group1Tps3Angle8.Value
        dutyJet8 = Form1.DutyJet2Group1Tps3Angle9.Value
        dutyJet9 = Form1.DutyJet2Group1Tps3Angle10.Value
        ' Group 1 with t = 3 gives 1e, which completes group 1's three columns.
        avrDataString = avrDataString & "1e: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 1 duty jet pw tps100%>" & vbNewLine
        ' duty jet pw tps 33% group 2
        dutyJet0 = Form1.DutyJet2Group2Tps1Angle1.Value
        dutyJet1 = Form1.DutyJet2Group2Tps1Angle2.Value
        dutyJet2 = Form1.DutyJet2Group2Tps1Angle3.Value
        dutyJet3 = Form1.DutyJet2Group2Tps1Angle4.Value
        dutyJet4 = Form1.DutyJet2Group2Tps1Angle5.Value
        dutyJet5 = Form1.DutyJet2Group2Tps1Angle6.Value
        dutyJet6 = Form1.DutyJet2Group2Tps1Angle7.Value
        dutyJet7 = Form1.DutyJet2Group2Tps1Angle8.Value
        dutyJet8 = Form1.DutyJet2Group2Tps1Angle9.Value
        dutyJet9 = Form1.DutyJet2Group2Tps1Angle10.Value
        ' Group 2 begins three keys later, at 1f, with its 33 percent column.
        avrDataString = avrDataString & "1f: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 2 duty jet pw tps33%>" & vbNewLine
        ' duty jet pw tps 66% group 2
        dutyJet0 = Form1.DutyJet2Group2Tps2Angle1.Value
        dutyJet1 = Form1.DutyJet2Group2Tps2Angle2.Value
        dutyJet2 = Form1.DutyJet2Group2Tps2Angle3.Value
        dutyJet3 = Form1.DutyJet2Group2Tps2Angle4.Value
        dutyJet4 = Form1.DutyJet2Group2Tps2Angle5.Value
        dutyJet5 = Form1.DutyJet2Group2Tps2Angle6.Value
        dutyJet6 = Form1.DutyJet2Group2Tps2Angle7.Value
        dutyJet7 = Form1.DutyJet2Group2Tps2Angle8.Value
        dutyJet8 = Form1.DutyJet2Group2Tps2Angle9.Value
        dutyJet9 = Form1.DutyJet2Group2Tps2Angle10.Value
        ' Group 2 with t = 2 gives 1c + 3 + 1 = 20 hex.
        avrDataString = avrDataString & "20: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 2 duty jet pw tps66%>" & vbNewLine
        ' duty jet pw tps 100% group 2
        dutyJet0 = Form1.DutyJet2Group2Tps3Angle1.Value
        dutyJet1 = Form1.DutyJet2Group2Tps3Angle2.Value
        dutyJet2 = Form1.DutyJet2Group2Tps3Angle3.Value
        dutyJet3 = Form1.DutyJet2Group2Tps3Angle4.Value
        dutyJet4 = Form1.DutyJet2Group2Tps3Angle5.Value
        dutyJet5 = Form1.DutyJet2Group2Tps3Angle6.Value
        dutyJet6 = Form1.DutyJet2Group2Tps3Angle7.Value
        dutyJet7 = Form1.DutyJet2Group2Tps3Angle8.Value
        dutyJet8 = Form1.DutyJet2Group2Tps3Angle9.Value
        dutyJet9 = Form1.DutyJet2Group2Tps3Angle10.Value
        ' Group 2 with t = 3 gives 1c + 3 + 2 = 21 hex.
        avrDataString = avrDataString & "21: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 2 duty jet pw tps100%>" & vbNewLine
        ' duty jet pw tps 33% group 3
        dutyJet0 = Form1.DutyJet2Group3Tps1Angle1.Value
        dutyJet1 = Form1.DutyJet2Group3Tps1Angle2.Value
        dutyJet2 = Form1.DutyJet2Group3Tps1Angle3.Value
        dutyJet3 = Form1.DutyJet2Group3Tps1Angle4.Value
        dutyJet4 = Form1.DutyJet2Group3Tps1Angle5.Value
        dutyJet5 = Form1.DutyJet2Group3Tps1Angle6.Value
        dutyJet6 = Form1.DutyJet2Group3Tps1Angle7.Value
        dutyJet7 = Form1.DutyJet2Group3Tps1Angle8.Value
        dutyJet8 = Form1.DutyJet2Group3Tps1Angle9.Value
        dutyJet9 = Form1.DutyJet2Group3Tps1Angle10.Value
        ' Group 3 starts at 1c + 6 = 22, its 33 percent column.
        avrDataString = avrDataString & "22: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 3 duty jet pw tps33%>" & vbNewLine
        ' duty jet pw tps 66% group 3
        dutyJet0 = Form1.DutyJet2Group3Tps2Angle1.Value
        dutyJet1 = Form1.DutyJet2Group3Tps2Angle2.Value
        dutyJet2 = Form1.DutyJet2Group3Tps2Angle3.Value
        dutyJet3 = Form1.DutyJet2Group3Tps2Angle4.Value
        dutyJet4 = Form1.DutyJet2Group3Tps2Angle5.Value
        dutyJet5 = Form1.DutyJet2Group3Tps2Angle6.Value
        dutyJet6 = Form1.DutyJet2Group3Tps2Angle7.Value
        dutyJet7 = Form1.DutyJet2Group3Tps2Angle8.Value
        dutyJet8 = Form1.DutyJet2Group3Tps2Angle9.Value
        dutyJet9 = Form1.DutyJet2Group3Tps2Angle10.Value
        ' Key 23 is group 3 at 66 percent, that is 1c + 6 + 1.
        avrDataString = avrDataString & "23: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 3 duty jet pw tps66%>" & vbNewLine
        ' duty jet pw tps 100% group 3
        dutyJet0 = Form1.DutyJet2Group3Tps3Angle1.Value
        dutyJet1 = Form1.DutyJet2Group3Tps3Angle2.Value
        dutyJet2 = Form1.DutyJet2Group3Tps3Angle3.Value
        dutyJet3 = Form1.DutyJet2Group3Tps3Angle4.Value
        dutyJet4 = Form1.DutyJet2Group3Tps3Angle5.Value
        dutyJet5 = Form1.DutyJet2Group3Tps3Angle6.Value
        dutyJet6 = Form1.DutyJet2Group3Tps3Angle7.Value
        dutyJet7 = Form1.DutyJet2Group3Tps3Angle8.Value
        dutyJet8 = Form1.DutyJet2Group3Tps3Angle9.Value
        dutyJet9 = Form1.DutyJet2Group3Tps3Angle10.Value
        ' Key 24 (1c + 6 + 2) is the last pulse-width row. Nine rows of ten values have been
        ' written since 1c.
        avrDataString = avrDataString & "24: " & dutyJet0 & " " & dutyJet1 & " " & dutyJet2 & " " & dutyJet3 & " " & _
            dutyJet4 & " " & dutyJet5 & " " & dutyJet6 & " " & dutyJet7 & " " & _
            dutyJet8 & " " & dutyJet9 & " <group 3 duty jet pw tps100%>" & vbNewLine
        ' shift light
        data = Form1.ShiftLight.Value
        ' Key 25 is a single value copied from the ShiftLight control with no conversion beyond
        ' the text formatting.
        avrDataString = avrDataString & "25: " & data & " <shift light>" & vbNewLine

        ' Six further slots give the kill time row one value per gear, read left to right from
        ' gear 1 to gear 6.
        Dim data27, data28, data29, data30, data31, data32 As String
        data27 = Form1.ShiftKillTimeGear1.Value
        data28 = Form1.ShiftKillTimeGear2.Value
        data29 = Form1.ShiftKillTimeGear3.Value
        data30 = Form1.ShiftKillTimeGear4.Value
        data31 = Form1.ShiftKillTimeGear5.Value
        data32 = Form1.ShiftKillTimeGear6.Value
        ' Key 26 holds six values, and its gear numbering starts at 1. The gear value row at key
        ' 30 starts at Gear0 and holds seven values.
        avrDataString = avrDataString & "26: " & data27 & " " & data28 & " " & data29 & " " & data30 & " " & data31 & " " & data32 & " <kill time>" & vbNewLine
        ' Check boxes are written as 0 or 1. The scratch string is reset to 0 before each test
        ' because it still holds the previous key's text; without the reset, an unchecked box
        ' would repeat the value written last. Assigning the number stores the text 0 or 1.
        data = 0
        If Form1.SmartShift.Checked = True Then data = 1
        avrDataString = avrDataString & "27: " & data & " <smart shift>" & vbNewLine
        ' Key 28 uses the same reset-then-set pattern, so only a checked TctMode writes 1.
        data = 0
        If Form1.TctMode.Checked = True Then data = 1
        avrDataString = avrDataString & "28: " & data & " <TCT mode>" & vbNewLine
        ' Key 29 follows MapSwitch and is 0 unless the box is checked.
        data = 0
        If Form1.MapSwitch.Checked = True Then data = 1
        avrDataString = avrDataString & "29: " & data & " <ign & PV sw>" & vbNewLine
        ' Key 2a copies Advance unchanged. The separate Advance1 and Advance2 values come much
        ' later, at keys 4f and 50.
        data = Form1.Advance.Value
        avrDataString = avrDataString & "2a: " & data & " <advance>" & vbNewLine
        ' Keys 2b to 2e hold the power jet thresholds in the order rev on, rev off, tps on, tps
        ' off, each one value copied from the form.
        data = Form1.PowerJet1OnRpm.Value
        avrDataString = avrDataString & "2b: " & data & " <power jet rev on>" & vbNewLine
        data = Form1.PowerJet1OffRpm.Value
        avrDataString = avrDataString & "2c: " & data & " <power jet rev off>" & vbNewLine
        data = Form1.PowerJet1OnTps.Value
        avrDataString = avrDataString & "2d: " & data & " <power jet tps on>" & vbNewLine
        data = Form1.PowerJet1OffTps.Value
        avrDataString = avrDataString & "2e: " & data & " <power jet tps off>" & vbNewLine
        ' Key 2f is not read from the form; it is written as 1 on every call, whatever the
        ' controls hold.
        data = 1
        avrDataString = avrDataString & "2f: " & data & " <output type>" & vbNewLine

        ' gear value
        Dim data33, data34, data35, data36, data37, data38, data39 As String
        ' Seven gear values go on key 30, Gear0 first and Gear6 last.
        data33 = Form1.Gear0.Value
        data34 = Form1.Gear1.Value
        data35 = Form1.Gear2.Value
        data36 = Form1.Gear3.Value
        data37 = Form1.Gear4.Value
        data38 = Form1.Gear5.Value
        data39 = Form1.Gear6.Value
        ' The tag gear value is used here and again at key 55, so only the hex key tells the two
        ' rows apart when the text is read back.
        avrDataString = avrDataString & "30: " & data33 & " " & data34 & " " & data35 & " " & _
            data36 & " " & data37 & " " & data38 & " " & data39 & _
            " <gear value>" & vbNewLine

        ' pv mapping swtich
        data = (Form1.PvMap.Value - 1)
        ' PvMap counts from one, but key 31 stores it zero-based, the same shift as key 09: map 2
        ' is written as 1.
        avrDataString = avrDataString & "31: " & data & " <pv setting nr>" & vbNewLine
        ' Keys 32 to 34 copy the PV close position, open position and deviation unchanged, in that
        ' order.
        data = Form1.ClosePosition.Value
        avrDataString = avrDataString & "32: " & data & " <pv close>" & vbNewLine
        data = Form1.OpenPosition.Value
        avrDataString = avrDataString & "33: " & data & " <pv open>" & vbNewLine
        data = Form1.Deviation.Value

        avrDataString = avrDataString & "34: " & data & " <pv deviation>" & vbNewLine
        ' Key 35 uses the reset-then-set pattern, so an unchecked PowerUpTest writes 0.
        data = 0
        If Form1.PowerUpTest.Checked = True Then data = 1
        avrDataString = avrDataString & "35: " & data & " <pv test>" & vbNewLine

        ' dataPv0 and dataPv1 first carry the two PV point counts for key 36. They are then reused
        ' as the first two slots of every PV row, so the counts must be appended before the next
        ' block overwrites them.
        Dim dataPv0, dataPv1 As String
        dataPv0 = Form1.Pv1NrPoints.Value
        dataPv1 = Form1.Pv2NrPoints.Value
        avrDataString = avrDataString & "36: " & dataPv0 & " " & dataPv1 & " <nr pv points>" & vbNewLine

        ' pv tps 33% group 1 angle #1
        dataPv0 = Form1.Pv1Group1Tps1Angle1.Value
        dataPv1 = Form1.Pv1Group1Tps1Angle2.Value
        ' The remaining six PV slots are declared inside the first PV block. A local variable can
        ' only be used after its declaration, so they are unavailable above this point.
        Dim dataPv2, dataPv3, dataPv4, dataPv5, dataPv6, dataPv7 As String
        dataPv2 = Form1.Pv1Group1Tps1Angle3.Value
        dataPv3 = Form1.Pv1Group1Tps1Angle4.Value
        dataPv4 = Form1.Pv1Group1Tps1Angle5.Value
        dataPv5 = Form1.Pv1Group1Tps1Angle6.Value
        dataPv6 = Form1.Pv1Group1Tps1Angle7.Value
        dataPv7 = Form1.Pv1Group1Tps1Angle8.Value
        ' The PV angle rows run from 37 to 48 with eight values each. They are ordered by group,
        ' then throttle column, then angle #1 before #2: key = 37 + 6(g-1) + 2(t-1) + (a-1). Group
        ' 1, 33 percent, angle #1 is therefore 37. The throttle column sits between group and
        ' angle, so the two angle rows for one column are always adjacent.
        avrDataString = avrDataString & "37: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 tps33% pv angle #1>" & vbNewLine

        ' pv tps 33% group 1 angle #2
        dataPv0 = Form1.Pv2Group1Tps1Angle1.Value
        dataPv1 = Form1.Pv2Group1Tps1Angle2.Value
        dataPv2 = Form1.Pv2Group1Tps1Angle3.Value
        dataPv3 = Form1.Pv2Group1Tps1Angle4.Value
        dataPv4 = Form1.Pv2Group1Tps1Angle5.Value
        dataPv5 = Form1.Pv2Group1Tps1Angle6.Value
        dataPv6 = Form1.Pv2Group1Tps1Angle7.Value
        dataPv7 = Form1.Pv2Group1Tps1Angle8.Value
        ' Angle #2 for the same group and column follows at 38, supplied by the Pv2 controls.
        avrDataString = avrDataString & "38: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 tps33% pv angle #2>" & vbNewLine

        ' pv tps 66% group 1 angle #1
        dataPv0 = Form1.Pv1Group1Tps2Angle1.Value
        dataPv1 = Form1.Pv1Group1Tps2Angle2.Value
        dataPv2 = Form1.Pv1Group1Tps2Angle3.Value
        dataPv3 = Form1.Pv1Group1Tps2Angle4.Value
        dataPv4 = Form1.Pv1Group1Tps2Angle5.Value
        dataPv5 = Form1.Pv1Group1Tps2Angle6.Value
        dataPv6 = Form1.Pv1Group1Tps2Angle7.Value
        dataPv7 = Form1.Pv1Group1Tps2Angle8.Value
        ' Group 1 at 66 percent, angle #1, gives 37 + 2 = 39.
        avrDataString = avrDataString & "39: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 tps66% pv angle #1>" & vbNewLine

        ' pv tps 66% group 1 angle #2
        dataPv0 = Form1.Pv2Group1Tps2Angle1.Value
        dataPv1 = Form1.Pv2Group1Tps2Angle2.Value
        dataPv2 = Form1.Pv2Group1Tps2Angle3.Value
        dataPv3 = Form1.Pv2Group1Tps2Angle4.Value
        dataPv4 = Form1.Pv2Group1Tps2Angle5.Value
        dataPv5 = Form1.Pv2Group1Tps2Angle6.Value
        dataPv6 = Form1.Pv2Group1Tps2Angle7.Value
        dataPv7 = Form1.Pv2Group1Tps2Angle8.Value
        ' Group 1 at 66 percent, angle #2, gives 37 + 2 + 1 = 3a.
        avrDataString = avrDataString & "3a: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 tps66% pv angle #2>" & vbNewLine

        ' pv tps 100% group 1 angle #1
        dataPv0 = Form1.Pv1Group1Tps3Angle1.Value
        dataPv1 = Form1.Pv1Group1Tps3Angle2.Value
        dataPv2 = Form1.Pv1Group1Tps3Angle3.Value
        dataPv3 = Form1.Pv1Group1Tps3Angle4.Value
        dataPv4 = Form1.Pv1Group1Tps3Angle5.Value
        dataPv5 = Form1.Pv1Group1Tps3Angle6.Value
        dataPv6 = Form1.Pv1Group1Tps3Angle7.Value
        dataPv7 = Form1.Pv1Group1Tps3Angle8.Value
        ' Group 1 at 100 percent, angle #1, gives 37 + 4 = 3b.
        avrDataString = avrDataString & "3b: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                                            dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 tps100% pv angle #1>" & vbNewLine

        ' pv tps 100% group 1 angle #2
        dataPv0 = Form1.Pv2Group1Tps3Angle1.Value
        dataPv1 = Form1.Pv2Group1Tps3Angle2.Value
        dataPv2 = Form1.Pv2Group1Tps3Angle3.Value
        dataPv3 = Form1.Pv2Group1Tps3Angle4.Value
        dataPv4 = Form1.Pv2Group1Tps3Angle5.Value
        dataPv5 = Form1.Pv2Group1Tps3Angle6.Value
        dataPv6 = Form1.Pv2Group1Tps3Angle7.Value
        dataPv7 = Form1.Pv2Group1Tps3Angle8.Value
        ' Key 3c ends group 1's six PV angle rows.
        avrDataString = avrDataString & "3c: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                                dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 tps100% pv angle #2>" & vbNewLine
        ' pv tps 33% group 2 angle #1
        dataPv0 = Form1.Pv1Group2Tps1Angle1.Value
        dataPv1 = Form1.Pv1Group2Tps1Angle2.Value
        dataPv2 = Form1.Pv1Group2Tps1Angle3.Value
        dataPv3 = Form1.Pv1Group2Tps1Angle4.Value
        dataPv4 = Form1.Pv1Group2Tps1Angle5.Value
        dataPv5 = Form1.Pv1Group2Tps1Angle6.Value
        dataPv6 = Form1.Pv1Group2Tps1Angle7.Value
        dataPv7 = Form1.Pv1Group2Tps1Angle8.Value
        ' Group 2 starts six keys after group 1, at 37 + 6 = 3d.
        avrDataString = avrDataString & "3d: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 tps33% pv angle #1>" & vbNewLine

        ' pv tps 33% group 2 angle #2
        dataPv0 = Form1.Pv2Group2Tps1Angle1.Value
        dataPv1 = Form1.Pv2Group2Tps1Angle2.Value
        dataPv2 = Form1.Pv2Group2Tps1Angle3.Value
        dataPv3 = Form1.Pv2Group2Tps1Angle4.Value
        dataPv4 = Form1.Pv2Group2Tps1Angle5.Value
        dataPv5 = Form1.Pv2Group2Tps1Angle6.Value
        dataPv6 = Form1.Pv2Group2Tps1Angle7.Value
        dataPv7 = Form1.Pv2Group2Tps1Angle8.Value
        ' Key 3e is group 2, 33 percent, angle #2.
        avrDataString = avrDataString & "3e: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 tps33% pv angle #2>" & vbNewLine
        ' pv tps 66% group 2 angle #1
        dataPv0 = Form1.Pv1Group2Tps2Angle1.Value
        dataPv1 = Form1.Pv1Group2Tps2Angle2.Value
        dataPv2 = Form1.Pv1Group2Tps2Angle3.Value
        dataPv3 = Form1.Pv1Group2Tps2Angle4.Value
        dataPv4 = Form1.Pv1Group2Tps2Angle5.Value
        dataPv5 = Form1.Pv1Group2Tps2Angle6.Value
        dataPv6 = Form1.Pv1Group2Tps2Angle7.Value
        dataPv7 = Form1.Pv1Group2Tps2Angle8.Value
        ' Group 2 at 66 percent, angle #1, gives 37 + 6 + 2 = 3f.
        avrDataString = avrDataString & "3f: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 tps66% pv angle #1>" & vbNewLine

        ' pv tps 66% group 2 angle #2
        dataPv0 = Form1.Pv2Group2Tps2Angle1.Value
        dataPv1 = Form1.Pv2Group2Tps2Angle2.Value
        dataPv2 = Form1.Pv2Group2Tps2Angle3.Value
        dataPv3 = Form1.Pv2Group2Tps2Angle4.Value
        dataPv4 = Form1.Pv2Group2Tps2Angle5.Value
        dataPv5 = Form1.Pv2Group2Tps2Angle6.Value
        dataPv6 = Form1.Pv2Group2Tps2Angle7.Value
        dataPv7 = Form1.Pv2Group2Tps2Angle8.Value
        ' Through the formula, group 2 at 66 percent, angle #2, gives 37 + 6 + 2 + 1 = 40 hex, the
        ' key written here.
        avrDataString = avrDataString & "40: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 tps66% pv angle #2>" & vbNewLine
        ' pv tps 100% group 2 angle #1
        dataPv0 = Form1.Pv1Group2Tps3Angle1.Value
        dataPv1 = Form1.Pv1Group2Tps3Angle2.Value
        dataPv2 = Form1.Pv1Group2Tps3Angle3.Value
        dataPv3 = Form1.Pv1Group2Tps3Angle4.Value
        dataPv4 = Form1.Pv1Group2Tps3Angle5.Value
        dataPv5 = Form1.Pv1Group2Tps3Angle6.Value
        dataPv6 = Form1.Pv1Group2Tps3Angle7.Value
        dataPv7 = Form1.Pv1Group2Tps3Angle8.Value
        ' Key 41 is group 2 at 100 percent, angle #1.
        avrDataString = avrDataString & "41: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 tps100% pv angle #1>" & vbNewLine

        ' pv tps 100% group 2 angle #2
        dataPv0 = Form1.Pv2Group2Tps3Angle1.Value
        dataPv1 = Form1.Pv2Group2Tps3Angle2.Value
        dataPv2 = Form1.Pv2Group2Tps3Angle3.Value
        dataPv3 = Form1.Pv2Group2Tps3Angle4.Value
        dataPv4 = Form1.Pv2Group2Tps3Angle5.Value
        dataPv5 = Form1.Pv2Group2Tps3Angle6.Value
        dataPv6 = Form1.Pv2Group2Tps3Angle7.Value
        dataPv7 = Form1.Pv2Group2Tps3Angle8.Value
        ' Key 42 closes group 2's six rows.
        avrDataString = avrDataString & "42: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 tps100% pv angle #2>" & vbNewLine

        ' pv tps 33% group 3 angle #1
        dataPv0 = Form1.Pv1Group3Tps1Angle1.Value
        dataPv1 = Form1.Pv1Group3Tps1Angle2.Value
        dataPv2 = Form1.Pv1Group3Tps1Angle3.Value
        dataPv3 = Form1.Pv1Group3Tps1Angle4.Value
        dataPv4 = Form1.Pv1Group3Tps1Angle5.Value
        dataPv5 = Form1.Pv1Group3Tps1Angle6.Value
        dataPv6 = Form1.Pv1Group3Tps1Angle7.Value
        dataPv7 = Form1.Pv1Group3Tps1Angle8.Value
        ' Group 3 starts at 37 + 12 = 43.
        avrDataString = avrDataString & "43: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 tps33% pv angle #1>" & vbNewLine

        ' pv tps 33% group 3 angle #2
        dataPv0 = Form1.Pv2Group3Tps1Angle1.Value
        dataPv1 = Form1.Pv2Group3Tps1Angle2.Value
        dataPv2 = Form1.Pv2Group3Tps1Angle3.Value
        dataPv3 = Form1.Pv2Group3Tps1Angle4.Value
        dataPv4 = Form1.Pv2Group3Tps1Angle5.Value
        dataPv5 = Form1.Pv2Group3Tps1Angle6.Value
        dataPv6 = Form1.Pv2Group3Tps1Angle7.Value
        dataPv7 = Form1.Pv2Group3Tps1Angle8.Value
        ' Key 44 is group 3, 33 percent, angle #2.
        avrDataString = avrDataString & "44: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 tps33% pv angle #2>" & vbNewLine
        ' pv tps 66% group 3 angle #1
        dataPv0 = Form1.Pv1Group3Tps2Angle1.Value
        dataPv1 = Form1.Pv1Group3Tps2Angle2.Value
        dataPv2 = Form1.Pv1Group3Tps2Angle3.Value
        dataPv3 = Form1.Pv1Group3Tps2Angle4.Value
        dataPv4 = Form1.Pv1Group3Tps2Angle5.Value
        dataPv5 = Form1.Pv1Group3Tps2Angle6.Value
        dataPv6 = Form1.Pv1Group3Tps2Angle7.Value
        dataPv7 = Form1.Pv1Group3Tps2Angle8.Value
        ' Group 3 at 66 percent, angle #1, gives 37 + 12 + 2 = 45.
        avrDataString = avrDataString & "45: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 tps66% pv angle #1>" & vbNewLine

        ' pv tps 66% group 3 angle #2
        dataPv0 = Form1.Pv2Group3Tps2Angle1.Value
        dataPv1 = Form1.Pv2Group3Tps2Angle2.Value
        dataPv2 = Form1.Pv2Group3Tps2Angle3.Value
        dataPv3 = Form1.Pv2Group3Tps2Angle4.Value
        dataPv4 = Form1.Pv2Group3Tps2Angle5.Value
        dataPv5 = Form1.Pv2Group3Tps2Angle6.Value
        dataPv6 = Form1.Pv2Group3Tps2Angle7.Value
        dataPv7 = Form1.Pv2Group3Tps2Angle8.Value
        ' Key 46 is group 3, 66 percent, angle #2.
        avrDataString = avrDataString & "46: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 tps66% pv angle #2>" & vbNewLine
        ' pv tps 100% group 3 angle #1
        dataPv0 = Form1.Pv1Group3Tps3Angle1.Value
        dataPv1 = Form1.Pv1Group3Tps3Angle2.Value
        dataPv2 = Form1.Pv1Group3Tps3Angle3.Value
        dataPv3 = Form1.Pv1Group3Tps3Angle4.Value
        dataPv4 = Form1.Pv1Group3Tps3Angle5.Value
        dataPv5 = Form1.Pv1Group3Tps3Angle6.Value
        dataPv6 = Form1.Pv1Group3Tps3Angle7.Value
        dataPv7 = Form1.Pv1Group3Tps3Angle8.Value
        ' Group 3 at 100 percent, angle #1, gives 37 + 12 + 4 = 47.
        avrDataString = avrDataString & "47: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 tps100% pv angle #1>" & vbNewLine

        ' pv tps 100% group 3 angle #2
        dataPv0 = Form1.Pv2Group3Tps3Angle1.Value
        dataPv1 = Form1.Pv2Group3Tps3Angle2.Value
        dataPv2 = Form1.Pv2Group3Tps3Angle3.Value
        dataPv3 = Form1.Pv2Group3Tps3Angle4.Value
        dataPv4 = Form1.Pv2Group3Tps3Angle5.Value
        dataPv5 = Form1.Pv2Group3Tps3Angle6.Value
        dataPv6 = Form1.Pv2Group3Tps3Angle7.Value
        dataPv7 = Form1.Pv2Group3Tps3Angle8.Value
        ' Key 48 (37 + 12 + 4 + 1) is the last PV angle row. Eighteen rows of eight values have
        ' been written since 37.
        avrDataString = avrDataString & "48: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 tps100% pv angle #2>" & vbNewLine

        ' pv rev group 1, angle #1
        dataPv0 = Form1.Pv1Group1Rpm1.Value
        dataPv1 = Form1.Pv1Group1Rpm2.Value
        dataPv2 = Form1.Pv1Group1Rpm3.Value
        dataPv3 = Form1.Pv1Group1Rpm4.Value
        dataPv4 = Form1.Pv1Group1Rpm5.Value
        dataPv5 = Form1.Pv1Group1Rpm6.Value
        dataPv6 = Form1.Pv1Group1Rpm7.Value
        dataPv7 = Form1.Pv1Group1Rpm8.Value
        ' The PV rev rows follow at 49 to 4e, eight values each, ordered by group and then angle:
        ' key = 49 + 2(g-1) + (a-1). They have no throttle column, so there is exactly one rev row
        ' per group and angle.
        avrDataString = avrDataString & "49: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 pv rev #1>" & vbNewLine

        ' pv rev group 1, angle #2
        dataPv0 = Form1.Pv2Group1Rpm1.Value
        dataPv1 = Form1.Pv2Group1Rpm2.Value
        dataPv2 = Form1.Pv2Group1Rpm3.Value
        dataPv3 = Form1.Pv2Group1Rpm4.Value
        dataPv4 = Form1.Pv2Group1Rpm5.Value
        dataPv5 = Form1.Pv2Group1Rpm6.Value
        dataPv6 = Form1.Pv2Group1Rpm7.Value
        dataPv7 = Form1.Pv2Group1Rpm8.Value
        ' Angle #2 of group 1 follows directly at 4a.
        avrDataString = avrDataString & "4a: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 1 pv rev #2>" & vbNewLine

        ' pv rev group 2, angle #1
        dataPv0 = Form1.Pv1Group2Rpm1.Value
        dataPv1 = Form1.Pv1Group2Rpm2.Value
        dataPv2 = Form1.Pv1Group2Rpm3.Value
        dataPv3 = Form1.Pv1Group2Rpm4.Value
        dataPv4 = Form1.Pv1Group2Rpm5.Value
        dataPv5 = Form1.Pv1Group2Rpm6.Value
        dataPv6 = Form1.Pv1Group2Rpm7.Value
        dataPv7 = Form1.Pv1Group2Rpm8.Value
        ' Group 2 starts two keys later, at 49 + 2 = 4b.
        avrDataString = avrDataString & "4b: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 pv rev #1>" & vbNewLine

        ' pv rev group 2, angle #2
        dataPv0 = Form1.Pv2Group2Rpm1.Value
        dataPv1 = Form1.Pv2Group2Rpm2.Value
        dataPv2 = Form1.Pv2Group2Rpm3.Value
        dataPv3 = Form1.Pv2Group2Rpm4.Value
        dataPv4 = Form1.Pv2Group2Rpm5.Value
        dataPv5 = Form1.Pv2Group2Rpm6.Value
        dataPv6 = Form1.Pv2Group2Rpm7.Value
        dataPv7 = Form1.Pv2Group2Rpm8.Value
        ' Key 4c is group 2, angle #2.
        avrDataString = avrDataString & "4c: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 2 pv rev #2>" & vbNewLine

        ' pv rev group 3, angle #1
        dataPv0 = Form1.Pv1Group3Rpm1.Value
        dataPv1 = Form1.Pv1Group3Rpm2.Value
        dataPv2 = Form1.Pv1Group3Rpm3.Value
        dataPv3 = Form1.Pv1Group3Rpm4.Value
        dataPv4 = Form1.Pv1Group3Rpm5.Value
        dataPv5 = Form1.Pv1Group3Rpm6.Value
        dataPv6 = Form1.Pv1Group3Rpm7.Value
        dataPv7 = Form1.Pv1Group3Rpm8.Value
        ' Group 3, angle #1, gives 49 + 4 = 4d.
        avrDataString = avrDataString & "4d: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 pv rev #1>" & vbNewLine

        ' pv rev group 3, angle #2
        dataPv0 = Form1.Pv2Group3Rpm1.Value
        dataPv1 = Form1.Pv2Group3Rpm2.Value
        dataPv2 = Form1.Pv2Group3Rpm3.Value
        dataPv3 = Form1.Pv2Group3Rpm4.Value
        dataPv4 = Form1.Pv2Group3Rpm5.Value
        dataPv5 = Form1.Pv2Group3Rpm6.Value
        dataPv6 = Form1.Pv2Group3Rpm7.Value
        dataPv7 = Form1.Pv2Group3Rpm8.Value
        ' Key 4e (49 + 4 + 1) is the last PV rev row. Six rows of eight values have been written.
        avrDataString = avrDataString & "4e: " & dataPv0 & " " & dataPv1 & " " & dataPv2 & " " & dataPv3 & " " & _
                        dataPv4 & " " & dataPv5 & " " & dataPv6 & " " & dataPv7 & " <group 3 pv rev #2>" & vbNewLine

        ' advance 1
        data = Form1.Advance1.Value
        ' Keys 4f and 50 carry Advance1 and Advance2, each as a single value, separate from the
        ' Advance already written at 2a.
        avrDataString = avrDataString & "4f: " & data & " <advance 1>" & vbNewLine
        ' advance 2
        data = Form1.Advance2.Value
        avrDataString = avrDataString & "50: " & data & " <advance 2>" & vbNewLine

        ' invert polarity
        data = 0
        ' Keys 51 and 52 use the reset-then-set pattern, Pj1 before Pj2. Each writes 0 when its
        ' box is clear and 1 when checked.
        If Form1.Pj1InvertPolarity.Checked = True Then data = 1
        avrDataString = avrDataString & "51: " & data & " <invert polarity pj1>" & vbNewLine
        data = 0
        If Form1.Pj2InvertPolarity.Checked = True Then data = 1
        avrDataString = avrDataString & "52: " & data & " <invert polarity pj2>" & vbNewLine
        ' GearSensorSpeed decides key 53: checked writes 1, otherwise 0.
        data = 0
        If Form1.GearSensorSpeed.Checked = True Then data = 1
        avrDataString = avrDataString & "53: " & data & " <gear sensor type>" & vbNewLine

        ' wheel size
        data = Form1.WheelSize.Value
        ' Key 54 copies the wheel size unchanged.
        avrDataString = avrDataString & "54: " & data & " <wheel size>" & vbNewLine

        ' speed gear value
        Dim speedGear0, speedGear1, speedGear2, speedGear3, speedGear4, speedGear5 As String
        ' SpeedGear1 to SpeedGear6 fill slots numbered from zero, so speedGear0 holds gear 1. The
        ' row at key 55 therefore has six values, one fewer than key 30.
        speedGear0 = Form1.SpeedGear1.Value
        speedGear1 = Form1.SpeedGear2.Value
        speedGear2 = Form1.SpeedGear3.Value
        speedGear3 = Form1.SpeedGear4.Value
        speedGear4 = Form1.SpeedGear5.Value
        speedGear5 = Form1.SpeedGear6.Value
        avrDataString = avrDataString & "55: " & speedGear0 & " " & speedGear1 & " " & speedGear2 & " " & _
            speedGear3 & " " & speedGear4 & " " & speedGear5 & _
            " <gear value>" & vbNewLine
        ' Key 56 is the final entry. Like every other line it ends with vbNewLine, so the finished
        ' string always ends with a line break.
        data = Form1.NrPickups.Value
        avrDataString = avrDataString & "56: " & data & " <nr of pickups>" & vbNewLine
    End Sub

End Module
