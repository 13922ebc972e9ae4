Imports System.Math

Partial Module pdci26v_mod

    ''' <summary>
    ''' Upper bound 2048 gives 2049 bytes, indices 0 to 2048.
    ''' </summary>
    Public dataArray(2048) As Byte

    Public dataArraySize As UInt32

    'строки текстовых данных. Показ на экране. прошивка, текст для извлечения данных
    Public avrEepDataString, avrDataString As String

    'file text, cleared by File > Open
    Public flashDataString As String

    '1 when a tag is missing from the settings text
    Public dataError As Byte

    'device identity: name, boot, software and data version (four digits)
    Public AvrDeviceVerTxt, AvrBootVer, AvrSoftwareVer, AvrDataVer As String

    ''' <summary>
    ''' Two hex digits as 0 to 255: "7B" gives 123.
    ''' </summary>
    Public Function ConvertStrToDec(ByVal text As String) As Integer
        Return Convert.ToInt32(text, 16)
    End Function

    ''' <summary>
    ''' Two hex digits as a signed byte: "FB" gives -5.
    ''' </summary>
    Public Function ConvertStrToSignedDec(ByVal text As String) As Integer
        Return Convert.ToSByte(text, 16)
    End Function

    ''' <summary>
    ''' Four hex digits, low byte first: "BC02" gives 700.
    ''' </summary>
    Public Function Convert16StrToDec(ByVal text As String) As Integer
        Return ConvertStrToDec(text.Substring(2, 2)) * 256 + ConvertStrToDec(text.Substring(0, 2))
    End Function

    ''' <summary>
    ''' Where value n (from 0) of the line "tag: v0 v1 ... &lt;label&gt;" starts. A missing tag sets
    ''' dataError and gives the end of the text, where the value is empty.
    ''' </summary>
    Public Function GetDataPosition(ByVal text As String, ByVal tag As String, ByVal n As Integer) As UInt32
        Dim pos As Integer
        If text.StartsWith(tag) Then
            pos = 0
        Else
            pos = text.IndexOf(vbLf & tag)
            If pos < 0 Then
                dataError = 1
                Return text.Length
            End If
            pos += 1
        End If
        pos += tag.Length + 1
        For i As Integer = 1 To n
            pos = text.IndexOf(" ", pos) + 1
        Next
        Return pos
    End Function

    ''' <summary>
    ''' The length of the value that starts at start, up to the next space.
    ''' </summary>
    Public Function GetDataLength(ByVal text As String, ByVal start As UInt32) As UInt32
        Dim pos As Integer = text.IndexOf(" ", CInt(start))
        If pos < 0 Then pos = text.Length
        Return pos - start
    End Function

End Module
