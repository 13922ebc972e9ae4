Partial Module pdci26v_mod

    '1 when the adapter or the unit failed to answer or answered wrongly, 0 when all went well
    Public comErr As Byte
    'adapter handle; 1 while the adapter and the unit are connected
    Public ftHandle As Integer
    Public ftConnectStatus, avrConnectStatus As Byte
    'Form1's ticks since a status label was coloured
    Public ShowCount As Byte

    ' The unit's commands: a command byte and its arguments, answered by the bytes asked for and
    ' then AvrAck. Addresses and counts go low byte first.
    Friend Const AvrSetAddress As Byte = &H41   'A lo hi: set the address pointer
    Friend Const AvrWriteEeprom As Byte = &H57  'W b: EEPROM at the pointer, pointer + 1
    Friend Const AvrReadData As Byte = &H44     'D: live byte at the pointer, pointer + 1
    Friend Const AvrReadEeprom As Byte = &H45   'E lo hi: that many EEPROM bytes from the pointer
    Friend Const AvrIdent As Byte = &H49        'I: type lo hi, boot, software, data ver (2 bytes)
    Friend Const AvrApply As Byte = &H50        'P: take up the EEPROM settings
    Friend Const AvrAck As Byte = &HD

    ''' <summary>
    ''' Sends a command and reads its answer of answerLength bytes and the ack. comErr is 1 and
    ''' the answer Nothing when the adapter fails or the unit doesn't answer as it should.
    ''' </summary>
    Private Function AvrCommand(ByVal answerLength As Integer, ByVal ParamArray command() As Byte) As Byte()
        Dim text As String = ""
        For Each data As Byte In command
            text &= ChrW(data)
        Next
        Dim answer(answerLength) As Byte
        Dim count As UInteger
        comErr = 1
        If FT_Write(ftHandle, text, command.Length, count) <> FT_STATUS.FT_OK Or count <> command.Length Then Return Nothing
        If FT_Read(ftHandle, answer, answerLength + 1, count) <> FT_STATUS.FT_OK Or count <> answerLength + 1 Then Return Nothing
        If answer(answerLength) <> AvrAck Then Return Nothing
        comErr = 0
        ReDim Preserve answer(answerLength - 1)
        Return answer
    End Function

    Public Sub AVR_FT_Connect()
        If FT_Open(0, ftHandle) = FT_STATUS.FT_OK Then
            ftConnectStatus = 1
            comErr = 0
        Else
            comErr = 1
        End If
    End Sub

    Public Sub AVR_SetRTS(ByVal level As Byte)
        Dim status As FT_STATUS
        If level = 0 Then
            status = FT_ClrRts(ftHandle)
        Else
            status = FT_SetRts(ftHandle)
        End If
        comErr = If(status = FT_STATUS.FT_OK, 0, 1)
    End Sub

    ''' <summary>
    ''' 1 when the adapter's CTS line is set: a unit is attached.
    ''' </summary>
    Public Function AVR_GetCTS() As Byte
        Dim modemStatus As UInteger
        If FT_GetModemStatus(ftHandle, modemStatus) <> FT_STATUS.FT_OK Then
            comErr = 1
            Return 0
        End If
        comErr = 0
        Return If((modemStatus And &H10) <> 0, 1, 0)
    End Function

    Public Sub AVR_ReadDeviceIdent()
        Dim answer() As Byte = AvrCommand(6, AvrIdent)
        If comErr = 1 Then Exit Sub
        AvrDeviceVerTxt = GetDeviceName(answer(0) + answer(1) * 256)
        AvrBootVer = answer(2).ToString("00")
        AvrSoftwareVer = answer(3).ToString("00")
        AvrDataVer = answer(4).ToString("00") & answer(5).ToString("00")
    End Sub

    Public Sub AVR_SetAddress(ByVal address As Integer)
        AvrCommand(0, AvrSetAddress, CByte(address And &HFF), CByte(address >> 8))
    End Sub

    Public Sub AVR_WriteEeprom(ByVal data As Byte)
        AvrCommand(0, AvrWriteEeprom, data)
    End Sub

    ''' <summary>
    ''' One byte of live data at the pointer, as two hex digits.
    ''' </summary>
    Public Function Avr_ReadData() As String
        Dim answer() As Byte = AvrCommand(1, AvrReadData)
        If comErr = 1 Then Return ""
        Return answer(0).ToString("X2")
    End Function

    Public Sub AVR_ApplyNewSettings()
        AvrCommand(0, AvrApply)
    End Sub

    ''' <summary>
    ''' The EEPROM up to address size - 1 as hex text, two digits a byte, from address 9 on: the
    ''' static angle that Program writes from dataArray(2) comes first.
    ''' </summary>
    Public Function ReadAllEep(ByVal size As Integer) As String
        AVR_SetAddress(9)
        If comErr = 1 Then Return ""
        Dim answer() As Byte = AvrCommand(size - 9, AvrReadEeprom, CByte((size - 9) And &HFF), CByte((size - 9) >> 8))
        If comErr = 1 Then Return ""
        Return BitConverter.ToString(answer).Replace("-", "")
    End Function

End Module
