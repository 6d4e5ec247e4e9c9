''' <summary>
''' Tests the calibration dialogs opened from the main form, reading the board through Eeprom16.
''' Opening a dialog writes the main form's current value to its EEPROM slot, and the main form
''' stays disabled until the dialog closes. Test writes the dialog's value, Ok copies it back to the
''' main form and keeps it, and Cancel restores the value held before. SetUnitData and Tick feed
''' live unit data to a dialog and fire its timer, so the test can check the labels that react to
''' it.
''' </summary>
Public Class PvTestTests

    ''' <summary>
    ''' Reads a 16-bit little-endian value at board offset 265 + address. For example, stored bytes
    ''' 244 and 1 give 244 + 1 * 256 = 500.
    ''' </summary>
    Private Shared Function Eeprom16(ByVal address As Integer) As Integer
        Dim bytes As Byte() = BoardBytes(265 + address, 2)
        Return bytes(0) + bytes(1) * 256
    End Function

    <Fact>
    Public Sub PvCloseTriesValuesShowsErrorsAndKeepsOnlyOk()
        Dim form As Form1 = ConnectedMainForm()
        form.TabControl1.SelectedTab = form.TabPvParameters
        form.PvClosePosition.Value = 440

        form.ButtonTestPvClose.PerformClick()
        ' The dialog is reached through its My.Forms default instance, the one the button opened.
        Dim dialog As FormPvClose = DalveLin.My.MyProject.Forms.FormPvClose
        Assert.False(form.Enabled)
        Assert.Equal(440, Eeprom16(593))
        dialog.ClosePosition.Value = 500
        dialog.ButtonTest.PerformClick()
        Assert.Equal(500, Eeprom16(593))

        ' Setting unit data index 14 to 1 makes the next timer tick show the PV error and disable
        ' Ok. Setting it back to 0 clears the label.
        SetUnitData(14, 1)
        Tick(dialog.Timer1)
        Assert.Equal("PV Error 1", dialog.LabelPvErr.Text)
        Assert.False(dialog.ButtonOk.Enabled)
        SetUnitData(14, 0)
        Tick(dialog.Timer1)
        Assert.Equal("", dialog.LabelPvErr.Text)

        dialog.ButtonOk.PerformClick()
        Assert.Equal(500D, form.PvClosePosition.Value)
        Assert.Equal(500, Eeprom16(593))
        Assert.True(form.Enabled)

        ' The second round checks Cancel: 600 reaches the board through Test, then Cancel puts
        ' back 500, the value Ok kept earlier.
        form.ButtonTestPvClose.PerformClick()
        dialog = DalveLin.My.MyProject.Forms.FormPvClose
        dialog.ClosePosition.Value = 600
        dialog.ButtonTest.PerformClick()
        Assert.Equal(600, Eeprom16(593))
        dialog.ButtonCancel.PerformClick()
        Assert.Equal(500, Eeprom16(593))
        Assert.Equal(500D, form.PvClosePosition.Value)
    End Sub

    <Fact>
    Public Sub PvOpenTriesTheValueWithTheOpenCommandAndOkKeepsIt()
        Dim form As Form1 = ConnectedMainForm()
        form.TabControl1.SelectedTab = form.TabPvParameters
        form.PvOpenPosition.Value = 640

        form.ButtonTestPvOpen.PerformClick()
        Dim dialog As FormPvOpen = DalveLin.My.MyProject.Forms.FormPvOpen
        Assert.Equal(640, Eeprom16(595))
        ' Opening the PV open dialog also sets the byte at board offset 1289 to &H64, and Ok
        ' clears it to 0 again.
        Assert.Equal(&H64, BoardBytes(1289, 1)(0))

        dialog.OpenPosition.Value = 650
        dialog.ButtonOk.PerformClick()
        Assert.Equal(650D, form.PvOpenPosition.Value)
        Assert.Equal(650, Eeprom16(595))
        Assert.Equal(0, BoardBytes(1289, 1)(0))
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub TpsCloseShowsLiveTpsAndKeepsOnlyOk()
        Dim form As Form1 = ConnectedMainForm()
        form.TabControl1.SelectedTab = form.TabPage2
        form.TpsClose.Value = 162

        form.ButtonCalibrateTpsClose.PerformClick()
        Dim dialog As FormCalibrateTpsClose = DalveLin.My.MyProject.Forms.FormCalibrateTpsClose
        Assert.False(form.Enabled)
        Assert.Equal(162, Eeprom16(559))
        ' Unit data index 5 holding 3 appears on the dialog as "3%" after one tick.
        SetUnitData(5, 3)
        Tick(dialog.Timer1)
        Assert.Equal("3%", dialog.LabelTps.Text)

        dialog.TpsPosition.Value = 170
        dialog.ButtonTest.PerformClick()
        Assert.Equal(170, Eeprom16(559))
        dialog.ButtonOk.PerformClick()
        Assert.Equal(170D, form.TpsClose.Value)
        Assert.Equal(170, Eeprom16(559))
        Assert.True(form.Enabled)

        form.ButtonCalibrateTpsClose.PerformClick()
        dialog = DalveLin.My.MyProject.Forms.FormCalibrateTpsClose
        dialog.TpsPosition.Value = 180
        dialog.ButtonTest.PerformClick()
        Assert.Equal(180, Eeprom16(559))
        dialog.ButtonCancel.PerformClick()
        Assert.Equal(170, Eeprom16(559))
        Assert.Equal(170D, form.TpsClose.Value)
    End Sub

    <Fact>
    Public Sub TpsOpenWritesItsOwnAddressAndControl()
        Dim form As Form1 = ConnectedMainForm()
        form.TabControl1.SelectedTab = form.TabPage2
        form.TpsOpen.Value = 732

        form.ButtonCalibrateTpsOpen.PerformClick()
        Dim dialog As FormCalibrateTpsOpen = DalveLin.My.MyProject.Forms.FormCalibrateTpsOpen
        Assert.Equal(732, Eeprom16(561))
        ' Address 559, the TPS close slot, stays 0, which shows that this dialog writes only slot
        ' 561.
        Assert.Equal(0, Eeprom16(559))
        dialog.TpsPosition.Value = 740
        dialog.ButtonOk.PerformClick()
        Assert.Equal(740D, form.TpsOpen.Value)
        Assert.Equal(740, Eeprom16(561))
    End Sub
End Class
