''' <summary>
''' Power valve test, open position: as FormPvClose, for Form1.OpenPosition at EEPROM 624 (row 33).
''' </summary>
Public Class FormPvOpen

    Protected Overrides Function Setting() As NumericUpDown
        Return Form1.OpenPosition
    End Function

    Protected Overrides Function Address() As Integer
        Return 624
    End Function
End Class
