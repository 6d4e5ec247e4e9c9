''' <summary>
''' Steps the main form's timer by hand through no board, an unsupported board, a removed board and
''' a supported one. After each step it checks the cable and unit status boxes, the software version
''' and which actions are enabled.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Public Sub TimerTickShowsCableAndUnitStatus()
        ' Clears the board variable so a board left by an earlier test cannot connect on the first
        ' tick.
        UnplugBoard()
        Dim form As Form1 = StartMainForm()
        Tick(form.Timer1)
        Assert.Equal("not connected", form.TextBoxFTconnect.Text)
        Assert.Equal("not connected", form.TextBoxAVRconnect.Text)

        ' Device code 403 reaches the cable but is not a supported unit, so Read and Program stay
        ' disabled.
        Dim board As String = PlugBoard(403)
        Tick(form.Timer1)
        Assert.Equal("connected", form.TextBoxFTconnect.Text)
        Assert.Equal("not supported", form.TextBoxAVRconnect.Text)
        Assert.False(form.ButtonRead.Enabled)
        Assert.False(form.ButtonProgram.Enabled)

        ' The variable still names the file, but with the file deleted the next tick finds no
        ' cable.
        IO.File.Delete(board)
        Tick(form.Timer1)
        Assert.Equal("not connected", form.TextBoxFTconnect.Text)
        Assert.Equal("not connected", form.TextBoxAVRconnect.Text)

        PlugBoard(404)
        Tick(form.Timer1)
        Assert.Equal("connected", form.TextBoxFTconnect.Text)
        Assert.Equal("PDCI-VJ23", form.TextBoxAVRconnect.Text)
        ' PlugBoard writes version bytes 1, 2, 3 and 4, which appear as 01.020304.
        Assert.Equal("01.020304", form.TextBoxSoftwareVer.Text)
        Assert.True(form.ButtonRead.Enabled)
        Assert.True(form.ButtonProgram.Enabled)
        Assert.True(form.ConnectToolStripMenuItem.Enabled)
    End Sub
End Class
