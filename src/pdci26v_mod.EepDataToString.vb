' Renders a settings dump, held as one hex text string, into a labelled multi-line listing with
' one "nn: values <label>" line per row. A single function does the work. It first writes header
' rows from module-level version values. It then reads every field of StringIn at a hard-coded
' character offset, converts it through ConvertStrToDec, Convert16StrToDec or
' ConvertStrToSignedDec, scales or pads it, and appends it. Rows are emitted in the same order as
' their offsets, so listing row n+1 always reads further into StringIn than row n. The function
' assigns only its own locals, and Option Strict Off is kept because numeric results are assigned
' straight into String variables.
Option Strict Off
Option Explicit On
Partial Module pdci26v_mod
#Region "Conversion Strings etc..."

    ''' <summary>
    ''' Turns the module's settings, given as hex text with two characters per byte, into a labelled
    ''' listing with one line per row. Every field is read at a fixed character offset counted from
    ''' the start of StringIn. The last field ends at character 1665, so StringIn needs at least
    ''' 1666 characters. A shorter string makes Substring throw ArgumentOutOfRangeException, and
    ''' Nothing throws NullReferenceException. Either way the exception leaves the function and no
    ''' partial listing is returned. Characters after 1665 are ignored.
    ''' </summary>
    Public Function ConvertAvrEepDataToString(ByVal StringIn As String) As String
        ' Holds the listing as it grows. Each step reassigns it with a longer string built by &
        ' concatenation, one row or part of a row at a time. Nothing reads it before the Return,
        ' so the order of rows in the output is the order of these append statements.
        Dim AvrEepDataOut As String
        ' Holds the first value of each row, the one at the row's starting offset. Every row
        ' assigns c before appending it, so c never carries a value from one row into the next,
        ' unlike the d variables. Because c is a String, any scaling must happen on the right-hand
        ' side before assignment; after that, & only joins text.
        Dim c As String
        ' The d variables are Strings shared by every row. Under Option Strict Off each numeric
        ' result is turned into text when it is assigned. Rows with fewer values overwrite only d1
        ' upward, so any d beyond a row's own count still holds text from an earlier row and must
        ' not be appended to that row.
        Dim d1, d2, d3, d4, d5, d6, d7, d8, d9, d10 As String
        ' d10 to d24 are used only by the 25-value rows 0A to 15. The next widest rows, 19 to 24,
        ' stop at d9.
        Dim d11, d12, d13, d14, d15, d16, d17, d18, d19, d20 As String
        ' d24 is the 25th value of the widest rows, counting c as the first, so a row wider than
        ' 25 values has no variable to hold its extra values.
        Dim d21, d22, d23, d24 As String

        ' Row 00 carries a label and no value. The five version lines are always written first,
        ' whatever StringIn holds.
        AvrEepDataOut = "00: " & vbNewLine
        ' Rows 01 to 04 come from module-level values, not from StringIn. StringIn's first byte is
        ' therefore listed as row 05. The row labels are listing indexes, not byte or character
        ' offsets into StringIn.
        AvrEepDataOut = AvrEepDataOut & "01: " & AvrDeviceVerTxt & " <device ver>" & vbNewLine
        ' Rows 02 to 04 append module-level values with & and no scaling. These lines therefore
        ' show whatever those values held when the function was called, independent of StringIn.
        AvrEepDataOut = AvrEepDataOut & "02: " & AvrBootVer & " <boot ver>" & vbNewLine
        AvrEepDataOut = AvrEepDataOut & "03: " & AvrSoftwareVer & " <software ver>" & vbNewLine
        AvrEepDataOut = AvrEepDataOut & "04: " & AvrDataVer & " <data ver>" & vbNewLine

        ' Offsets are hard-coded per field, not taken from a running position. Changing the width
        ' of any field therefore means moving every later offset by hand. A 16-bit field is four
        ' hex characters, here characters 0 to 3. The `/` operator yields a Double, which becomes
        ' text in the current culture: 125 is listed as 12.5, or 12,5 where a comma is the decimal
        ' separator.
        c = Convert16StrToDec(StringIn.Substring(0, 4)) / 10
        ' Each single-value row has the same shape: the index, a colon and space, the value text,
        ' one space, then the label in angle brackets and vbNewLine. Keeping that shape lets rows
        ' be told apart by their index prefix alone.
        AvrEepDataOut = AvrEepDataOut & "05: " & c & " <static angle>" & vbNewLine

        ' A single byte at 4 to 5, multiplied by 100 as a number: 120 is listed as 12000.
        c = ConvertStrToDec(StringIn.Substring(4, 2)) * 100
        ' The multiplication happens before the assignment, so c receives the scaled number as
        ' text. ConvertStrToDec's own result for characters 4 to 5 never appears unscaled in the
        ' listing.
        AvrEepDataOut = AvrEepDataOut & "06: " & c & " <rev limit>" & vbNewLine

        ' Multiplied by 10 as a number: 25 is listed as 250.
        c = ConvertStrToDec(StringIn.Substring(6, 2)) * 10
        ' Characters 6 to 7 follow the rev limit byte with no gap: 4 + 2 = 6. Row 07 is the only
        ' field in the function multiplied by 10.
        AvrEepDataOut = AvrEepDataOut & "07: " & c & " <delay comp>" & vbNewLine

        ' Rows 08 and 09 are single bytes at 8 to 9 and 10 to 11, listed unscaled.
        c = ConvertStrToDec(StringIn.Substring(8, 2))
        ' Characters 8 to 9, listed exactly as ConvertStrToDec returns them.
        AvrEepDataOut = AvrEepDataOut & "08: " & c & " <pulse per rev>" & vbNewLine

        ' Characters 10 to 11 close the small settings group. The next read starts at 12, where
        ' the 25-value rows begin, so no character between them is skipped.
        c = ConvertStrToDec(StringIn.Substring(10, 2))
        AvrEepDataOut = AvrEepDataOut & "09: " & c & " <ign setting nr>" & vbNewLine

        '0A
        c = Convert16StrToDec(StringIn.Substring(12, 4)) / 10
        ' Rows 0A to 0F are six rows of 25 16-bit values, 100 characters per row. Row k (0 to 5)
        ' starts at 12 + 100 × k, so the block runs from 12 to 611. Every value is in tenths like
        ' the static angle: 305 is listed as 30.5.
        d1 = Convert16StrToDec(StringIn.Substring(16, 4)) / 10
        ' In row 0A each dN sits at 12 + 4 × N: d1 at 16, d2 at 20, up to d24 at 108. The row's
        ' last character is 111, and row 0B starts at 112.
        d2 = Convert16StrToDec(StringIn.Substring(20, 4)) / 10
        d3 = Convert16StrToDec(StringIn.Substring(24, 4)) / 10
        d4 = Convert16StrToDec(StringIn.Substring(28, 4)) / 10
        d5 = Convert16StrToDec(StringIn.Substring(32, 4)) / 10
        d6 = Convert16StrToDec(StringIn.Substring(36, 4)) / 10
        d7 = Convert16StrToDec(StringIn.Substring(40, 4)) / 10
        d8 = Convert16StrToDec(StringIn.Substring(44, 4)) / 10
        d9 = Convert16StrToDec(StringIn.Substring(48, 4)) / 10
        d10 = Convert16StrToDec(StringIn.Substring(52, 4)) / 10
        ' The stride of four continues. Each Substring call is independent of the others, so one
        ' wrong offset shifts only that value and leaves every neighbour in place.
        d11 = Convert16StrToDec(StringIn.Substring(56, 4)) / 10
        d12 = Convert16StrToDec(StringIn.Substring(60, 4)) / 10
        d13 = Convert16StrToDec(StringIn.Substring(64, 4)) / 10
        d14 = Convert16StrToDec(StringIn.Substring(68, 4)) / 10
        d15 = Convert16StrToDec(StringIn.Substring(72, 4)) / 10
        d16 = Convert16StrToDec(StringIn.Substring(76, 4)) / 10
        d17 = Convert16StrToDec(StringIn.Substring(80, 4)) / 10
        d18 = Convert16StrToDec(StringIn.Substring(84, 4)) / 10
        d19 = Convert16StrToDec(StringIn.Substring(88, 4)) / 10
        d20 = Convert16StrToDec(StringIn.Substring(92, 4)) / 10
        d21 = Convert16StrToDec(StringIn.Substring(96, 4)) / 10
        d22 = Convert16StrToDec(StringIn.Substring(100, 4)) / 10
        d23 = Convert16StrToDec(StringIn.Substring(104, 4)) / 10
        d24 = Convert16StrToDec(StringIn.Substring(108, 4)) / 10

        ' Values go out in storage order, c and then d1 to d24, separated by single spaces, with
        ' the label in angle brackets at the end. Every value read for the row appears exactly
        ' once, so dropping one from this chain would leave it read but not listed.
        AvrEepDataOut = AvrEepDataOut & "0a: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        ' The append for a wide row is spread over five statements to keep them short. Together
        ' they write one line, and no vbNewLine appears until the label is added in the fifth.
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " " & d10 & " " & d11
        AvrEepDataOut = AvrEepDataOut & " " & d12 & " " & d13 & " " & d14 & " " & d15 & " " & d16 & " " & d17
        AvrEepDataOut = AvrEepDataOut & " " & d18 & " " & d19 & " " & d20 & " " & d21 & " " & d22 & " " & d23
        ' The label closes the row and the line break follows it, so the next row's "0b: " prefix
        ' starts a fresh line.
        AvrEepDataOut = AvrEepDataOut & " " & d24 & " <group 1 ign angle #1>" & vbNewLine
        '0B
        c = Convert16StrToDec(StringIn.Substring(112, 4)) / 10
        ' Row 0B repeats row 0A's layout shifted by 100 characters. dN is at 112 + 4 × N, so d1 is
        ' at 116 and d24 at 208.
        d1 = Convert16StrToDec(StringIn.Substring(116, 4)) / 10
        d2 = Convert16StrToDec(StringIn.Substring(120, 4)) / 10
        d3 = Convert16StrToDec(StringIn.Substring(124, 4)) / 10
        d4 = Convert16StrToDec(StringIn.Substring(128, 4)) / 10
        d5 = Convert16StrToDec(StringIn.Substring(132, 4)) / 10
        d6 = Convert16StrToDec(StringIn.Substring(136, 4)) / 10
        d7 = Convert16StrToDec(StringIn.Substring(140, 4)) / 10
        d8 = Convert16StrToDec(StringIn.Substring(144, 4)) / 10
        d9 = Convert16StrToDec(StringIn.Substring(148, 4)) / 10
        d10 = Convert16StrToDec(StringIn.Substring(152, 4)) / 10
        d11 = Convert16StrToDec(StringIn.Substring(156, 4)) / 10
        d12 = Convert16StrToDec(StringIn.Substring(160, 4)) / 10
        d13 = Convert16StrToDec(StringIn.Substring(164, 4)) / 10
        d14 = Convert16StrToDec(StringIn.Substring(168, 4)) / 10
        d15 = Convert16StrToDec(StringIn.Substring(172, 4)) / 10
        d16 = Convert16StrToDec(StringIn.Substring(176, 4)) / 10
        d17 = Convert16StrToDec(StringIn.Substring(180, 4)) / 10
        d18 = Convert16StrToDec(StringIn.Substring(184, 4)) / 10
        d19 = Convert16StrToDec(StringIn.Substring(188, 4)) / 10
        d20 = Convert16StrToDec(StringIn.Substring(192, 4)) / 10
        d21 = Convert16StrToDec(StringIn.Substring(196, 4)) / 10
        d22 = Convert16StrToDec(StringIn.Substring(200, 4)) / 10
        d23 = Convert16StrToDec(StringIn.Substring(204, 4)) / 10
        d24 = Convert16StrToDec(StringIn.Substring(208, 4)) / 10

        ' Same five-part append as row 0A, with only the index and label changed. A change to the
        ' row format has to be made in all six 16-bit blocks to keep them alike.
        AvrEepDataOut = AvrEepDataOut & "0b: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " " & d10 & " " & d11
        AvrEepDataOut = AvrEepDataOut & " " & d12 & " " & d13 & " " & d14 & " " & d15 & " " & d16 & " " & d17
        AvrEepDataOut = AvrEepDataOut & " " & d18 & " " & d19 & " " & d20 & " " & d21 & " " & d22 & " " & d23
        AvrEepDataOut = AvrEepDataOut & " " & d24 & " <group 1 ign angle #2>" & vbNewLine
        '0C
        c = Convert16StrToDec(StringIn.Substring(212, 4)) / 10
        ' Row 0C starts at 212 = 12 + 100 × 2 and is the first group 2 row by its label. d1 is at
        ' 216 and d24 at 308.
        d1 = Convert16StrToDec(StringIn.Substring(216, 4)) / 10
        d2 = Convert16StrToDec(StringIn.Substring(220, 4)) / 10
        d3 = Convert16StrToDec(StringIn.Substring(224, 4)) / 10
        d4 = Convert16StrToDec(StringIn.Substring(228, 4)) / 10
        d5 = Convert16StrToDec(StringIn.Substring(232, 4)) / 10
        d6 = Convert16StrToDec(StringIn.Substring(236, 4)) / 10
        d7 = Convert16StrToDec(StringIn.Substring(240, 4)) / 10
        d8 = Convert16StrToDec(StringIn.Substring(244, 4)) / 10
        d9 = Convert16StrToDec(StringIn.Substring(248, 4)) / 10
        d10 = Convert16StrToDec(StringIn.Substring(252, 4)) / 10
        d11 = Convert16StrToDec(StringIn.Substring(256, 4)) / 10
        d12 = Convert16StrToDec(StringIn.Substring(260, 4)) / 10
        d13 = Convert16StrToDec(StringIn.Substring(264, 4)) / 10
        d14 = Convert16StrToDec(StringIn.Substring(268, 4)) / 10
        d15 = Convert16StrToDec(StringIn.Substring(272, 4)) / 10
        d16 = Convert16StrToDec(StringIn.Substring(276, 4)) / 10
        d17 = Convert16StrToDec(StringIn.Substring(280, 4)) / 10
        d18 = Convert16StrToDec(StringIn.Substring(284, 4)) / 10
        d19 = Convert16StrToDec(StringIn.Substring(288, 4)) / 10
        d20 = Convert16StrToDec(StringIn.Substring(292, 4)) / 10
        d21 = Convert16StrToDec(StringIn.Substring(296, 4)) / 10
        d22 = Convert16StrToDec(StringIn.Substring(300, 4)) / 10
        d23 = Convert16StrToDec(StringIn.Substring(304, 4)) / 10
        d24 = Convert16StrToDec(StringIn.Substring(308, 4)) / 10

        AvrEepDataOut = AvrEepDataOut & "0c: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " " & d10 & " " & d11
        AvrEepDataOut = AvrEepDataOut & " " & d12 & " " & d13 & " " & d14 & " " & d15 & " " & d16 & " " & d17
        AvrEepDataOut = AvrEepDataOut & " " & d18 & " " & d19 & " " & d20 & " " & d21 & " " & d22 & " " & d23
        ' Labels run group 1 #1, group 1 #2, group 2 #1 and so on, so each group takes two
        ' consecutive rows of 25 values.
        AvrEepDataOut = AvrEepDataOut & " " & d24 & " <group 2 ign angle #1>" & vbNewLine
        '0D
        c = Convert16StrToDec(StringIn.Substring(312, 4)) / 10
        ' Row 0D starts at 312. dN is at 312 + 4 × N, and d24 at 408 ends at character 411.
        d1 = Convert16StrToDec(StringIn.Substring(316, 4)) / 10
        d2 = Convert16StrToDec(StringIn.Substring(320, 4)) / 10
        d3 = Convert16StrToDec(StringIn.Substring(324, 4)) / 10
        d4 = Convert16StrToDec(StringIn.Substring(328, 4)) / 10
        d5 = Convert16StrToDec(StringIn.Substring(332, 4)) / 10
        d6 = Convert16StrToDec(StringIn.Substring(336, 4)) / 10
        d7 = Convert16StrToDec(StringIn.Substring(340, 4)) / 10
        d8 = Convert16StrToDec(StringIn.Substring(344, 4)) / 10
        d9 = Convert16StrToDec(StringIn.Substring(348, 4)) / 10
        d10 = Convert16StrToDec(StringIn.Substring(352, 4)) / 10
        d11 = Convert16StrToDec(StringIn.Substring(356, 4)) / 10
        d12 = Convert16StrToDec(StringIn.Substring(360, 4)) / 10
        d13 = Convert16StrToDec(StringIn.Substring(364, 4)) / 10
        d14 = Convert16StrToDec(StringIn.Substring(368, 4)) / 10
        d15 = Convert16StrToDec(StringIn.Substring(372, 4)) / 10
        d16 = Convert16StrToDec(StringIn.Substring(376, 4)) / 10
        d17 = Convert16StrToDec(StringIn.Substring(380, 4)) / 10
        d18 = Convert16StrToDec(StringIn.Substring(384, 4)) / 10
        d19 = Convert16StrToDec(StringIn.Substring(388, 4)) / 10
        d20 = Convert16StrToDec(StringIn.Substring(392, 4)) / 10
        d21 = Convert16StrToDec(StringIn.Substring(396, 4)) / 10
        d22 = Convert16StrToDec(StringIn.Substring(400, 4)) / 10
        d23 = Convert16StrToDec(StringIn.Substring(404, 4)) / 10
        d24 = Convert16StrToDec(StringIn.Substring(408, 4)) / 10

        AvrEepDataOut = AvrEepDataOut & "0d: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " " & d10 & " " & d11
        AvrEepDataOut = AvrEepDataOut & " " & d12 & " " & d13 & " " & d14 & " " & d15 & " " & d16 & " " & d17
        AvrEepDataOut = AvrEepDataOut & " " & d18 & " " & d19 & " " & d20 & " " & d21 & " " & d22 & " " & d23
        AvrEepDataOut = AvrEepDataOut & " " & d24 & " <group 2 ign angle #2>" & vbNewLine
        '0E
        c = Convert16StrToDec(StringIn.Substring(412, 4)) / 10
        ' Row 0E starts at 412 and is the first group 3 row. d1 is at 416 and d24 at 508.
        d1 = Convert16StrToDec(StringIn.Substring(416, 4)) / 10
        d2 = Convert16StrToDec(StringIn.Substring(420, 4)) / 10
        d3 = Convert16StrToDec(StringIn.Substring(424, 4)) / 10
        d4 = Convert16StrToDec(StringIn.Substring(428, 4)) / 10
        d5 = Convert16StrToDec(StringIn.Substring(432, 4)) / 10
        d6 = Convert16StrToDec(StringIn.Substring(436, 4)) / 10
        d7 = Convert16StrToDec(StringIn.Substring(440, 4)) / 10
        d8 = Convert16StrToDec(StringIn.Substring(444, 4)) / 10
        d9 = Convert16StrToDec(StringIn.Substring(448, 4)) / 10
        d10 = Convert16StrToDec(StringIn.Substring(452, 4)) / 10
        d11 = Convert16StrToDec(StringIn.Substring(456, 4)) / 10
        d12 = Convert16StrToDec(StringIn.Substring(460, 4)) / 10
        d13 = Convert16StrToDec(StringIn.Substring(464, 4)) / 10
        d14 = Convert16StrToDec(StringIn.Substring(468, 4)) / 10
        d15 = Convert16StrToDec(StringIn.Substring(472, 4)) / 10
        d16 = Convert16StrToDec(StringIn.Substring(476, 4)) / 10
        d17 = Convert16StrToDec(StringIn.Substring(480, 4)) / 10
        d18 = Convert16StrToDec(StringIn.Substring(484, 4)) / 10
        d19 = Convert16StrToDec(StringIn.Substring(488, 4)) / 10
        d20 = Convert16StrToDec(StringIn.Substring(492, 4)) / 10
        d21 = Convert16StrToDec(StringIn.Substring(496, 4)) / 10
        d22 = Convert16StrToDec(StringIn.Substring(500, 4)) / 10
        d23 = Convert16StrToDec(StringIn.Substring(504, 4)) / 10
        d24 = Convert16StrToDec(StringIn.Substring(508, 4)) / 10

        AvrEepDataOut = AvrEepDataOut & "0e: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " " & d10 & " " & d11
        AvrEepDataOut = AvrEepDataOut & " " & d12 & " " & d13 & " " & d14 & " " & d15 & " " & d16 & " " & d17
        AvrEepDataOut = AvrEepDataOut & " " & d18 & " " & d19 & " " & d20 & " " & d21 & " " & d22 & " " & d23
        AvrEepDataOut = AvrEepDataOut & " " & d24 & " <group 3 ign angle #1>" & vbNewLine
        '0F
        c = Convert16StrToDec(StringIn.Substring(512, 4)) / 10
        ' Row 0F at 512 is the last row of the 16-bit block. Its d24 at 608 covers characters 608
        ' to 611, so the byte rows begin at 612.
        d1 = Convert16StrToDec(StringIn.Substring(516, 4)) / 10
        d2 = Convert16StrToDec(StringIn.Substring(520, 4)) / 10
        d3 = Convert16StrToDec(StringIn.Substring(524, 4)) / 10
        d4 = Convert16StrToDec(StringIn.Substring(528, 4)) / 10
        d5 = Convert16StrToDec(StringIn.Substring(532, 4)) / 10
        d6 = Convert16StrToDec(StringIn.Substring(536, 4)) / 10
        d7 = Convert16StrToDec(StringIn.Substring(540, 4)) / 10
        d8 = Convert16StrToDec(StringIn.Substring(544, 4)) / 10
        d9 = Convert16StrToDec(StringIn.Substring(548, 4)) / 10
        d10 = Convert16StrToDec(StringIn.Substring(552, 4)) / 10
        d11 = Convert16StrToDec(StringIn.Substring(556, 4)) / 10
        d12 = Convert16StrToDec(StringIn.Substring(560, 4)) / 10
        d13 = Convert16StrToDec(StringIn.Substring(564, 4)) / 10
        d14 = Convert16StrToDec(StringIn.Substring(568, 4)) / 10
        d15 = Convert16StrToDec(StringIn.Substring(572, 4)) / 10
        d16 = Convert16StrToDec(StringIn.Substring(576, 4)) / 10
        d17 = Convert16StrToDec(StringIn.Substring(580, 4)) / 10
        d18 = Convert16StrToDec(StringIn.Substring(584, 4)) / 10
        d19 = Convert16StrToDec(StringIn.Substring(588, 4)) / 10
        d20 = Convert16StrToDec(StringIn.Substring(592, 4)) / 10
        d21 = Convert16StrToDec(StringIn.Substring(596, 4)) / 10
        d22 = Convert16StrToDec(StringIn.Substring(600, 4)) / 10
        d23 = Convert16StrToDec(StringIn.Substring(604, 4)) / 10
        d24 = Convert16StrToDec(StringIn.Substring(608, 4)) / 10

        ' After this line every d variable holds tenths text from row 0F. Row 10 overwrites all 24
        ' of them with unscaled byte values before any of them is appended.
        AvrEepDataOut = AvrEepDataOut & "0f: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " " & d10 & " " & d11
        AvrEepDataOut = AvrEepDataOut & " " & d12 & " " & d13 & " " & d14 & " " & d15 & " " & d16 & " " & d17
        AvrEepDataOut = AvrEepDataOut & " " & d18 & " " & d19 & " " & d20 & " " & d21 & " " & d22 & " " & d23
        AvrEepDataOut = AvrEepDataOut & " " & d24 & " <group 3 ign angle #2>" & vbNewLine

        '10
        c = ConvertStrToDec(StringIn.Substring(612, 2))
        ' Rows 10 to 15 are six rows of 25 single bytes, 50 characters per row, running from 612
        ' to 911. By their labels they pair with rows 0A to 0F: same group and same #1/#2, and the
        ' same count of 25 values.
        d1 = ConvertStrToDec(StringIn.Substring(614, 2))
        ' In row 10 each dN sits at 612 + 2 × N, so d1 is at 614 and d24 at 660, ending at
        ' character 661.
        d2 = ConvertStrToDec(StringIn.Substring(616, 2))
        d3 = ConvertStrToDec(StringIn.Substring(618, 2))
        d4 = ConvertStrToDec(StringIn.Substring(620, 2))
        d5 = ConvertStrToDec(StringIn.Substring(622, 2))
        d6 = ConvertStrToDec(StringIn.Substring(624, 2))
        d7 = ConvertStrToDec(StringIn.Substring(626, 2))
        d8 = ConvertStrToDec(StringIn.Substring(628, 2))
        d9 = ConvertStrToDec(StringIn.Substring(630, 2))
        d10 = ConvertStrToDec(StringIn.Substring(632, 2))
        d11 = ConvertStrToDec(StringIn.Substring(634, 2))
        d12 = ConvertStrToDec(StringIn.Substring(636, 2))
        d13 = ConvertStrToDec(StringIn.Substring(638, 2))
        d14 = ConvertStrToDec(StringIn.Substring(640, 2))
        d15 = ConvertStrToDec(StringIn.Substring(642, 2))
        d16 = ConvertStrToDec(StringIn.Substring(644, 2))
        d17 = ConvertStrToDec(StringIn.Substring(646, 2))
        d18 = ConvertStrToDec(StringIn.Substring(648, 2))
        d19 = ConvertStrToDec(StringIn.Substring(650, 2))
        d20 = ConvertStrToDec(StringIn.Substring(652, 2))
        d21 = ConvertStrToDec(StringIn.Substring(654, 2))
        d22 = ConvertStrToDec(StringIn.Substring(656, 2))
        d23 = ConvertStrToDec(StringIn.Substring(658, 2))
        d24 = ConvertStrToDec(StringIn.Substring(660, 2))

        ' The "00" is appended as text rather than multiplied, so a stored 85 is listed as 8500
        ' but a stored 0 as 000. Rows 06, 25, 2B and 2C multiply by 100 instead, so a 0 there is
        ' listed as 0.
        AvrEepDataOut = AvrEepDataOut & "10: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        ' Each "00 " literal both pastes two zeros after the previous value and supplies the space
        ' before the next one. Values here are therefore separated by the trailing space of that
        ' literal, not by a separate " ".
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 " & d10 & "00 " & d11 & "00 " & d12 & "00 " & d13
        AvrEepDataOut = AvrEepDataOut & "00 " & d14 & "00 " & d15 & "00 " & d16 & "00 " & d17 & "00 " & d18 & "00 " & d19 & "00 " & d20 & "00 " & d21
        ' This row's label follows two spaces, because the last literal is "00  <". Rows 19 to 1B
        ' and 49 to 4E use one, so anything that splits the listing on spaces meets an extra empty
        ' field here.
        AvrEepDataOut = AvrEepDataOut & "00 " & d22 & "00 " & d23 & "00 " & d24 & "00  <group 1 ign rev #1>" & vbNewLine
        '11
        c = ConvertStrToDec(StringIn.Substring(662, 2))
        ' Row 11 starts at 662 = 612 + 50. d1 is at 664 and d24 at 710.
        d1 = ConvertStrToDec(StringIn.Substring(664, 2))
        d2 = ConvertStrToDec(StringIn.Substring(666, 2))
        d3 = ConvertStrToDec(StringIn.Substring(668, 2))
        d4 = ConvertStrToDec(StringIn.Substring(670, 2))
        d5 = ConvertStrToDec(StringIn.Substring(672, 2))
        d6 = ConvertStrToDec(StringIn.Substring(674, 2))
        d7 = ConvertStrToDec(StringIn.Substring(676, 2))
        d8 = ConvertStrToDec(StringIn.Substring(678, 2))
        d9 = ConvertStrToDec(StringIn.Substring(680, 2))
        d10 = ConvertStrToDec(StringIn.Substring(682, 2))
        d11 = ConvertStrToDec(StringIn.Substring(684, 2))
        d12 = ConvertStrToDec(StringIn.Substring(686, 2))
        d13 = ConvertStrToDec(StringIn.Substring(688, 2))
        d14 = ConvertStrToDec(StringIn.Substring(690, 2))
        d15 = ConvertStrToDec(StringIn.Substring(692, 2))
        d16 = ConvertStrToDec(StringIn.Substring(694, 2))
        d17 = ConvertStrToDec(StringIn.Substring(696, 2))
        d18 = ConvertStrToDec(StringIn.Substring(698, 2))
        d19 = ConvertStrToDec(StringIn.Substring(700, 2))
        d20 = ConvertStrToDec(StringIn.Substring(702, 2))
        d21 = ConvertStrToDec(StringIn.Substring(704, 2))
        d22 = ConvertStrToDec(StringIn.Substring(706, 2))
        d23 = ConvertStrToDec(StringIn.Substring(708, 2))
        d24 = ConvertStrToDec(StringIn.Substring(710, 2))

        AvrEepDataOut = AvrEepDataOut & "11: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 " & d10 & "00 " & d11 & "00 " & d12 & "00 " & d13
        AvrEepDataOut = AvrEepDataOut & "00 " & d14 & "00 " & d15 & "00 " & d16 & "00 " & d17 & "00 " & d18 & "00 " & d19 & "00 " & d20 & "00 " & d21
        AvrEepDataOut = AvrEepDataOut & "00 " & d22 & "00 " & d23 & "00 " & d24 & "00  <group 1 ign rev #2>" & vbNewLine
        '12
        c = ConvertStrToDec(StringIn.Substring(712, 2))
        ' Row 12 starts at 712 and is the first group 2 row of this block. d24 is at 760.
        d1 = ConvertStrToDec(StringIn.Substring(714, 2))
        d2 = ConvertStrToDec(StringIn.Substring(716, 2))
        d3 = ConvertStrToDec(StringIn.Substring(718, 2))
        d4 = ConvertStrToDec(StringIn.Substring(720, 2))
        d5 = ConvertStrToDec(StringIn.Substring(722, 2))
        d6 = ConvertStrToDec(StringIn.Substring(724, 2))
        d7 = ConvertStrToDec(StringIn.Substring(726, 2))
        d8 = ConvertStrToDec(StringIn.Substring(728, 2))
        d9 = ConvertStrToDec(StringIn.Substring(730, 2))
        d10 = ConvertStrToDec(StringIn.Substring(732, 2))
        d11 = ConvertStrToDec(StringIn.Substring(734, 2))
        d12 = ConvertStrToDec(StringIn.Substring(736, 2))
        d13 = ConvertStrToDec(StringIn.Substring(738, 2))
        d14 = ConvertStrToDec(StringIn.Substring(740, 2))
        d15 = ConvertStrToDec(StringIn.Substring(742, 2))
        d16 = ConvertStrToDec(StringIn.Substring(744, 2))
        d17 = ConvertStrToDec(StringIn.Substring(746, 2))
        d18 = ConvertStrToDec(StringIn.Substring(748, 2))
        d19 = ConvertStrToDec(StringIn.Substring(750, 2))
        d20 = ConvertStrToDec(StringIn.Substring(752, 2))
        d21 = ConvertStrToDec(StringIn.Substring(754, 2))
        d22 = ConvertStrToDec(StringIn.Substring(756, 2))
        d23 = ConvertStrToDec(StringIn.Substring(758, 2))
        d24 = ConvertStrToDec(StringIn.Substring(760, 2))

        AvrEepDataOut = AvrEepDataOut & "12: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 " & d10 & "00 " & d11 & "00 " & d12 & "00 " & d13
        AvrEepDataOut = AvrEepDataOut & "00 " & d14 & "00 " & d15 & "00 " & d16 & "00 " & d17 & "00 " & d18 & "00 " & d19 & "00 " & d20 & "00 " & d21
        AvrEepDataOut = AvrEepDataOut & "00 " & d22 & "00 " & d23 & "00 " & d24 & "00  <group 2 ign rev #1>" & vbNewLine
        '13
        c = ConvertStrToDec(StringIn.Substring(762, 2))
        ' Row 13 starts at 762. d24 is at 810.
        d1 = ConvertStrToDec(StringIn.Substring(764, 2))
        d2 = ConvertStrToDec(StringIn.Substring(766, 2))
        d3 = ConvertStrToDec(StringIn.Substring(768, 2))
        d4 = ConvertStrToDec(StringIn.Substring(770, 2))
        d5 = ConvertStrToDec(StringIn.Substring(772, 2))
        d6 = ConvertStrToDec(StringIn.Substring(774, 2))
        d7 = ConvertStrToDec(StringIn.Substring(776, 2))
        d8 = ConvertStrToDec(StringIn.Substring(778, 2))
        d9 = ConvertStrToDec(StringIn.Substring(780, 2))
        d10 = ConvertStrToDec(StringIn.Substring(782, 2))
        d11 = ConvertStrToDec(StringIn.Substring(784, 2))
        d12 = ConvertStrToDec(StringIn.Substring(786, 2))
        d13 = ConvertStrToDec(StringIn.Substring(788, 2))
        d14 = ConvertStrToDec(StringIn.Substring(790, 2))
        d15 = ConvertStrToDec(StringIn.Substring(792, 2))
        d16 = ConvertStrToDec(StringIn.Substring(794, 2))
        d17 = ConvertStrToDec(StringIn.Substring(796, 2))
        d18 = ConvertStrToDec(StringIn.Substring(798, 2))
        d19 = ConvertStrToDec(StringIn.Substring(800, 2))
        d20 = ConvertStrToDec(StringIn.Substring(802, 2))
        d21 = ConvertStrToDec(StringIn.Substring(804, 2))
        d22 = ConvertStrToDec(StringIn.Substring(806, 2))
        d23 = ConvertStrToDec(StringIn.Substring(808, 2))
        d24 = ConvertStrToDec(StringIn.Substring(810, 2))

        AvrEepDataOut = AvrEepDataOut & "13: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 " & d10 & "00 " & d11 & "00 " & d12 & "00 " & d13
        AvrEepDataOut = AvrEepDataOut & "00 " & d14 & "00 " & d15 & "00 " & d16 & "00 " & d17 & "00 " & d18 & "00 " & d19 & "00 " & d20 & "00 " & d21
        AvrEepDataOut = AvrEepDataOut & "00 " & d22 & "00 " & d23 & "00 " & d24 & "00  <group 2 ign rev #2>" & vbNewLine
        '14
        c = ConvertStrToDec(StringIn.Substring(812, 2))
        ' Row 14 starts at 812 and is the first group 3 row of this block. d24 is at 860.
        d1 = ConvertStrToDec(StringIn.Substring(814, 2))
        d2 = ConvertStrToDec(StringIn.Substring(816, 2))
        d3 = ConvertStrToDec(StringIn.Substring(818, 2))
        d4 = ConvertStrToDec(StringIn.Substring(820, 2))
        d5 = ConvertStrToDec(StringIn.Substring(822, 2))
        d6 = ConvertStrToDec(StringIn.Substring(824, 2))
        d7 = ConvertStrToDec(StringIn.Substring(826, 2))
        d8 = ConvertStrToDec(StringIn.Substring(828, 2))
        d9 = ConvertStrToDec(StringIn.Substring(830, 2))
        d10 = ConvertStrToDec(StringIn.Substring(832, 2))
        d11 = ConvertStrToDec(StringIn.Substring(834, 2))
        d12 = ConvertStrToDec(StringIn.Substring(836, 2))
        d13 = ConvertStrToDec(StringIn.Substring(838, 2))
        d14 = ConvertStrToDec(StringIn.Substring(840, 2))
        d15 = ConvertStrToDec(StringIn.Substring(842, 2))
        d16 = ConvertStrToDec(StringIn.Substring(844, 2))
        d17 = ConvertStrToDec(StringIn.Substring(846, 2))
        d18 = ConvertStrToDec(StringIn.Substring(848, 2))
        d19 = ConvertStrToDec(StringIn.Substring(850, 2))
        d20 = ConvertStrToDec(StringIn.Substring(852, 2))
        d21 = ConvertStrToDec(StringIn.Substring(854, 2))
        d22 = ConvertStrToDec(StringIn.Substring(856, 2))
        d23 = ConvertStrToDec(StringIn.Substring(858, 2))
        d24 = ConvertStrToDec(StringIn.Substring(860, 2))

        AvrEepDataOut = AvrEepDataOut & "14: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 " & d10 & "00 " & d11 & "00 " & d12 & "00 " & d13
        AvrEepDataOut = AvrEepDataOut & "00 " & d14 & "00 " & d15 & "00 " & d16 & "00 " & d17 & "00 " & d18 & "00 " & d19 & "00 " & d20 & "00 " & d21
        AvrEepDataOut = AvrEepDataOut & "00 " & d22 & "00 " & d23 & "00 " & d24 & "00  <group 3 ign rev #1>" & vbNewLine
        '15
        c = ConvertStrToDec(StringIn.Substring(862, 2))
        ' Row 15 starts at 862. d24 at 910 ends at 911, so row 16 reads from 912.
        d1 = ConvertStrToDec(StringIn.Substring(864, 2))
        d2 = ConvertStrToDec(StringIn.Substring(866, 2))
        d3 = ConvertStrToDec(StringIn.Substring(868, 2))
        d4 = ConvertStrToDec(StringIn.Substring(870, 2))
        d5 = ConvertStrToDec(StringIn.Substring(872, 2))
        d6 = ConvertStrToDec(StringIn.Substring(874, 2))
        d7 = ConvertStrToDec(StringIn.Substring(876, 2))
        d8 = ConvertStrToDec(StringIn.Substring(878, 2))
        d9 = ConvertStrToDec(StringIn.Substring(880, 2))
        d10 = ConvertStrToDec(StringIn.Substring(882, 2))
        d11 = ConvertStrToDec(StringIn.Substring(884, 2))
        d12 = ConvertStrToDec(StringIn.Substring(886, 2))
        d13 = ConvertStrToDec(StringIn.Substring(888, 2))
        d14 = ConvertStrToDec(StringIn.Substring(890, 2))
        d15 = ConvertStrToDec(StringIn.Substring(892, 2))
        d16 = ConvertStrToDec(StringIn.Substring(894, 2))
        d17 = ConvertStrToDec(StringIn.Substring(896, 2))
        d18 = ConvertStrToDec(StringIn.Substring(898, 2))
        d19 = ConvertStrToDec(StringIn.Substring(900, 2))
        d20 = ConvertStrToDec(StringIn.Substring(902, 2))
        d21 = ConvertStrToDec(StringIn.Substring(904, 2))
        d22 = ConvertStrToDec(StringIn.Substring(906, 2))
        d23 = ConvertStrToDec(StringIn.Substring(908, 2))
        d24 = ConvertStrToDec(StringIn.Substring(910, 2))

        AvrEepDataOut = AvrEepDataOut & "15: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 " & d10 & "00 " & d11 & "00 " & d12 & "00 " & d13
        AvrEepDataOut = AvrEepDataOut & "00 " & d14 & "00 " & d15 & "00 " & d16 & "00 " & d17 & "00 " & d18 & "00 " & d19 & "00 " & d20 & "00 " & d21
        AvrEepDataOut = AvrEepDataOut & "00 " & d22 & "00 " & d23 & "00 " & d24 & "00  <group 3 ign rev #2>" & vbNewLine
        '16
        c = ConvertStrToDec(StringIn.Substring(912, 2))
        ' Row 16 is two bytes at 912 to 915, listed unscaled and separated by a space.
        d1 = ConvertStrToDec(StringIn.Substring(914, 2))
        ' Only c and d1 are written. d2 to d24 still hold row 15's values and are left out of this
        ' line.
        AvrEepDataOut = AvrEepDataOut & "16: " & c & " " & d1 & " <nr ign points>" & vbNewLine
        '17
        c = Convert16StrToDec(StringIn.Substring(916, 4))
        ' Rows 17 and 18 are 16-bit values at 916 to 919 and 920 to 923. They are listed as read,
        ' with no division by 10, unlike the angle fields.
        AvrEepDataOut = AvrEepDataOut & "17: " & c & " <tps close>" & vbNewLine
        '18
        c = Convert16StrToDec(StringIn.Substring(920, 4))
        ' Characters 920 to 923. The next field at 924 is a single byte, so the stride drops from
        ' four characters to two here.
        AvrEepDataOut = AvrEepDataOut & "18: " & c & " <tps open>" & vbNewLine
        '19
        c = ConvertStrToDec(StringIn.Substring(924, 2))
        ' Rows 19 to 1B are three rows of ten bytes, 20 characters per row, running from 924 to
        ' 983. As in rows 10 to 15, "00" is appended as text, so 0 is listed as 000.
        d1 = ConvertStrToDec(StringIn.Substring(926, 2))
        ' In row 19 each dN is at 924 + 2 × N, so d1 is at 926 and d9 at 942, ending at 943.
        d2 = ConvertStrToDec(StringIn.Substring(928, 2))
        d3 = ConvertStrToDec(StringIn.Substring(930, 2))
        d4 = ConvertStrToDec(StringIn.Substring(932, 2))
        d5 = ConvertStrToDec(StringIn.Substring(934, 2))
        d6 = ConvertStrToDec(StringIn.Substring(936, 2))
        d7 = ConvertStrToDec(StringIn.Substring(938, 2))
        d8 = ConvertStrToDec(StringIn.Substring(940, 2))
        d9 = ConvertStrToDec(StringIn.Substring(942, 2))

        AvrEepDataOut = AvrEepDataOut & "19: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        ' The row lists ten values, c and d1 to d9. d10 to d24 still hold row 15's text and are
        ' not appended.
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 <group 1 duty jet rev>" & vbNewLine
        '1A
        c = ConvertStrToDec(StringIn.Substring(944, 2))
        ' Row 1A starts at 944 = 924 + 20. d9 is at 962.
        d1 = ConvertStrToDec(StringIn.Substring(946, 2))
        d2 = ConvertStrToDec(StringIn.Substring(948, 2))
        d3 = ConvertStrToDec(StringIn.Substring(950, 2))
        d4 = ConvertStrToDec(StringIn.Substring(952, 2))
        d5 = ConvertStrToDec(StringIn.Substring(954, 2))
        d6 = ConvertStrToDec(StringIn.Substring(956, 2))
        d7 = ConvertStrToDec(StringIn.Substring(958, 2))
        d8 = ConvertStrToDec(StringIn.Substring(960, 2))
        d9 = ConvertStrToDec(StringIn.Substring(962, 2))

        AvrEepDataOut = AvrEepDataOut & "1a: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 <group 2 duty jet rev>" & vbNewLine
        '1B
        c = ConvertStrToDec(StringIn.Substring(964, 2))
        ' Row 1B starts at 964. d9 at 982 ends at 983, so row 1C begins at 984.
        d1 = ConvertStrToDec(StringIn.Substring(966, 2))
        d2 = ConvertStrToDec(StringIn.Substring(968, 2))
        d3 = ConvertStrToDec(StringIn.Substring(970, 2))
        d4 = ConvertStrToDec(StringIn.Substring(972, 2))
        d5 = ConvertStrToDec(StringIn.Substring(974, 2))
        d6 = ConvertStrToDec(StringIn.Substring(976, 2))
        d7 = ConvertStrToDec(StringIn.Substring(978, 2))
        d8 = ConvertStrToDec(StringIn.Substring(980, 2))
        d9 = ConvertStrToDec(StringIn.Substring(982, 2))

        AvrEepDataOut = AvrEepDataOut & "1b: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6
        AvrEepDataOut = AvrEepDataOut & "00 " & d7 & "00 " & d8 & "00 " & d9 & "00 <group 3 duty jet rev>" & vbNewLine
        '1C
        c = ConvertStrToDec(StringIn.Substring(984, 2))
        ' Rows 1C to 24 are nine rows of ten bytes, running from 984 to 1163. They are ordered by
        ' group first, then by TPS 33%, 66% and 100%. No "00" is appended here, so the values are
        ' listed as read. Their count of ten matches the ten values of rows 19 to 1B.
        d1 = ConvertStrToDec(StringIn.Substring(986, 2))
        ' Row r of this block, 0 for 1C up to 8 for 24, starts at 984 + 20 × r. For row 1C, d1 is
        ' at 986 and d9 at 1002.
        d2 = ConvertStrToDec(StringIn.Substring(988, 2))
        d3 = ConvertStrToDec(StringIn.Substring(990, 2))
        d4 = ConvertStrToDec(StringIn.Substring(992, 2))
        d5 = ConvertStrToDec(StringIn.Substring(994, 2))
        d6 = ConvertStrToDec(StringIn.Substring(996, 2))
        d7 = ConvertStrToDec(StringIn.Substring(998, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1000, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1002, 2))

        ' Unlike rows 19 to 1B, the values here are joined by plain single spaces, and the label
        ' follows one space.
        AvrEepDataOut = AvrEepDataOut & "1c: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 1 duty jet pw tps33%>" & vbNewLine
        '1D
        c = ConvertStrToDec(StringIn.Substring(1004, 2))
        ' Row 1D, r = 1, starts at 1004. d9 is at 1022.
        d1 = ConvertStrToDec(StringIn.Substring(1006, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1008, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1010, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1012, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1014, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1016, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1018, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1020, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1022, 2))

        AvrEepDataOut = AvrEepDataOut & "1d: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 1 duty jet pw tps66%>" & vbNewLine
        '1E
        c = ConvertStrToDec(StringIn.Substring(1024, 2))
        ' Row 1E, r = 2, starts at 1024. d9 is at 1042.
        d1 = ConvertStrToDec(StringIn.Substring(1026, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1028, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1030, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1032, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1034, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1036, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1038, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1040, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1042, 2))

        AvrEepDataOut = AvrEepDataOut & "1e: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 1 duty jet pw tps100%>" & vbNewLine
        '1F
        c = ConvertStrToDec(StringIn.Substring(1044, 2))
        ' Row 1F, r = 3, starts at 984 + 60 = 1044 and is the first group 2 row of this block.
        d1 = ConvertStrToDec(StringIn.Substring(1046, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1048, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1050, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1052, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1054, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1056, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1058, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1060, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1062, 2))

        AvrEepDataOut = AvrEepDataOut & "1f: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 2 duty jet pw tps33%>" & vbNewLine
        '20
        c = ConvertStrToDec(StringIn.Substring(1064, 2))
        ' Row 20, r = 4, starts at 1064. d9 is at 1082.
        d1 = ConvertStrToDec(StringIn.Substring(1066, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1068, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1070, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1072, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1074, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1076, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1078, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1080, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1082, 2))

        AvrEepDataOut = AvrEepDataOut & "20: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 2 duty jet pw tps66%>" & vbNewLine
        '21
        c = ConvertStrToDec(StringIn.Substring(1084, 2))
        ' Row 21, r = 5, starts at 1084. d9 is at 1102.
        d1 = ConvertStrToDec(StringIn.Substring(1086, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1088, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1090, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1092, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1094, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1096, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1098, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1100, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1102, 2))

        AvrEepDataOut = AvrEepDataOut & "21: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 2 duty jet pw tps100%>" & vbNewLine
        '22
        c = ConvertStrToDec(StringIn.Substring(1104, 2))
        ' Row 22, r = 6, starts at 1104 and is the first group 3 row of this block.
        d1 = ConvertStrToDec(StringIn.Substring(1106, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1108, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1110, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1112, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1114, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1116, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1118, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1120, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1122, 2))

        AvrEepDataOut = AvrEepDataOut & "22: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 3 duty jet pw tps33%>" & vbNewLine
        '23
        c = ConvertStrToDec(StringIn.Substring(1124, 2))
        ' Row 23, r = 7, starts at 1124. d9 is at 1142.
        d1 = ConvertStrToDec(StringIn.Substring(1126, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1128, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1130, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1132, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1134, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1136, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1138, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1140, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1142, 2))

        AvrEepDataOut = AvrEepDataOut & "23: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 3 duty jet pw tps66%>" & vbNewLine
        '24
        c = ConvertStrToDec(StringIn.Substring(1144, 2))
        ' Row 24, r = 8, starts at 984 + 160 = 1144. d9 at 1162 ends at 1163, and the next field
        ' is at 1164.
        d1 = ConvertStrToDec(StringIn.Substring(1146, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1148, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1150, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1152, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1154, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1156, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1158, 2))
        d8 = ConvertStrToDec(StringIn.Substring(1160, 2))
        d9 = ConvertStrToDec(StringIn.Substring(1162, 2))
        AvrEepDataOut = AvrEepDataOut & "24: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        ' Row 24 is the last ten-value row. From here the layout changes to short settings rows of
        ' one to seven values.
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " " & d8 & " " & d9 & " <group 3 duty jet pw tps100%>" & vbNewLine

        '25
        c = ConvertStrToDec(StringIn.Substring(1164, 2)) * 100
        ' A single byte at 1164 to 1165, multiplied by 100 as a number, the same as the rev limit.
        AvrEepDataOut = AvrEepDataOut & "25: " & c & " <shift light>" & vbNewLine
        '26
        c = ConvertStrToDec(StringIn.Substring(1166, 2))
        ' Row 26 is six bytes at 1166 to 1177, listed unscaled.
        d1 = ConvertStrToDec(StringIn.Substring(1168, 2))
        ' Row 26 uses c and d1 to d5, six values. c is at 1166 and dN at 1166 + 2 × N, so d5 is at
        ' 1176.
        d2 = ConvertStrToDec(StringIn.Substring(1170, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1172, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1174, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1176, 2))

        ' Only d1 to d5 are appended. d6 to d9 still hold row 24's text and stay out of this line.
        AvrEepDataOut = AvrEepDataOut & "26: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4
        AvrEepDataOut = AvrEepDataOut & " " & d5 & " <kill time>" & vbNewLine
        '27
        c = ConvertStrToDec(StringIn.Substring(1178, 2))
        ' Rows 27 to 29 are single bytes at 1178, 1180 and 1182, listed as read.
        AvrEepDataOut = AvrEepDataOut & "27: " & c & " <smart shift>" & vbNewLine
        '28
        c = ConvertStrToDec(StringIn.Substring(1180, 2))
        ' Characters 1180 to 1181, listed as read.
        AvrEepDataOut = AvrEepDataOut & "28: " & c & " <TCT mode>" & vbNewLine
        '29
        c = ConvertStrToDec(StringIn.Substring(1182, 2))
        ' Characters 1182 to 1183. The signed field at 1184 follows directly.
        AvrEepDataOut = AvrEepDataOut & "29: " & c & " <ign & PV sw>" & vbNewLine
        '2A
        c = ConvertStrToSignedDec(StringIn.Substring(1184, 2)) / 10
        ' Of all the one-byte fields, only rows 2A, 4F and 50 go through ConvertStrToSignedDec.
        ' The result is then in tenths, so a value of -15 is listed as -1.5. Switching this to
        ' ConvertStrToDec would change the sign handling of the listed value.
        AvrEepDataOut = AvrEepDataOut & "2a: " & c & " <advance>" & vbNewLine
        '2B
        c = ConvertStrToDec(StringIn.Substring(1186, 2)) * 100
        ' Rows 2B and 2C are single bytes at 1186 and 1188, multiplied by 100 as a number.
        AvrEepDataOut = AvrEepDataOut & "2b: " & c & " <power jet rev on>" & vbNewLine
        '2C
        c = ConvertStrToDec(StringIn.Substring(1188, 2)) * 100
        ' Characters 1188 to 1189. A stored 60 is listed as 6000, in the same way as the rev limit
        ' and row 2B.
        AvrEepDataOut = AvrEepDataOut & "2c: " & c & " <power jet rev off>" & vbNewLine
        '2D
        c = ConvertStrToDec(StringIn.Substring(1190, 2))
        ' Rows 2D to 2F are single bytes at 1190, 1192 and 1194, listed unscaled.
        AvrEepDataOut = AvrEepDataOut & "2d: " & c & " <power jet tps on>" & vbNewLine
        '2E
        c = ConvertStrToDec(StringIn.Substring(1192, 2))
        ' Characters 1192 to 1193.
        AvrEepDataOut = AvrEepDataOut & "2e: " & c & " <power jet tps off>" & vbNewLine
        '2F
        c = ConvertStrToDec(StringIn.Substring(1194, 2))
        ' Characters 1194 to 1195, the last single byte before the 16-bit values at 1196.
        AvrEepDataOut = AvrEepDataOut & "2f: " & c & " <output type>" & vbNewLine
        '30
        c = Convert16StrToDec(StringIn.Substring(1196, 4))
        ' Row 30 is seven 16-bit values at 1196 to 1223, listed as read without division.
        d1 = Convert16StrToDec(StringIn.Substring(1200, 4))
        ' d1 at 1200 through d6 at 1220 follow c in steps of four. The row ends at character 1223,
        ' and row 31 reads from 1224.
        d2 = Convert16StrToDec(StringIn.Substring(1204, 4))
        d3 = Convert16StrToDec(StringIn.Substring(1208, 4))
        d4 = Convert16StrToDec(StringIn.Substring(1212, 4))
        d5 = Convert16StrToDec(StringIn.Substring(1216, 4))
        d6 = Convert16StrToDec(StringIn.Substring(1220, 4))

        ' All seven values, c and d1 to d6, go out in one statement. d7 onward hold text from
        ' earlier rows and are not appended.
        AvrEepDataOut = AvrEepDataOut & "30: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5 & " " & d6 & " <gear value>" & vbNewLine
        '31
        c = ConvertStrToDec(StringIn.Substring(1224, 2))
        ' Row 31 is a single byte at 1224 to 1225.
        AvrEepDataOut = AvrEepDataOut & "31: " & c & " <pv setting nr>" & vbNewLine
        '32
        c = Convert16StrToDec(StringIn.Substring(1226, 4))
        ' Rows 32 and 33 are 16-bit values at 1226 to 1229 and 1230 to 1233, listed as read.
        AvrEepDataOut = AvrEepDataOut & "32: " & c & " <pv close>" & vbNewLine
        '33
        c = Convert16StrToDec(StringIn.Substring(1230, 4))
        ' Characters 1230 to 1233. As in row 32, the value is listed without division by 10.
        AvrEepDataOut = AvrEepDataOut & "33: " & c & " <pv open>" & vbNewLine
        '34
        c = ConvertStrToDec(StringIn.Substring(1234, 2))
        ' Rows 34 and 35 are single bytes at 1234 and 1236.
        AvrEepDataOut = AvrEepDataOut & "34: " & c & " <pv deviation>" & vbNewLine
        '35
        c = ConvertStrToDec(StringIn.Substring(1236, 2))
        ' Characters 1236 to 1237.
        AvrEepDataOut = AvrEepDataOut & "35: " & c & " <pv test>" & vbNewLine

        '36
        c = ConvertStrToDec(StringIn.Substring(1238, 2))
        ' d1 at 1240 follows c at 1238, and the row ends at 1241.
        d1 = ConvertStrToDec(StringIn.Substring(1240, 2))
        ' Row 36 is two bytes at 1238 to 1241.
        AvrEepDataOut = AvrEepDataOut & "36: " & c & " " & d1 & " <nr pv points>" & vbNewLine

        '37
        c = ConvertStrToDec(StringIn.Substring(1242, 2))
        ' Rows 37 to 48 are eighteen rows of eight bytes, 16 characters per row, running from 1242
        ' to 1529. They are ordered by group, then by TPS 33%, 66% and 100%, then by #1 and #2,
        ' and are listed unscaled.
        d1 = ConvertStrToDec(StringIn.Substring(1244, 2))
        ' Row r of this block, 0 for 37 up to 17 for 48, starts at 1242 + 16 × r. In row 37, dN is
        ' at 1242 + 2 × N, so d7 is at 1256.
        d2 = ConvertStrToDec(StringIn.Substring(1246, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1248, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1250, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1252, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1254, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1256, 2))

        ' Eight values go out, c and d1 to d7. d8 and above hold text from earlier rows and are
        ' not appended here.
        AvrEepDataOut = AvrEepDataOut & "37: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 1 tps33% pv angle #1>" & vbNewLine
        '38
        c = ConvertStrToDec(StringIn.Substring(1258, 2))
        ' Row 38, r = 1, starts at 1258. d7 is at 1272.
        d1 = ConvertStrToDec(StringIn.Substring(1260, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1262, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1264, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1266, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1268, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1270, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1272, 2))

        AvrEepDataOut = AvrEepDataOut & "38: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 1 tps33% pv angle #2>" & vbNewLine
        '39
        c = ConvertStrToDec(StringIn.Substring(1274, 2))
        ' Row 39, r = 2, starts at 1274. d7 is at 1288.
        d1 = ConvertStrToDec(StringIn.Substring(1276, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1278, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1280, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1282, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1284, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1286, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1288, 2))

        AvrEepDataOut = AvrEepDataOut & "39: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 1 tps66% pv angle #1>" & vbNewLine
        '3A
        c = ConvertStrToDec(StringIn.Substring(1290, 2))
        ' Row 3A, r = 3, starts at 1290. d7 is at 1304.
        d1 = ConvertStrToDec(StringIn.Substring(1292, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1294, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1296, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1298, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1300, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1302, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1304, 2))

        AvrEepDataOut = AvrEepDataOut & "3a: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 1 tps66% pv angle #2>" & vbNewLine
        '3B
        c = ConvertStrToDec(StringIn.Substring(1306, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1308, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1310, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1312, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1314, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1316, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1318, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1320, 2))

        AvrEepDataOut = AvrEepDataOut & "3b: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 1 tps100% pv angle #1>" & vbNewLine
        '3C
        c = ConvertStrToDec(StringIn.Substring(1322, 2))
        ' Row 3C, r = 5, starts at 1322 and closes group 1 of this block.
        d1 = ConvertStrToDec(StringIn.Substring(1324, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1326, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1328, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1330, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1332, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1334, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1336, 2))

        AvrEepDataOut = AvrEepDataOut & "3c: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 1 tps100% pv angle #2>" & vbNewLine
        '3D
        c = ConvertStrToDec(StringIn.Substring(1338, 2))
        ' Row 3D, r = 6, starts at 1242 + 96 = 1338 and is the first group 2 row.
        d1 = ConvertStrToDec(StringIn.Substring(1340, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1342, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1344, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1346, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1348, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1350, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1352, 2))

        AvrEepDataOut = AvrEepDataOut & "3d: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 2 tps33% pv angle #1>" & vbNewLine
        '3E
        c = ConvertStrToDec(StringIn.Substring(1354, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1356, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1358, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1360, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1362, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1364, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1366, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1368, 2))

        AvrEepDataOut = AvrEepDataOut & "3e: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 2 tps33% pv angle #2>" & vbNewLine
        '3F
        c = ConvertStrToDec(StringIn.Substring(1370, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1372, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1374, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1376, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1378, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1380, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1382, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1384, 2))

        AvrEepDataOut = AvrEepDataOut & "3f: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 2 tps66% pv angle #1>" & vbNewLine
        '40
        c = ConvertStrToDec(StringIn.Substring(1386, 2))
        ' Row 40, r = 9, starts at 1386. d7 is at 1400.
        d1 = ConvertStrToDec(StringIn.Substring(1388, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1390, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1392, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1394, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1396, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1398, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1400, 2))

        AvrEepDataOut = AvrEepDataOut & "40: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 2 tps66% pv angle #2>" & vbNewLine
        '41
        c = ConvertStrToDec(StringIn.Substring(1402, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1404, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1406, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1408, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1410, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1412, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1414, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1416, 2))

        AvrEepDataOut = AvrEepDataOut & "41: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 2 tps100% pv angle #1>" & vbNewLine
        '42
        c = ConvertStrToDec(StringIn.Substring(1418, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1420, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1422, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1424, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1426, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1428, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1430, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1432, 2))

        AvrEepDataOut = AvrEepDataOut & "42: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 2 tps100% pv angle #2>" & vbNewLine
        '43
        c = ConvertStrToDec(StringIn.Substring(1434, 2))
        ' Row 43, r = 12, starts at 1242 + 192 = 1434 and is the first group 3 row.
        d1 = ConvertStrToDec(StringIn.Substring(1436, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1438, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1440, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1442, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1444, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1446, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1448, 2))

        AvrEepDataOut = AvrEepDataOut & "43: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 3 tps33% pv angle #1>" & vbNewLine
        '44
        c = ConvertStrToDec(StringIn.Substring(1450, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1452, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1454, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1456, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1458, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1460, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1462, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1464, 2))

        AvrEepDataOut = AvrEepDataOut & "44: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 3 tps33% pv angle #2>" & vbNewLine
        '45
        c = ConvertStrToDec(StringIn.Substring(1466, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1468, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1470, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1472, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1474, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1476, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1478, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1480, 2))

        AvrEepDataOut = AvrEepDataOut & "45: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 3 tps66% pv angle #1>" & vbNewLine
        '46
        c = ConvertStrToDec(StringIn.Substring(1482, 2))
        ' Row 46, r = 15, starts at 1482. d7 is at 1496.
        d1 = ConvertStrToDec(StringIn.Substring(1484, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1486, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1488, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1490, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1492, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1494, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1496, 2))

        AvrEepDataOut = AvrEepDataOut & "46: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 3 tps66% pv angle #2>" & vbNewLine
        '47
        c = ConvertStrToDec(StringIn.Substring(1498, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1500, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1502, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1504, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1506, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1508, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1510, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1512, 2))

        AvrEepDataOut = AvrEepDataOut & "47: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 3 tps100% pv angle #1>" & vbNewLine
        '48
        c = ConvertStrToDec(StringIn.Substring(1514, 2))
        ' Row 48, r = 17, starts at 1242 + 272 = 1514. d7 at 1528 ends at 1529, so row 49 reads
        ' from 1530.
        d1 = ConvertStrToDec(StringIn.Substring(1516, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1518, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1520, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1522, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1524, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1526, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1528, 2))

        AvrEepDataOut = AvrEepDataOut & "48: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5
        AvrEepDataOut = AvrEepDataOut & " " & d6 & " " & d7 & " <group 3 tps100% pv angle #2>" & vbNewLine

        '49 <group 1 pv rev #1>
        c = ConvertStrToDec(StringIn.Substring(1530, 2))
        ' Rows 49 to 4E are six rows of eight bytes, running from 1530 to 1625, with "00" appended
        ' as text. By their labels they pair with the eight-value rows above.
        d1 = ConvertStrToDec(StringIn.Substring(1532, 2))
        ' Row r of this block, 0 for 49 up to 5 for 4E, starts at 1530 + 16 × r. In row 49, d7 is
        ' at 1544.
        d2 = ConvertStrToDec(StringIn.Substring(1534, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1536, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1538, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1540, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1542, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1544, 2))

        ' One statement writes the whole row. The label follows one space after the last "00", not
        ' two as in rows 10 to 15.
        AvrEepDataOut = AvrEepDataOut & "49: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6 & "00 " & d7 & "00 <group 1 pv rev #1>" & vbNewLine
        '4A
        c = ConvertStrToDec(StringIn.Substring(1546, 2))
        ' Row 4A, r = 1, starts at 1546. d7 is at 1560.
        d1 = ConvertStrToDec(StringIn.Substring(1548, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1550, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1552, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1554, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1556, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1558, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1560, 2))

        AvrEepDataOut = AvrEepDataOut & "4a: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6 & "00 " & d7 & "00 <group 1 pv rev #2>" & vbNewLine
        '4B
        c = ConvertStrToDec(StringIn.Substring(1562, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1564, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1566, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1568, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1570, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1572, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1574, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1576, 2))

        AvrEepDataOut = AvrEepDataOut & "4b: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6 & "00 " & d7 & "00 <group 2 pv rev #1>" & vbNewLine
        '4C
        c = ConvertStrToDec(StringIn.Substring(1578, 2))
        ' Row 4C, r = 3, starts at 1578. d7 is at 1592.
        d1 = ConvertStrToDec(StringIn.Substring(1580, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1582, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1584, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1586, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1588, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1590, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1592, 2))

        AvrEepDataOut = AvrEepDataOut & "4c: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6 & "00 " & d7 & "00 <group 2 pv rev #2>" & vbNewLine
        '4D
        c = ConvertStrToDec(StringIn.Substring(1594, 2))
        d1 = ConvertStrToDec(StringIn.Substring(1596, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1598, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1600, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1602, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1604, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1606, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1608, 2))

        AvrEepDataOut = AvrEepDataOut & "4d: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6 & "00 " & d7 & "00 <group 3 pv rev #1>" & vbNewLine
        '4E
        c = ConvertStrToDec(StringIn.Substring(1610, 2))
        ' Row 4E, r = 5, starts at 1610. d7 at 1624 ends at 1625, so row 4F reads from 1626.
        d1 = ConvertStrToDec(StringIn.Substring(1612, 2))
        d2 = ConvertStrToDec(StringIn.Substring(1614, 2))
        d3 = ConvertStrToDec(StringIn.Substring(1616, 2))
        d4 = ConvertStrToDec(StringIn.Substring(1618, 2))
        d5 = ConvertStrToDec(StringIn.Substring(1620, 2))
        d6 = ConvertStrToDec(StringIn.Substring(1622, 2))
        d7 = ConvertStrToDec(StringIn.Substring(1624, 2))

        AvrEepDataOut = AvrEepDataOut & "4e: " & c & "00 " & d1 & "00 " & d2 & "00 " & d3 & "00 " & d4 & "00 " & d5 & "00 " & d6 & "00 " & d7 & "00 <group 3 pv rev #2>" & vbNewLine
        '4F
        c = ConvertStrToSignedDec(StringIn.Substring(1626, 2)) / 10
        ' Rows 4F and 50 are signed single bytes in tenths at 1626 and 1628, read the same way as
        ' row 2A.
        AvrEepDataOut = AvrEepDataOut & "4f: " & c & " <advance 1>" & vbNewLine
        '50
        c = ConvertStrToSignedDec(StringIn.Substring(1628, 2)) / 10
        ' Characters 1628 to 1629. The divided result goes through the same culture-dependent text
        ' conversion as the other tenths values.
        AvrEepDataOut = AvrEepDataOut & "50: " & c & " <advance 2>" & vbNewLine
        '51
        c = ConvertStrToDec(StringIn.Substring(1630, 2))
        ' Rows 51 to 53 are single bytes at 1630, 1632 and 1634, listed as read.
        AvrEepDataOut = AvrEepDataOut & "51: " & c & " <Invert Polarity PJ1>" & vbNewLine
        '52
        c = ConvertStrToDec(StringIn.Substring(1632, 2))
        ' Characters 1632 to 1633.
        AvrEepDataOut = AvrEepDataOut & "52: " & c & " <Invert Polarity PJ2>" & vbNewLine
        '53
        c = ConvertStrToDec(StringIn.Substring(1634, 2))
        ' Characters 1634 to 1635. The 16-bit wheel size starts right after, at 1636.
        AvrEepDataOut = AvrEepDataOut & "53: " & c & " <Gear Sensor Type>" & vbNewLine
        '54
        c = Convert16StrToDec(StringIn.Substring(1636, 4))
        ' Row 54 is a 16-bit value at 1636 to 1639, with no division by 10.
        AvrEepDataOut = AvrEepDataOut & "54: " & c & " <Wheel Size>" & vbNewLine
        '55
        c = Convert16StrToDec(StringIn.Substring(1640, 4))
        ' Row 55 is six 16-bit values at 1640 to 1663, listed as read.
        d1 = Convert16StrToDec(StringIn.Substring(1644, 4))
        ' dN is at 1640 + 4 × N, so d5 at 1660 ends at 1663, and the last byte field follows at
        ' 1664.
        d2 = Convert16StrToDec(StringIn.Substring(1648, 4))
        d3 = Convert16StrToDec(StringIn.Substring(1652, 4))
        d4 = Convert16StrToDec(StringIn.Substring(1656, 4))
        d5 = Convert16StrToDec(StringIn.Substring(1660, 4))

        ' Six values go out, c and d1 to d5. d6 onward still hold text from earlier rows and are
        ' not appended.
        AvrEepDataOut = AvrEepDataOut & "55: " & c & " " & d1 & " " & d2 & " " & d3 & " " & d4 & " " & d5 & " <speed gear value>" & vbNewLine

        '56
        c = ConvertStrToDec(StringIn.Substring(1664, 2))
        ' This is the last field, at 1664 to 1665, and it sets the 1666-character minimum. A field
        ' added after it raises that minimum. Input of exactly the old length would then throw
        ' here.
        AvrEepDataOut = AvrEepDataOut & "56: " & c & " <nr of pickups>" & vbNewLine

        ' Every line, including the last, ends in vbNewLine. A caller splitting on line breaks
        ' therefore gets one empty entry after row 56.
        Return AvrEepDataOut
    End Function

#End Region

End Module
