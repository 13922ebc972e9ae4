''' <summary>
''' The settings block through Form1: CollectData and ConvertAvrStringToEepData make the image,
''' ConvertAvrEepDataToString and ShowDataString put it back.
''' </summary>
Public Class SettingsTextTests
    Implements IDisposable

    Public Sub New()
        ' No connection runs here, so the device and version globals are set directly to the
        ' values a connected unit gives in ProgramJobTests.
        AvrDeviceVerTxt = "PDCI-26V"
        AvrBootVer = "10"
        AvrSoftwareVer = "31"
        AvrDataVer = "0102"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Fresh()
    End Sub

    Private Shared Function ImageAsHex() As String
        Dim text As New Text.StringBuilder
        ' Bytes 2 to 834, 833 in all, become 1666 hex digits, the same length the next test feeds
        ' to ConvertAvrEepDataToString.
        For index As Integer = 2 To 834
            text.Append(dataArray(index).ToString("X2"))
        Next
        Return text.ToString()
    End Function

    <Fact>
    Public Sub SettingsConvertBothWaysThroughForm1()
        Dim form = DalveLin.My.MyProject.Forms.Form1
        form.StaticAngle.Value = 12.5D
        form.RevLimit.Value = 12000
        form.Ign1Group2Angle7.Value = 30.5D
        ' A negative advance checks that signed values survive both conversions.
        form.Advance1.Value = -0.5D
        form.WheelSize.Value = 1234
        form.GearSensorSpeed.Checked = True
        form.SpeedGear4.Value = 777
        CollectData()
        ConvertAvrStringToEepData(avrDataString)
        ' 835 is also the byte count ProgramJobTests copies into the EEPROM.
        Assert.Equal(835UI, dataArraySize)
        Assert.Equal({&H7DUI, 0UI, 120UI}, {dataArray(2), dataArray(3), dataArray(4)}.Select(Function(b) CUInt(b)))
        Dim hex = ImageAsHex()

        ' A new Form1 with default values receives the text, so the checked values must come from
        ' the hex image and not from the old form.
        DalveLin.My.MyProject.Forms.Form1 = Nothing
        form = DalveLin.My.MyProject.Forms.Form1
        avrDataString = ConvertAvrEepDataToString(hex)
        ShowDataString()
        Assert.Equal({12.5D, 12000D, 30.5D, -0.5D, 1234D, 777D},
                     {form.StaticAngle.Value, form.RevLimit.Value, form.Ign1Group2Angle7.Value,
                      form.Advance1.Value, form.WheelSize.Value, form.SpeedGear4.Value})
        Assert.True(form.GearSensorSpeed.Checked)
        Assert.Equal(0, dataError)
    End Sub

    <Fact>
    Public Sub ReadTextTakesWordsLowByteFirstAndAdvancesAsSignedBytes()
        Dim hex = New String("0"c, 1666)
        ' Byte 0 becomes &H02BC, which is 700 read low byte first and is shown as 70. Bytes 592
        ' and 813 get &HFB and &HF1, which as signed bytes are -5 and -15 and are shown as -0.5
        ' and -1.5.
        hex = "BC02" & hex.Substring(4, 1180) & "FB" & hex.Substring(1186, 440) & "F1" & hex.Substring(1628)
        Dim text = ConvertAvrEepDataToString(hex)
        Assert.Contains("05: 70 <static angle>", text)
        Assert.Contains("2a: -0.5 <advance>", text)
        Assert.Contains("4f: -1.5 <advance 1>", text)
    End Sub

    <Fact>
    Public Sub TextWithoutATagEndsInDataError()
        CollectData()
        ' Removing tag 54 leaves one line without a tag. ShowDataString must then show a single
        ' data error message and set dataError to 1.
        Dim text = avrDataString.Replace("54: ", "")
        avrDataString = text
        Using dialogs As New Dialogs()
            ShowDataString()
            Assert.Equal({"Error!: Data error!"}, dialogs.Seen)
        End Using
        Assert.Equal(1, dataError)
    End Sub
End Class
