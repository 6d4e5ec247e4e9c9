''' <summary>
''' Checks that Power Jet rpm settings survive the trip from controls to EEPROM bytes and back into
''' a text record under tag "24:".
''' </summary>
Public Class ConversionTests

    <Fact>
    Public Sub PowerJetRpmsOfTwelveThousandEightHundredAndMoreComeBackFromTheEeprom()
        Dim form As Form1 = ConnectedMainForm()
        form.PowerJetOnRpm.Value = 15600
        form.PowerJetOffRpm.Value = 18100
        CollectData_pdcivj23()
        ConvertAvrStringToEepData_pdcivj23(avrDataString)
        ' Each rpm is stored in hundreds, one byte each: 15600 becomes 156 and 18100 becomes 181,
        ' both 128 or more.
        Assert.Equal(156, dataArray(580))
        Assert.Equal(181, dataArray(581))

        ' Drops the first two entries and turns the next 643 bytes into text with ConvertDecToStr,
        ' giving the EEPROM image that is read back.
        Dim eeprom As String = String.Concat(dataArray.Skip(2).Take(643).Select(Function(b) ConvertDecToStr(b)))
        Dim record As String = ConvertAvrEepDataToString_pdcivj23(eeprom)
        Dim position As UInteger = GetDataPosition(record, "24:", 0)
        Assert.Equal("15600", record.Substring(position, GetDataLength(record, position)))
        ' The second "24:" field holds the off rpm, and the first holds the on rpm.
        position = GetDataPosition(record, "24:", 1)
        Assert.Equal("18100", record.Substring(position, GetDataLength(record, position)))
    End Sub
End Class
