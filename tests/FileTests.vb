''' <summary>
''' Round-trips every NumericUpDown and CheckBox setting through the text record:
''' CollectData_pdcivj23 builds avrDataString from the controls, and ShowDataString_pdcivj23 puts it
''' back. It also checks the device field, the error flag for a missing tag, and a typed edit made
''' after a record is opened.
''' </summary>
Public Class FileTests

    ''' <summary>
    ''' Walks the control tree depth first and yields each control's settings before the control
    ''' itself, keeping only NumericUpDown and CheckBox.
    ''' </summary>
    Private Shared Function Settings(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) Settings(c).Concat(
            If(TypeOf c Is NumericUpDown OrElse TypeOf c Is CheckBox, {c}, New Control() {})))
    End Function

    Private Shared Function Shown(ByVal form As Form1) As Dictionary(Of String, String)
        ' Keys by control name, so ToDictionary throws if two settings share a name.
        Return Settings(form).ToDictionary(Function(c) c.Name, Function(c) If(TypeOf c Is CheckBox, CType(c, CheckBox).Checked.ToString(), CType(c, NumericUpDown).Value.ToString()))
    End Function

    Private Shared Sub ChangeAll(ByVal form As Form1)
        For Each n As NumericUpDown In Settings(form).OfType(Of NumericUpDown)()
            ' Moves each box to three quarters of its range, rounded to its increment. For
            ' example, with minimum 0, maximum 20 and increment 0.5, 15 / 0.5 = 30, giving 15.
            n.Value = Math.Round((n.Minimum + (n.Maximum - n.Minimum) * 0.75D) / n.Increment) * n.Increment
        Next
        ' Only these five boxes are flipped. DutySolenoidEnable is left alone, and MapTests shows
        ' that checking it clears PowerJetEnable.
        For Each box As CheckBox In {form.TpsEnable, form.PowerJetEnable, form.IgnMapSw, form.PvMapSw, form.DynamicTps}
            box.Checked = Not box.Checked
        Next
    End Sub

    <Fact>
    Public Sub SavedRecordOpensBackIntoEveryControl()
        Dim form As Form1 = StartMainForm()
        ChangeAll(form)
        Dim saved As Dictionary(Of String, String) = Shown(form)
        CollectData_pdcivj23()
        Dim record As String = avrDataString
        Assert.StartsWith("00:", record)
        Assert.Contains("31: ", record)

        ' StartMainForm disposes the first form, so the record must fill a fresh form whose
        ' controls are at their defaults.
        form = StartMainForm()
        avrDataString = record
        ShowDataString_pdcivj23()
        Assert.Equal(saved, Shown(form))
    End Sub

    <Fact>
    Public Sub OpenChecksTheDeviceAndFlagsABrokenRecord()
        StartMainForm()
        CollectData_pdcivj23()
        Dim record As String = avrDataString
        Dim position As UInteger = GetDataPosition(record, "01:", 0)
        Assert.Equal("PDCI-VJ23", record.Substring(position, GetDataLength(record, position)))

        Dim other As String = record.Replace("PDCI-VJ23", "PDCI-24V")
        position = GetDataPosition(other, "01:", 0)
        Assert.Equal("PDCI-24V", other.Substring(position, GetDataLength(other, position)))

        ' Reset first so the assertion sees only the flag set by this lookup for a missing "1c:"
        ' tag.
        dataError = 0
        GetDataPosition(record.Replace("1c:", "xx:"), "1c:", 0)
        Assert.Equal(1, dataError)
    End Sub

    <Fact>
    Public Sub AOneKeystrokeEditAfterOpenIsTakenOnLeavingTheBox()
        Dim form As Form1 = StartMainForm()
        form.IgnMap1Points.Value = 14
        CollectData_pdcivj23()
        ' The changed value 10 is overwritten when the record saved with 14 is shown again, so
        ' point 6 is enabled.
        form.IgnMap1Points.Value = 10
        ShowDataString_pdcivj23()
        Assert.True(form.Ign1Tps3Rpm6.Enabled)

        form.IgnMap1Points.Focus()
        ' Types into the NumericUpDown's inner TextBox. The value is taken only when focus leaves
        ' the box, and that needs the form to be shown.
        form.IgnMap1Points.Controls.OfType(Of TextBox).Single().Text = "5"
        form.ButtonPlusIgn1.Focus()
        Assert.Equal(5D, form.IgnMap1Points.Value)
        Assert.False(form.Ign1Tps3Rpm6.Enabled)
    End Sub
End Class
