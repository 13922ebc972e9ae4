Imports System.Math

Partial Module pdci26v_mod

    ''' <summary>
    ''' Upper bound 2048 gives 2049 bytes, indices 0 to 2048.
    ''' </summary>
    Public dataArray(2048) As Byte

    Public dataArraySize As UInt32

    'строки текстовых данных. Показ на экране. прошивка, текст для извлечения данных
    Public avrEepDataString, avrDataString As String

End Module
