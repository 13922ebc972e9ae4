' Maps a numeric device code to a model name string through one lookup function; the module keeps
' no state, so calls need no particular order.
Partial Module pdci26v_mod

    Public Function GetDeviceName(ByVal Device As UInteger) As String

        ' Codes are matched exactly and the listed values are sparse, so codes between the groups,
        ' such as 10 or 104, are not recognised.
        Select Case Device
            Case 1
                Return "VCDI-04"
            Case 2
                Return "VCDI-10"
            Case 3
                Return "VCDI-12"
            Case 4
                Return "VCDI-20"
            Case 5
                Return "VCDI-21"
            Case 6
                Return "VCDI-22"
            Case 7
                Return "VCDI-23"
            Case 8
                Return "VCDI-24"
            Case 9
                Return "VCDI-30"
            Case 101
                Return "PCDI-10"
            Case 102
                Return "PCDI-10V"
            Case 103
                Return "PCDI-11V"
            Case 201
                Return "PPV-RZ"
            Case 202
                Return "PPV-RG"
            Case 203
                Return "PPV-KR"
            Case 304
                Return "PDCI-13V"
            Case 311
                Return "PDCI-26V"
            ' Any unmatched code, including 0, returns the placeholder "****" instead of Nothing
            ' or an exception.
            Case Else
                Return "****"
        End Select

    End Function

End Module
