' Builds an 835-byte image in the module-level dataArray from a text record whose values sit
' behind two-character tags, running from "04:" up to "56:", and then records that length in
' dataArraySize. For each field, ConvertAvrStringToEepData asks GetDataPosition for the start of a
' value and GetDataLength for its width, then converts that substring. The third argument to
' GetDataPosition counts through the repeated values of a tag. Each value is stored either as one
' slot or as two slots with the low byte first, and some values are scaled by 10 or divided by 100
' first. Slots are filled in ascending order with no gaps, so every block's offset depends on the
' sizes of all the blocks before it.
Partial Module pdci26v_mod

    ''' <summary>
    ''' Results go only to dataArray and dataArraySize. A non-numeric value, or a value outside a
    ''' conversion's range, makes the Visual Basic conversions below throw InvalidCastException or
    ''' OverflowException, and nothing here catches it.
    ''' </summary>
    Public Sub ConvertAvrStringToEepData(ByRef dataString As String)
        Dim intData As Integer
        Dim startPosition As UInt32, dataLength As UInt32
        ' i is a Byte, but the largest value it takes is 24, and 2 * i is computed as Integer, so
        ' the offset arithmetic in the loops cannot overflow.
        Dim i As Byte

        ' The "04:" value is cut into two fixed two-character pieces instead of being measured
        ' with GetDataLength: text 1203 gives 12 in slot 0 and 3 in slot 1.
        startPosition = GetDataPosition(dataString, "04:", 0)
        dataArray(0) = CByte(dataString.Substring(startPosition, 2))
        dataArray(1) = CByte(dataString.Substring(startPosition + 2, 2))
        startPosition = GetDataPosition(dataString, "05:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' Scaled by 10 and kept as a 16-bit value, so text 300.5 gives 3005 (&H0BBD). Assigning
        ' the Double to an Integer rounds halves to even, so 12.25 becomes 122.5 and then 122.
        intData = CDbl(dataString.Substring(startPosition, dataLength)) * 10
        ' The low byte is stored first, then the high byte: 3005 puts 189 in slot 2 and 11 in slot
        ' 3. Bits above 16 are dropped, so 6553.6 (65536) stores 0 and 0. A negative value keeps
        ' its two's-complement low half, so -12.3 (-123) stores 133 and 255.
        dataArray(2) = intData And &HFF
        dataArray(3) = (intData And &HFF00) >> 8
        startPosition = GetDataPosition(dataString, "06:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' Divided by 100 before it is stored in a single slot. Text 1250 gives 12.5, and if the
        ' slot is integral, Visual Basic rounds that half to even and stores 12.
        dataArray(4) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        startPosition = GetDataPosition(dataString, "07:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' Same approach with a divisor of 10: text 37 gives 3.7 before it is stored in slot 5.
        dataArray(5) = CDbl(dataString.Substring(startPosition, dataLength)) / 10
        startPosition = GetDataPosition(dataString, "08:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' CByte reads the text as a number from 0 to 255 and rounds a fraction half to even, so
        ' 2.5 gives 2. Anything outside that range raises OverflowException.
        dataArray(6) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "09:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(7) = CByte(dataString.Substring(startPosition, dataLength))

        ' Six blocks of 25 scaled 16-bit values follow, tagged "0a:" to "0f:". Each block is 50
        ' slots long and block k starts at 8 + 50k, so "0a:" fills 8..57 and "0f:" fills 258..307.
        For i = 0 To 24
            ' Passing i as the third argument selects each of the 25 values under "0a:" in turn.
            startPosition = GetDataPosition(dataString, "0a:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CDbl(dataString.Substring(startPosition, dataLength)) * 10
            ' Entry i lands at 8 + 2i (low byte) and 9 + 2i (high byte). For i = 24 that is slots
            ' 56 and 57, the last two before the "0b:" block.
            dataArray(8 + 2 * i) = intData And &HFF
            dataArray(9 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        ' Same layout for "0b:", filling slots 58..107.
        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "0b:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CDbl(dataString.Substring(startPosition, dataLength)) * 10
            dataArray(58 + 2 * i) = intData And &HFF
            dataArray(59 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "0c:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CDbl(dataString.Substring(startPosition, dataLength)) * 10
            dataArray(108 + 2 * i) = intData And &HFF
            dataArray(109 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        ' "0d:" fills 158..207, with the same scale-by-10 and low-then-high split.
        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "0d:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CDbl(dataString.Substring(startPosition, dataLength)) * 10
            dataArray(158 + 2 * i) = intData And &HFF
            dataArray(159 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "0e:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CDbl(dataString.Substring(startPosition, dataLength)) * 10
            dataArray(208 + 2 * i) = intData And &HFF
            dataArray(209 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        ' The last 16-bit block, "0f:", ends at slot 307, next to the one-slot blocks that start
        ' at 308.
        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "0f:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CDbl(dataString.Substring(startPosition, dataLength)) * 10
            dataArray(258 + 2 * i) = intData And &HFF
            dataArray(259 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        ' Six blocks of 25 single-slot values, each divided by 100, follow. "10:" fills 308..332,
        ' and each later tag starts 25 slots further on, ending with "15:" at 433..457.
        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "10:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(308 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "11:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(333 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "12:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(358 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "13:", i)
            dataLength = GetDataLength(dataString, startPosition)
            ' "13:" fills 383..407. Text 250 becomes 2.5 here before it is stored.
            dataArray(383 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "14:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(408 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 24
            startPosition = GetDataPosition(dataString, "15:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(433 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        ' Tag "16:" carries two values, read as repeat 0 and repeat 1, into slots 458 and 459.
        startPosition = GetDataPosition(dataString, "16:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(458) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "16:", 1)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(459) = CByte(dataString.Substring(startPosition, dataLength))

        startPosition = GetDataPosition(dataString, "17:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' An unscaled 16-bit value: CType reads the text as a whole number, so 1000 (&H03E8) is
        ' stored as 232 and then 3 in slots 460 and 461.
        intData = CType(dataString.Substring(startPosition, dataLength), Integer)
        dataArray(460) = intData And &HFF
        dataArray(461) = (intData And &HFF00) >> 8

        startPosition = GetDataPosition(dataString, "18:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' "18:" uses the same unscaled two-slot form in 462 and 463.
        intData = CType(dataString.Substring(startPosition, dataLength), Integer)
        dataArray(462) = intData And &HFF
        dataArray(463) = (intData And &HFF00) >> 8

        ' Three blocks of 10 values divided by 100, tagged "19:" to "1b:", fill 464..493.
        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "19:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(464 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "1a:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(474 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "1b:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(484 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        ' Nine blocks of 10 single bytes, tagged "1c:" to "24:", fill 494..583, with each block
        ' starting 10 slots after the previous one.
        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "1c:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(494 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "1d:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(504 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "1e:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(514 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "1f:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(524 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "20:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(534 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "21:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(544 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "22:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(554 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "23:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(564 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 9
            startPosition = GetDataPosition(dataString, "24:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(574 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        ' A single value divided by 100 goes to slot 584, between the byte blocks and the six
        ' "26:" values.
        startPosition = GetDataPosition(dataString, "25:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(584) = CDbl(dataString.Substring(startPosition, dataLength)) / 100

        ' The six "26:" repeats go to 585..590, each read through CByte.
        For i = 0 To 5
            startPosition = GetDataPosition(dataString, "26:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(585 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        ' Tags "27:" to "29:" each give one plain byte, in slots 591 to 593.
        startPosition = GetDataPosition(dataString, "27:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(591) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "28:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(592) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "29:", 0)

        dataLength = GetDataLength(dataString, startPosition)
        dataArray(593) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "2a:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' Scaled by 10, but only the low byte is kept, so the value wraps modulo 256 instead of
        ' overflowing: 25.7 gives 257 and stores 1, and 30 gives 300 and stores 44. The Double is
        ' rounded to a whole number before the And is applied.
        intData = (CDbl(dataString.Substring(startPosition, dataLength)) * 10) And &HFF
        dataArray(594) = intData

        startPosition = GetDataPosition(dataString, "2b:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' "2b:" and "2c:" are each divided by 100 and stored in slots 595 and 596.
        dataArray(595) = CDbl(dataString.Substring(startPosition, dataLength)) / 100

        startPosition = GetDataPosition(dataString, "2c:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(596) = CDbl(dataString.Substring(startPosition, dataLength)) / 100

        ' "2d:" to "2f:" are plain bytes in slots 597 to 599.
        startPosition = GetDataPosition(dataString, "2d:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(597) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "2e:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(598) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "2f:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(599) = CByte(dataString.Substring(startPosition, dataLength))

        ' Seven unscaled 16-bit values from "30:" fill 600..613, with the low byte at 600 + 2i.
        For i = 0 To 6
            startPosition = GetDataPosition(dataString, "30:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CType(dataString.Substring(startPosition, dataLength), Integer)
            dataArray(600 + 2 * i) = intData And &HFF
            dataArray(601 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        ' The single byte in slot 614 shifts every later two-slot pair onto odd starting slots
        ' (615, 617, 820, 822). Nothing in the layout keeps pairs on even offsets.
        startPosition = GetDataPosition(dataString, "31:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(614) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "32:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' CInt reads the text the same way as CType(..., Integer): 300 (&H012C) is stored as 44
        ' and then 1 in slots 615 and 616.
        intData = CInt(dataString.Substring(startPosition, dataLength))
        dataArray(615) = intData And &HFF
        dataArray(616) = (intData And &HFF00) >> 8

        startPosition = GetDataPosition(dataString, "33:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' "33:" is another unscaled pair, in 617 and 618.
        intData = CInt(dataString.Substring(startPosition, dataLength))
        dataArray(617) = intData And &HFF
        dataArray(618) = (intData And &HFF00) >> 8

        ' "34:" and "35:" fill 619 and 620, and "36:" supplies two repeats for 621 and 622.
        startPosition = GetDataPosition(dataString, "34:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(619) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "35:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(620) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "36:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(621) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "36:", 1)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(622) = CByte(dataString.Substring(startPosition, dataLength))

        ' Eighteen blocks of 8 plain bytes, tagged "37:" through "48:", fill 623..766, with each
        ' block starting 8 slots after the previous one.
        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "37:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(623 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "38:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(631 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "39:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(639 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "3a:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(647 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "3b:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(655 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "3c:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(663 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "3d:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(671 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "3e:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(679 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "3f:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(687 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "40:", i)
            dataLength = GetDataLength(dataString, startPosition)
            ' "40:" fills 695..702. A value such as 256 throws OverflowException in CByte.
            dataArray(695 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "41:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(703 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "42:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(711 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "43:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(719 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "44:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(727 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "45:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(735 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "46:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(743 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "47:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(751 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "48:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(759 + i) = CByte(dataString.Substring(startPosition, dataLength))
        Next i

        ' Six blocks of 8 values divided by 100, tagged "49:" to "4e:", fill 767..814. Text 75
        ' gives 0.75 before it is stored.
        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "49:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(767 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "4a:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(775 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "4b:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(783 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "4c:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(791 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "4d:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(799 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        For i = 0 To 7
            startPosition = GetDataPosition(dataString, "4e:", i)
            dataLength = GetDataLength(dataString, startPosition)
            dataArray(807 + i) = CDbl(dataString.Substring(startPosition, dataLength)) / 100
        Next i

        startPosition = GetDataPosition(dataString, "4f:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' Like "2a:", this is scaled by 10 with only the low byte kept. "4f:" goes to 815 and
        ' "50:" goes to 816.
        intData = (CDbl(dataString.Substring(startPosition, dataLength)) * 10) And &HFF
        dataArray(815) = intData
        startPosition = GetDataPosition(dataString, "50:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        intData = (CDbl(dataString.Substring(startPosition, dataLength)) * 10) And &HFF
        dataArray(816) = intData
        startPosition = GetDataPosition(dataString, "51:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' "51:" to "53:" are plain bytes in slots 817 to 819.
        dataArray(817) = CByte(dataString.Substring(startPosition, dataLength))
        startPosition = GetDataPosition(dataString, "52:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(818) = CByte(dataString.Substring(startPosition, dataLength))

        startPosition = GetDataPosition(dataString, "53:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        dataArray(819) = CByte(dataString.Substring(startPosition, dataLength))

        startPosition = GetDataPosition(dataString, "54:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' "54:" is an unscaled low-then-high pair in 820 and 821.
        intData = CInt(dataString.Substring(startPosition, dataLength))
        dataArray(820) = intData And &HFF
        dataArray(821) = (intData And &HFF00) >> 8

        ' Six unscaled 16-bit values from "55:" fill 822..833.
        For i = 0 To 5
            startPosition = GetDataPosition(dataString, "55:", i)
            dataLength = GetDataLength(dataString, startPosition)
            intData = CType(dataString.Substring(startPosition, dataLength), Integer)
            dataArray(822 + 2 * i) = intData And &HFF
            dataArray(823 + 2 * i) = (intData And &HFF00) >> 8
        Next i

        startPosition = GetDataPosition(dataString, "56:", 0)
        dataLength = GetDataLength(dataString, startPosition)
        ' The final tag, "56:", takes slot 834, the highest index this routine writes.
        dataArray(834) = CByte(dataString.Substring(startPosition, dataLength))
        ' 835 is one past slot 834. It is set last, so if any conversion above throws,
        ' dataArraySize keeps its previous value even though earlier slots are already
        ' overwritten. Adding or removing a field means moving every later offset and this count
        ' together.
        dataArraySize = 835
    End Sub

End Module
