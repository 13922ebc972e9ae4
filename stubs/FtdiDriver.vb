' Stand-in for the FTDI D2XX USB driver (FTD2XX), which can't be had here: only the FT_* calls
' that the program makes. It hands what the program writes to the unit stand-in (IgnitionUnit)
' and keeps the unit's answers in its receive buffer until the program reads them.
Public Module FtdiDriver

    Public Enum FT_STATUS
        FT_OK = 0
        FT_DEVICE_NOT_FOUND = 2
        FT_IO_ERROR = 4
    End Enum

    Public Const FT_PURGE_RX As Integer = 1
    Public Const FT_PURGE_TX As Integer = 2

    'CTS bit of the modem status
    Private Const CtsBit As UInteger = &H10

    Private ReadOnly receiveBuffer As New Queue(Of Byte)

    Private Function Plugged() As FT_STATUS
        Return If(IgnitionUnit.AdapterPlugged, FT_STATUS.FT_OK, FT_STATUS.FT_IO_ERROR)
    End Function

    Public Function FT_Open(ByVal deviceIndex As Integer, ByRef handle As Integer) As FT_STATUS
        If Not IgnitionUnit.AdapterPlugged Then Return FT_STATUS.FT_DEVICE_NOT_FOUND
        handle = deviceIndex + 1
        receiveBuffer.Clear()
        Return FT_STATUS.FT_OK
    End Function

    ''' <summary>
    ''' Sends the first count characters of buffer, one byte each; an attached unit answers at once.
    ''' </summary>
    Public Function FT_Write(ByVal handle As Integer, ByVal buffer As String, ByVal count As Integer, ByRef written As UInteger) As FT_STATUS
        written = 0
        If Not IgnitionUnit.AdapterPlugged Then Return FT_STATUS.FT_IO_ERROR
        For index As Integer = 0 To count - 1
            If IgnitionUnit.Attached Then
                For Each answer As Byte In IgnitionUnit.Receive(CByte(AscW(buffer(index)) And &HFF))
                    receiveBuffer.Enqueue(answer)
                Next
            End If
            written += 1UI
        Next
        Return FT_STATUS.FT_OK
    End Function

    ''' <summary>
    ''' Takes up to count bytes from the receive buffer; fewer when the unit said less.
    ''' </summary>
    Public Function FT_Read(ByVal handle As Integer, ByVal buffer() As Byte, ByVal count As Integer, ByRef read As UInteger) As FT_STATUS
        read = 0
        If Not IgnitionUnit.AdapterPlugged Then Return FT_STATUS.FT_IO_ERROR
        Do While read < count AndAlso receiveBuffer.Count > 0
            buffer(CInt(read)) = receiveBuffer.Dequeue()
            read += 1UI
        Loop
        Return FT_STATUS.FT_OK
    End Function

    Public Function FT_GetStatus(ByVal handle As Integer, ByRef rxQueue As UInteger, ByRef txQueue As UInteger, ByRef eventStatus As UInteger) As FT_STATUS
        rxQueue = CUInt(receiveBuffer.Count)
        txQueue = 0
        eventStatus = 0
        Return Plugged()
    End Function

    Public Function FT_Purge(ByVal handle As Integer, ByVal mask As Integer) As FT_STATUS
        'what is written goes out at once, so there is nothing to purge on the send side
        If (mask And FT_PURGE_RX) <> 0 Then receiveBuffer.Clear()
        Return Plugged()
    End Function

    Public Function FT_SetRts(ByVal handle As Integer) As FT_STATUS
        Return Plugged()
    End Function

    Public Function FT_ClrRts(ByVal handle As Integer) As FT_STATUS
        Return Plugged()
    End Function

    Public Function FT_GetModemStatus(ByVal handle As Integer, ByRef modemStatus As UInteger) As FT_STATUS
        modemStatus = If(IgnitionUnit.Attached, CtsBit, 0UI)
        Return Plugged()
    End Function

End Module
