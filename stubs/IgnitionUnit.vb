' Stand-in for the PDCI-26V ignition unit behind the FTDI adapter, and for whether the adapter is
' plugged in: neither can be had here. The unit keeps an EEPROM, its live-data bytes and its
' identity, and answers each command of the program's protocol (pdci26v_mod.AvrProtocol.vb)
' from them.
' For a run by hand, the file named by PDCI26V_UNIT sets its starting state, one "key: value"
' line each (see README); without it: adapter plugged in, unit attached, EEPROM blank, live data
' zero, type 311, software 3.1.
Public Module IgnitionUnit

    Public AdapterPlugged, Attached As Boolean
    Public DeviceType As Integer
    Public BootVersion, SoftwareVersion As Byte
    Public DataVersion(1) As Byte
    Public Eeprom(1023) As Byte
    Public Live(31) As Byte
    'how often the unit took up its EEPROM settings
    Public Applied As Integer

    'the address pointer, and the bytes of a command still being received
    Private pointer As Integer
    Private ReadOnly command As New List(Of Byte)

    Sub New()
        Reset()
    End Sub

    ''' <summary>
    ''' Back to the starting state: the defaults, then the file named by PDCI26V_UNIT, if any.
    ''' </summary>
    Public Sub Reset()
        AdapterPlugged = True
        Attached = True
        DeviceType = 311
        BootVersion = 10
        SoftwareVersion = 31
        DataVersion = {1, 2}
        For index As Integer = 0 To Eeprom.Length - 1
            Eeprom(index) = &HFF
        Next
        Array.Clear(Live, 0, Live.Length)
        Applied = 0
        pointer = 0
        command.Clear()
        Dim file As String = Environment.GetEnvironmentVariable("PDCI26V_UNIT")
        If String.IsNullOrEmpty(file) Then Exit Sub
        For Each line As String In IO.File.ReadAllLines(file)
            Dim parts() As String = line.Split(New Char() {":"c}, 2)
            If parts.Length < 2 Then Continue For
            Dim value As String = parts(1).Trim()
            Select Case parts(0).Trim().ToLowerInvariant()
                Case "adapter" : AdapterPlugged = value = "1"
                Case "attached" : Attached = value = "1"
                Case "type" : DeviceType = CInt(value)
                Case "boot" : BootVersion = CByte(value)
                Case "software" : SoftwareVersion = CByte(value)
                Case "data" : DataVersion = {CByte(value.Substring(0, 2)), CByte(value.Substring(2, 2))}
                Case "eeprom" : HexInto(value, Eeprom)
                Case "live" : HexInto(value, Live)
            End Select
        Next
    End Sub

    'two hex digits a byte, from address 0 on
    Private Sub HexInto(ByVal hex As String, ByVal bytes() As Byte)
        For index As Integer = 0 To hex.Length \ 2 - 1
            bytes(index) = Convert.ToByte(hex.Substring(2 * index, 2), 16)
        Next
    End Sub

    ''' <summary>
    ''' Takes one byte from the adapter and gives the answer once a command is complete.
    ''' </summary>
    Public Function Receive(ByVal data As Byte) As Byte()
        command.Add(data)
        Dim answer As New List(Of Byte)
        Select Case command(0)
            Case AvrSetAddress
                If command.Count < 3 Then Return answer.ToArray()
                pointer = command(1) + command(2) * 256
            Case AvrWriteEeprom
                If command.Count < 2 Then Return answer.ToArray()
                Eeprom(pointer) = command(1)
                pointer += 1
            Case AvrReadData
                answer.Add(Live(pointer))
                pointer += 1
            Case AvrReadEeprom
                If command.Count < 3 Then Return answer.ToArray()
                For count As Integer = 1 To command(1) + command(2) * 256
                    answer.Add(Eeprom(pointer))
                    pointer += 1
                Next
            Case AvrIdent
                answer.AddRange({CByte(DeviceType And &HFF), CByte(DeviceType >> 8), BootVersion, SoftwareVersion})
                answer.AddRange(DataVersion)
            Case AvrApply
                Applied += 1
            Case Else
                'not a command: no answer
                command.Clear()
                Return answer.ToArray()
        End Select
        command.Clear()
        answer.Add(AvrAck)
        Return answer.ToArray()
    End Function

End Module
