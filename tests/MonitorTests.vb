''' <summary>
''' Opens the live monitor on a connected board whose data memory holds a fixed snapshot. It checks
''' the labels derived from that snapshot, then the main form's settings read on the next tick, and
''' that Exit disposes the monitor and enables the main form again.
''' </summary>
Public Class MonitorTests

    <Fact>
    Public Sub MonitorShowsTheUnitsLiveValuesUntilExit()
        Dim form As Form1 = ConnectedMainForm()
        ' Writes 15 bytes from data memory address 0. The labels asserted below are what the
        ' monitor derives from them.
        SetUnitData(0, &H82, &H14, 125, 0, 40, 37, 2, 1, 0, 1, 0, 55, 1, 1, 2)
        form.PowerJetEnable.Checked = True
        form.ConnectToolStripMenuItem.PerformClick()
        Dim monitor As FormMonitor = DalveLin.My.MyProject.Forms.FormMonitor
        Assert.False(form.Enabled)

        Tick(monitor.Timer1)
        Assert.Equal("5250", monitor.LabelRpm.Text)
        ' Formatted with the current culture, so the decimal separator matches the label.
        Assert.Equal(12.5.ToString("0.0"), monitor.LabelIgnAngle.Text)
        Assert.Equal("40", monitor.LabelPvAngle.Text)
        Assert.Equal("37%", monitor.LabelTps.Text)
        Assert.Equal("#2", monitor.LabelIgnMap.Text)
        Assert.Equal("#1", monitor.LabelPvMap.Text)
        Assert.Equal("ON", monitor.LabelDutyJet2.Text)
        Assert.Equal("ON", monitor.LabelShiftLight.Text)
        Assert.Equal("REV LIMIT", monitor.LabelRevLimit.Text)
        Assert.Equal("PV Error 2", monitor.LabelPvErr.Text)

        ' The monitor reads this main form setting on each tick, so the same label now shows a
        ' duty percentage instead of ON.
        form.DutySolenoidEnable.Checked = True
        Tick(monitor.Timer1)
        Assert.Equal("55%", monitor.LabelDutyJet2.Text)
        Assert.Equal("5250", monitor.LabelRpm.Text)
        Assert.Equal("", monitor.LabelPvErr.Text)

        monitor.Button_Exit.PerformClick()
        Assert.True(monitor.IsDisposed)
        Assert.True(form.Enabled)
    End Sub
End Class
