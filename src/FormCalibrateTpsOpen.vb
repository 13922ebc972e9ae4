''' <summary>
''' Throttle sensor calibration, throttle fully open: as FormCalibrateTpsClose, for Form1.TpsOpen at EEPROM 469 (row 18).
''' </summary>
Public Class FormCalibrateTpsOpen

    Protected Overrides Function Setting() As NumericUpDown
        Return Form1.TpsOpen
    End Function

    Protected Overrides Function Address() As Integer
        Return 469
    End Function
End Class
