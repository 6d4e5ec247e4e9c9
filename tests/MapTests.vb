''' <summary>
''' Checks that point counts, the TPS switch, the map switches and the Power Jet or duty solenoid
''' choice enable the right cells and groups. It also checks that the plus and minus buttons shift
''' the angles of their own ignition map only.
''' </summary>
Public Class MapTests

    Private Shared Function Cells(ByVal form As Form1, ByVal map As Integer, ByVal point As Integer) As Control()
        ' Returns six controls for one map and point: Rpm and Angle for each of the three TPS
        ' columns. Single throws unless exactly one control has that name.
        Return (From tps In {1, 2, 3}, kind In {"Rpm", "Angle"}
                Select form.Controls.Find("Ign" & map & "Tps" & tps & kind & point, True).Single()).ToArray()
    End Function

    <Fact>
    Public Sub PointCountsSwitchesAndOutputsEnableTheirCells()
        Dim form As Form1 = StartMainForm()
        ' With TpsEnable off, the Tps1 and Tps2 group boxes are disabled, and their cells would
        ' report disabled whatever the point count.
        form.TpsEnable.Checked = True
        For Each map As NumericUpDown In {form.IgnMap1Points, form.IgnMap2Points}
            Dim number As Integer = If(map Is form.IgnMap1Points, 1, 2)
            map.Value = 8
            Assert.True(Cells(form, number, 8).All(Function(c) c.Enabled))
            ' Range(9, 12) covers points 9 through 20, all past the count of 8.
            Assert.True(Enumerable.Range(9, 12).All(Function(p) Cells(form, number, p).All(Function(c) Not c.Enabled)))
            map.Value = 20
            ' Range(5, 16) covers points 5 through 20.
            Assert.True(Enumerable.Range(5, 16).All(Function(p) Cells(form, number, p).All(Function(c) c.Enabled)))
        Next

        form.TpsEnable.Checked = False
        Assert.False(form.GroupBoxIgn1Tps1.Enabled Or form.GroupBoxIgn1Tps2.Enabled Or form.GroupBoxIgn2Tps1.Enabled Or form.GroupBoxIgn2Tps2.Enabled)
        form.TpsEnable.Checked = True
        Assert.True(form.GroupBoxIgn1Tps1.Enabled And form.GroupBoxIgn1Tps2.Enabled And form.GroupBoxIgn2Tps1.Enabled And form.GroupBoxIgn2Tps2.Enabled)

        form.PvMap1Points.Value = 4
        ' With 4 points, point 4 is enabled, while point 5 and the angle of point 8 are not.
        Assert.True(form.Pv1Rpm4.Enabled And Not form.Pv1Rpm5.Enabled And Not form.Pv1Angle8.Enabled)
        form.PvMap2Points.Value = 8
        Assert.True(form.Pv2Rpm8.Enabled And form.Pv2Angle8.Enabled)

        form.IgnMapSw.Checked = True
        form.PvMapSw.Checked = True
        Assert.False(form.IgnMap.Enabled Or form.PvMap.Enabled)
        ' Each switch only controls its own map: clearing IgnMapSw enables IgnMap again while
        ' PvMapSw stays checked.
        form.IgnMapSw.Checked = False
        Assert.True(form.IgnMap.Enabled)

        ' Power Jet and duty solenoid exclude each other: checking either one clears the other and
        ' disables the other's group.
        form.PowerJetEnable.Checked = True
        Assert.False(form.DutySolenoidEnable.Checked)
        Assert.True(form.GroupBoxPowerJet.Enabled And Not form.GroupBoxDutySol.Enabled)
        form.DutySolenoidEnable.Checked = True
        Assert.False(form.PowerJetEnable.Checked)
        Assert.True(form.GroupBoxDutySol.Enabled And Not form.GroupBoxPowerJet.Enabled)
    End Sub

    Private Shared Function Angles(ByVal form As Form1, ByVal map As Integer) As Decimal()
        ' Returns 60 angles, ordered by TPS column and then point 1 to 20.
        Return (From tps In {1, 2, 3}, point In Enumerable.Range(1, 20)
                Select CType(form.Controls.Find("Ign" & map & "Tps" & tps & "Angle" & point, True).Single(), NumericUpDown).Value).ToArray()
    End Function

    <Fact>
    Public Sub PlusAndMinusShiftEveryAngleOfTheirMapOnly()
        Dim form As Form1 = StartMainForm()
        ' Each tuple is a button, its map number and its step. 3 minus the map number gives the
        ' other map, so 1 gives 2 and 2 gives 1.
        For Each shift In {(form.ButtonPlusIgn1, 1, 0.1D), (form.ButtonMinusIgn1, 1, -0.1D), (form.ButtonPlusIgn2, 2, 0.1D), (form.ButtonMinusIgn2, 2, -0.1D)}
            Dim before As Decimal() = Angles(form, shift.Item2)
            Dim other As Decimal() = Angles(form, 3 - shift.Item2)
            shift.Item1.PerformClick()
            shift.Item1.PerformClick()
            ' Two clicks move each angle by twice the step, for example +0.2. The next tuple's
            ' opposite button undoes this before the next map.
            Assert.Equal(before.Select(Function(a) a + 2 * shift.Item3).ToArray(), Angles(form, shift.Item2))
            Assert.Equal(other, Angles(form, 3 - shift.Item2))
        Next
    End Sub
End Class
