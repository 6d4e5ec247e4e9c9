''' <summary>
''' Checks that Program writes the main form's control values to the board and that Read loads them
''' back into the controls. The second test checks that both buttons report an error once the board
''' is gone. Both tests start from ConnectedMainForm.
''' </summary>
Public Class ProgramReadTests

    <Fact>
    Public Sub ProgramWritesTheControlsAndReadBringsThemBack()
        Dim form As Form1 = ConnectedMainForm()
        form.Ign1Tps1Angle1.Value = 13D
        form.Ign2Tps3Rpm2.Value = 3400
        form.RevLimit.Value = 11800
        form.PvClosePosition.Value = 321
        form.TpsOpen.Value = 701

        form.ButtonProgram.PerformClick()
        Assert.Equal("ok", form.LabelProgram.Text)
        CollectData_pdcivj23()
        ConvertAvrStringToEepData_pdcivj23(avrDataString)
        ' The expected bytes come from CollectData_pdcivj23 and
        ' ConvertAvrStringToEepData_pdcivj23, built from the same control values. They are
        ' compared with dataArraySize bytes of the board, starting at offset 265 + 7.
        Assert.Equal(dataArray.Take(dataArraySize).ToArray(), BoardBytes(265 + 7, dataArraySize))

        ' The controls are set to different values first, so the later equality checks can pass
        ' only if Read replaced them with board data.
        form.Ign1Tps1Angle1.Value = 3
        form.Ign2Tps3Rpm2.Value = 2000
        form.RevLimit.Value = 9000
        form.PvClosePosition.Value = 100
        form.TpsOpen.Value = 500
        form.ButtonRead.PerformClick()
        Assert.Equal("ok", form.LabelRead.Text)
        Assert.Equal(13D, form.Ign1Tps1Angle1.Value)
        Assert.Equal(3400D, form.Ign2Tps3Rpm2.Value)
        Assert.Equal(11800D, form.RevLimit.Value)
        Assert.Equal(321D, form.PvClosePosition.Value)
        Assert.Equal(701D, form.TpsOpen.Value)
    End Sub

    <Fact>
    Public Sub ReadAndProgramShowErrorWhenTheCableIsPulled()
        Dim form As Form1 = ConnectedMainForm()
        ' Deleting the file named by FTD2XX_BOARD removes the board that the form talks to.
        IO.File.Delete(Environment.GetEnvironmentVariable("FTD2XX_BOARD"))

        form.ButtonRead.PerformClick()
        Assert.Equal("error", form.LabelRead.Text)
        form.ButtonProgram.PerformClick()
        Assert.Equal("error", form.LabelProgram.Text)
    End Sub
End Class
