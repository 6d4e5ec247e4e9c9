' Keeps the map-editing controls of this form consistent with the option controls. When a point
' count changes, the matching ignition or Pv map cells are switched on or off. The TPS checkbox
' drives the ignition-map group boxes. Two switch checkboxes lock whole maps. The power-jet and
' duty-solenoid checkboxes are kept mutually exclusive. A button raises every map-1 angle cell by
' 0.1. Each map routine first re-enables every cell it manages and then disables the ones beyond
' the count. Because of that, it depends only on the current control values and can be rerun from
' any handler, in any order. The power-jet and duty-solenoid handlers set each other's Checked
' property, so one change triggers at most one bounce into the other handler before both agree.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Manages the controls representation for the cells in IgnMap2
    Private Sub ManageIgnMap2Controls()

        'Manages the group box name
        If TpsEnable.Checked = True Then
            ' With TPS on, the first two throttle group boxes become editable and all three get
            ' captions. GroupBoxIgn2Tps3 is never enabled or disabled here, only captioned, so its
            ' enabled state is not driven by this checkbox.
            GroupBoxIgn2Tps1.Enabled = True
            GroupBoxIgn2Tps2.Enabled = True
            GroupBoxIgn2Tps1.Text = "TPS 0-33%"
            GroupBoxIgn2Tps2.Text = "TPS 66%"
            GroupBoxIgn2Tps3.Text = "TPS 100%"

        Else
            ' With TPS off, boxes 1 and 2 are disabled as containers. Their cells keep whatever
            ' Enabled value the code below gives them, but in Windows Forms a disabled container
            ' makes its children unusable regardless. Only the third box stays editable with the
            ' checkbox off.
            GroupBoxIgn2Tps1.Enabled = False
            GroupBoxIgn2Tps2.Enabled = False
            GroupBoxIgn2Tps1.Text = ""
            GroupBoxIgn2Tps2.Text = ""
            GroupBoxIgn2Tps3.Text = ""

        End If


        ' Every managed cell, columns 5 to 20 of all three rows for both rpm and angle, is turned
        ' back on first. Without this, raising the point count would leave cells disabled from an
        ' earlier, lower count. Columns 1 to 4 are not touched by this method at all.
        Ign2Tps1Rpm5.Enabled = True
        Ign2Tps1Rpm6.Enabled = True
        Ign2Tps1Rpm7.Enabled = True
        Ign2Tps1Rpm8.Enabled = True
        Ign2Tps1Rpm9.Enabled = True
        Ign2Tps1Rpm10.Enabled = True
        Ign2Tps1Rpm11.Enabled = True
        Ign2Tps1Rpm12.Enabled = True
        Ign2Tps1Rpm13.Enabled = True
        Ign2Tps1Rpm14.Enabled = True
        Ign2Tps1Rpm15.Enabled = True
        Ign2Tps1Rpm16.Enabled = True
        Ign2Tps1Rpm17.Enabled = True
        Ign2Tps1Rpm18.Enabled = True
        Ign2Tps1Rpm19.Enabled = True
        Ign2Tps1Rpm20.Enabled = True

        Ign2Tps2Rpm5.Enabled = True
        Ign2Tps2Rpm6.Enabled = True
        Ign2Tps2Rpm7.Enabled = True
        Ign2Tps2Rpm8.Enabled = True
        Ign2Tps2Rpm9.Enabled = True
        Ign2Tps2Rpm10.Enabled = True
        Ign2Tps2Rpm11.Enabled = True
        Ign2Tps2Rpm12.Enabled = True
        Ign2Tps2Rpm13.Enabled = True
        Ign2Tps2Rpm14.Enabled = True
        Ign2Tps2Rpm15.Enabled = True
        Ign2Tps2Rpm16.Enabled = True
        Ign2Tps2Rpm17.Enabled = True
        Ign2Tps2Rpm18.Enabled = True
        Ign2Tps2Rpm19.Enabled = True
        Ign2Tps2Rpm20.Enabled = True

        Ign2Tps3Rpm5.Enabled = True
        Ign2Tps3Rpm6.Enabled = True
        Ign2Tps3Rpm7.Enabled = True
        Ign2Tps3Rpm8.Enabled = True
        Ign2Tps3Rpm9.Enabled = True
        Ign2Tps3Rpm10.Enabled = True
        Ign2Tps3Rpm11.Enabled = True
        Ign2Tps3Rpm12.Enabled = True
        Ign2Tps3Rpm13.Enabled = True
        Ign2Tps3Rpm14.Enabled = True
        Ign2Tps3Rpm15.Enabled = True
        Ign2Tps3Rpm16.Enabled = True
        Ign2Tps3Rpm17.Enabled = True
        Ign2Tps3Rpm18.Enabled = True
        Ign2Tps3Rpm19.Enabled = True
        Ign2Tps3Rpm20.Enabled = True

        Ign2Tps1Angle5.Enabled = True
        Ign2Tps1Angle6.Enabled = True
        Ign2Tps1Angle7.Enabled = True
        Ign2Tps1Angle8.Enabled = True
        Ign2Tps1Angle9.Enabled = True
        Ign2Tps1Angle10.Enabled = True
        Ign2Tps1Angle11.Enabled = True
        Ign2Tps1Angle12.Enabled = True
        Ign2Tps1Angle13.Enabled = True
        Ign2Tps1Angle14.Enabled = True
        Ign2Tps1Angle15.Enabled = True
        Ign2Tps1Angle16.Enabled = True
        Ign2Tps1Angle17.Enabled = True
        Ign2Tps1Angle18.Enabled = True
        Ign2Tps1Angle19.Enabled = True
        Ign2Tps1Angle20.Enabled = True

        Ign2Tps2Angle5.Enabled = True
        Ign2Tps2Angle6.Enabled = True
        Ign2Tps2Angle7.Enabled = True
        Ign2Tps2Angle8.Enabled = True
        Ign2Tps2Angle9.Enabled = True
        Ign2Tps2Angle10.Enabled = True
        Ign2Tps2Angle11.Enabled = True
        Ign2Tps2Angle12.Enabled = True
        Ign2Tps2Angle13.Enabled = True
        Ign2Tps2Angle14.Enabled = True
        Ign2Tps2Angle15.Enabled = True
        Ign2Tps2Angle16.Enabled = True
        Ign2Tps2Angle17.Enabled = True
        Ign2Tps2Angle18.Enabled = True
        Ign2Tps2Angle19.Enabled = True
        Ign2Tps2Angle20.Enabled = True

        Ign2Tps3Angle5.Enabled = True
        Ign2Tps3Angle6.Enabled = True
        Ign2Tps3Angle7.Enabled = True
        Ign2Tps3Angle8.Enabled = True
        Ign2Tps3Angle9.Enabled = True
        Ign2Tps3Angle10.Enabled = True
        Ign2Tps3Angle11.Enabled = True
        Ign2Tps3Angle12.Enabled = True
        Ign2Tps3Angle13.Enabled = True
        Ign2Tps3Angle14.Enabled = True
        Ign2Tps3Angle15.Enabled = True
        Ign2Tps3Angle16.Enabled = True
        Ign2Tps3Angle17.Enabled = True
        Ign2Tps3Angle18.Enabled = True
        Ign2Tps3Angle19.Enabled = True
        Ign2Tps3Angle20.Enabled = True

        ' The checks run from 20 downward and are not exclusive, so every threshold the count
        ' falls below disables its column. For example, with Value 12 the tests for 20 through 13
        ' all pass and columns 13 to 20 are disabled in all six rows, while the test for 12 and
        ' lower fail, leaving columns 1 to 12 enabled. A Value of 20 or more disables nothing.
        If IgnMap2Points.Value < 20 Then
            Ign2Tps1Rpm20.Enabled = False
            Ign2Tps2Rpm20.Enabled = False
            Ign2Tps3Rpm20.Enabled = False
            Ign2Tps1Angle20.Enabled = False
            Ign2Tps2Angle20.Enabled = False
            Ign2Tps3Angle20.Enabled = False
        End If

        If IgnMap2Points.Value < 19 Then
            Ign2Tps1Rpm19.Enabled = False
            Ign2Tps2Rpm19.Enabled = False
            Ign2Tps3Rpm19.Enabled = False
            Ign2Tps1Angle19.Enabled = False
            Ign2Tps2Angle19.Enabled = False
            Ign2Tps3Angle19.Enabled = False
        End If

        If IgnMap2Points.Value < 18 Then
            Ign2Tps1Rpm18.Enabled = False
            Ign2Tps2Rpm18.Enabled = False
            Ign2Tps3Rpm18.Enabled = False
            Ign2Tps1Angle18.Enabled = False
            Ign2Tps2Angle18.Enabled = False
            Ign2Tps3Angle18.Enabled = False
        End If

        If IgnMap2Points.Value < 17 Then
            Ign2Tps1Rpm17.Enabled = False
            Ign2Tps2Rpm17.Enabled = False
            Ign2Tps3Rpm17.Enabled = False
            Ign2Tps1Angle17.Enabled = False
            Ign2Tps2Angle17.Enabled = False
            Ign2Tps3Angle17.Enabled = False
        End If

        If IgnMap2Points.Value < 16 Then
            Ign2Tps1Rpm16.Enabled = False
            Ign2Tps2Rpm16.Enabled = False
            Ign2Tps3Rpm16.Enabled = False
            Ign2Tps1Angle16.Enabled = False
            Ign2Tps2Angle16.Enabled = False
            Ign2Tps3Angle16.Enabled = False
        End If

        If IgnMap2Points.Value < 15 Then
            Ign2Tps1Rpm15.Enabled = False
            Ign2Tps2Rpm15.Enabled = False
            Ign2Tps3Rpm15.Enabled = False
            Ign2Tps1Angle15.Enabled = False
            Ign2Tps2Angle15.Enabled = False
            Ign2Tps3Angle15.Enabled = False
        End If

        If IgnMap2Points.Value < 14 Then
            Ign2Tps1Rpm14.Enabled = False
            Ign2Tps2Rpm14.Enabled = False
            Ign2Tps3Rpm14.Enabled = False
            Ign2Tps1Angle14.Enabled = False
            Ign2Tps2Angle14.Enabled = False
            Ign2Tps3Angle14.Enabled = False
        End If

        If IgnMap2Points.Value < 13 Then
            Ign2Tps1Rpm13.Enabled = False
            Ign2Tps2Rpm13.Enabled = False
            Ign2Tps3Rpm13.Enabled = False
            Ign2Tps1Angle13.Enabled = False
            Ign2Tps2Angle13.Enabled = False
            Ign2Tps3Angle13.Enabled = False
        End If

        If IgnMap2Points.Value < 12 Then
            Ign2Tps1Rpm12.Enabled = False
            Ign2Tps2Rpm12.Enabled = False
            Ign2Tps3Rpm12.Enabled = False
            Ign2Tps1Angle12.Enabled = False
            Ign2Tps2Angle12.Enabled = False
            Ign2Tps3Angle12.Enabled = False
        End If

        If IgnMap2Points.Value < 11 Then
            Ign2Tps1Rpm11.Enabled = False
            Ign2Tps2Rpm11.Enabled = False
            Ign2Tps3Rpm11.Enabled = False
            Ign2Tps1Angle11.Enabled = False
            Ign2Tps2Angle11.Enabled = False
            Ign2Tps3Angle11.Enabled = False
        End If

        If IgnMap2Points.Value < 10 Then
            Ign2Tps1Rpm10.Enabled = False
            Ign2Tps2Rpm10.Enabled = False
            Ign2Tps3Rpm10.Enabled = False
            Ign2Tps1Angle10.Enabled = False
            Ign2Tps2Angle10.Enabled = False
            Ign2Tps3Angle10.Enabled = False
        End If

        If IgnMap2Points.Value < 9 Then
            Ign2Tps1Rpm9.Enabled = False
            Ign2Tps2Rpm9.Enabled = False
            Ign2Tps3Rpm9.Enabled = False
            Ign2Tps1Angle9.Enabled = False
            Ign2Tps2Angle9.Enabled = False
            Ign2Tps3Angle9.Enabled = False
        End If

        If IgnMap2Points.Value < 8 Then
            Ign2Tps1Rpm8.Enabled = False
            Ign2Tps2Rpm8.Enabled = False
            Ign2Tps3Rpm8.Enabled = False
            Ign2Tps1Angle8.Enabled = False
            Ign2Tps2Angle8.Enabled = False
            Ign2Tps3Angle8.Enabled = False
        End If

        If IgnMap2Points.Value < 7 Then
            Ign2Tps1Rpm7.Enabled = False
            Ign2Tps2Rpm7.Enabled = False
            Ign2Tps3Rpm7.Enabled = False
            Ign2Tps1Angle7.Enabled = False
            Ign2Tps2Angle7.Enabled = False
            Ign2Tps3Angle7.Enabled = False
        End If

        If IgnMap2Points.Value < 6 Then
            Ign2Tps1Rpm6.Enabled = False
            Ign2Tps2Rpm6.Enabled = False
            Ign2Tps3Rpm6.Enabled = False
            Ign2Tps1Angle6.Enabled = False
            Ign2Tps2Angle6.Enabled = False
            Ign2Tps3Angle6.Enabled = False
        End If

        ' This is the lowest threshold, so with a count of 4 or less columns 5 to 20 are all
        ' disabled and only columns 1 to 4 remain in their earlier state.
        If IgnMap2Points.Value < 5 Then
            Ign2Tps1Rpm5.Enabled = False
            Ign2Tps2Rpm5.Enabled = False
            Ign2Tps3Rpm5.Enabled = False
            Ign2Tps1Angle5.Enabled = False
            Ign2Tps2Angle5.Enabled = False
            Ign2Tps3Angle5.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Any change to the map-1 point count reruns ManageIgnMap1Controls, which reads the controls
    ''' itself. The sender and event arguments are not used.
    ''' </summary>
    Private Sub IgnMap1Points_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IgnMap1Points.ValueChanged

        ManageIgnMap1Controls()

    End Sub

    ''' <summary>
    ''' Map 2 is handled by the routine above. Since that routine rebuilds the full enabled state
    ''' from the current count, this handler firing repeatedly or during form loading does no harm
    ''' to the result.
    ''' </summary>
    Private Sub IgnMap2Points_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IgnMap2Points.ValueChanged
        ManageIgnMap2Controls()
    End Sub

    ''' <summary>
    ''' The switch and the map are kept opposite: checking IgnMapSw locks IgnMap and unchecking it
    ''' unlocks it. This is equivalent to setting IgnMap.Enabled to the negation of the checkbox.
    ''' </summary>
    Private Sub IgnMapSw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IgnMapSw.CheckedChanged
        If IgnMapSw.Checked = True Then
            IgnMap.Enabled = False
        Else
            IgnMap.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same inverse rule for the Pv map: PvMap is editable only while PvMapSw is unchecked.
    ''' </summary>
    Private Sub PvMapSw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PvMapSw.CheckedChanged
        If PvMapSw.Checked = True Then
            PvMap.Enabled = False
        Else
            PvMap.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same enable-then-disable pattern as the ignition map, on an eight-column table. Columns 3 to
    ''' 8 are reset and columns 1 and 2 are never touched. For example, Value 5 fails the tests for
    ''' 5, 4 and 3 but passes those for 8, 7 and 6, so only columns 6 to 8 end up disabled.
    ''' </summary>
    Private Sub PvMap1Points_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PvMap1Points.ValueChanged

        Pv1Rpm3.Enabled = True
        Pv1Rpm4.Enabled = True
        Pv1Rpm5.Enabled = True
        Pv1Rpm6.Enabled = True
        Pv1Rpm7.Enabled = True
        Pv1Rpm8.Enabled = True

        Pv1Angle3.Enabled = True
        Pv1Angle4.Enabled = True
        Pv1Angle5.Enabled = True
        Pv1Angle6.Enabled = True
        Pv1Angle7.Enabled = True
        Pv1Angle8.Enabled = True

        ' Checks are cumulative from the top down, so a count of 2 or less disables columns 3 to 8
        ' of both rows.
        If PvMap1Points.Value < 8 Then
            Pv1Rpm8.Enabled = False
            Pv1Angle8.Enabled = False
        End If

        If PvMap1Points.Value < 7 Then
            Pv1Rpm7.Enabled = False
            Pv1Angle7.Enabled = False
        End If

        If PvMap1Points.Value < 6 Then
            Pv1Rpm6.Enabled = False
            Pv1Angle6.Enabled = False
        End If

        If PvMap1Points.Value < 5 Then
            Pv1Rpm5.Enabled = False
            Pv1Angle5.Enabled = False
        End If

        If PvMap1Points.Value < 4 Then
            Pv1Rpm4.Enabled = False
            Pv1Angle4.Enabled = False
        End If

        If PvMap1Points.Value < 3 Then
            Pv1Rpm3.Enabled = False
            Pv1Angle3.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The second Pv map follows the identical rule, independently of the first. It reads only
    ''' PvMap2Points and only touches Pv2 cells, so the two maps can hold different point counts.
    ''' </summary>
    Private Sub PvMap2Points_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PvMap2Points.ValueChanged
        Pv2Rpm3.Enabled = True
        Pv2Rpm4.Enabled = True
        Pv2Rpm5.Enabled = True
        Pv2Rpm6.Enabled = True
        Pv2Rpm7.Enabled = True
        Pv2Rpm8.Enabled = True

        Pv2Angle3.Enabled = True
        Pv2Angle4.Enabled = True
        Pv2Angle5.Enabled = True
        Pv2Angle6.Enabled = True
        Pv2Angle7.Enabled = True
        Pv2Angle8.Enabled = True

        ' Example: Value 3 passes the tests for 8 through 4 and disables columns 4 to 8, leaving
        ' columns 1 to 3 editable.
        If PvMap2Points.Value < 8 Then
            Pv2Rpm8.Enabled = False
            Pv2Angle8.Enabled = False
        End If

        If PvMap2Points.Value < 7 Then
            Pv2Rpm7.Enabled = False
            Pv2Angle7.Enabled = False
        End If

        If PvMap2Points.Value < 6 Then
            Pv2Rpm6.Enabled = False
            Pv2Angle6.Enabled = False
        End If

        If PvMap2Points.Value < 5 Then
            Pv2Rpm5.Enabled = False
            Pv2Angle5.Enabled = False
        End If

        If PvMap2Points.Value < 4 Then
            Pv2Rpm4.Enabled = False
            Pv2Angle4.Enabled = False
        End If

        If PvMap2Points.Value < 3 Then
            Pv2Rpm3.Enabled = False
            Pv2Angle3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The TPS checkbox affects the group boxes of both ignition maps, so both map routines are
    ''' rerun. ManageIgnMap2Controls only reads controls, so calling it after ManageIgnMap1Controls
    ''' does not depend on anything the first call sets.
    ''' </summary>
    Private Sub TpsEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TpsEnable.CheckedChanged
        ManageIgnMap1Controls()
        ManageIgnMap2Controls()
    End Sub

    ''' <summary>
    ''' Power jet and duty solenoid are kept mutually exclusive. Checking power jet unchecks the
    ''' duty solenoid, which fires the duty-solenoid handler. That handler then finds PowerJetEnable
    ''' already checked, so setting it again raises no further event and both group boxes end in the
    ''' same state.
    ''' </summary>
    Private Sub PowerJetEnable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerJetEnable.CheckedChanged

        ' The group boxes follow the checkbox states, so only the selected feature's settings are
        ' editable.
        If PowerJetEnable.Checked = True Then
            GroupBoxPowerJet.Enabled = True
            GroupBoxDutySol.Enabled = False
            DutySolenoidEnable.Checked = False
        Else
            GroupBoxPowerJet.Enabled = False
            GroupBoxDutySol.Enabled = True
            DutySolenoidEnable.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' This mirrors the power-jet handler, so whichever checkbox the user toggles, exactly one of
    ''' the two ends up checked. For example, unchecking the duty solenoid checks power jet. The
    ''' power-jet handler then sets DutySolenoidEnable to False, which is already its value, so the
    ''' exchange stops there.
    ''' </summary>
    Private Sub DutySolenoidEnable_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DutySolenoidEnable.CheckedChanged
        If DutySolenoidEnable.Checked = True Then
            PowerJetEnable.Checked = False
            GroupBoxPowerJet.Enabled = False
            GroupBoxDutySol.Enabled = True
        Else
            PowerJetEnable.Checked = True
            GroupBoxPowerJet.Enabled = True
            GroupBoxDutySol.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Adds 0.1 to all 60 angle cells of ignition map 1 (three throttle rows of 20). This applies
    ''' whatever the point count is and whether or not a cell is enabled, so cells beyond the active
    ''' count shift too.
    ''' </summary>
    Private Sub ButtonPlusIgn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlusIgn1.Click

        ' Value is widened to Double, 0.1 is added, and the Double is implicitly turned into a
        ' string for Text. The sum can carry binary rounding, for instance 0.1 plus 0.2 is not
        ' exactly 0.3 as a Double. How that text turns back into Value, including rounding and any
        ' limits, is left to the control.
        Ign1Tps1Angle1.Text = Convert.ToDouble(Ign1Tps1Angle1.Value) + 0.1
        Ign1Tps1Angle2.Text = Convert.ToDouble(Ign1Tps1Angle2.Value) + 0.1
        Ign1Tps1Angle3.Text = Convert.ToDouble(Ign1Tps1Angle3.Value) + 0.1
        Ign1Tps1Angle4.Text = Convert.ToDouble(Ign1Tps1Angle4.Value) + 0.1
        Ign1Tps1Angle5.Text = Convert.ToDouble(Ign1Tps1Angle5.Value) + 0.1
        Ign1Tps1Angle6.Text = Convert.ToDouble(Ign1Tps1Angle6.Value) + 0.1
        Ign1Tps1Angle7.Text = Convert.ToDouble(Ign1Tps1Angle7.Value) + 0.1
        Ign1Tps1Angle8.Text = Convert.ToDouble(Ign1Tps1Angle8.Value) + 0.1
        Ign1Tps1Angle9.Text = Convert.ToDouble(Ign1Tps1Angle9.Value) + 0.1
        Ign1Tps1Angle10.Text = Convert.ToDouble(Ign1Tps1Angle10.Value) + 0.1
        Ign1Tps1Angle11.Text = Convert.ToDouble(Ign1Tps1Angle11.Value) + 0.1
        Ign1Tps1Angle12.Text = Convert.ToDouble(Ign1Tps1Angle12.Value) + 0.1
        Ign1Tps1Angle13.Text = Convert.ToDouble(Ign1Tps1Angle13.Value) + 0.1
        Ign1Tps1Angle14.Text = Convert.ToDouble(Ign1Tps1Angle14.Value) + 0.1
        Ign1Tps1Angle15.Text = Convert.ToDouble(Ign1Tps1Angle15.Value) + 0.1
        Ign1Tps1Angle16.Text = Convert.ToDouble(Ign1Tps1Angle16.Value) + 0.1
        Ign1Tps1Angle17.Text = Convert.ToDouble(Ign1Tps1Angle17.Value) + 0.1
        Ign1Tps1Angle18.Text = Convert.ToDouble(Ign1Tps1Angle18.Value) + 0.1
        Ign1Tps1Angle19.Text = Convert.ToDouble(Ign1Tps1Angle19.Value) + 0.1
        Ign1Tps1Angle20.Text = Convert.ToDouble(Ign1Tps1Angle20.Value) + 0.1

        ' The second throttle row gets the same single step. Each click moves every cell by one
        ' step, so ten clicks move a cell at 10.0 to about 11.0.
        Ign1Tps2Angle1.Text = Convert.ToDouble(Ign1Tps2Angle1.Value) + 0.1
        Ign1Tps2Angle2.Text = Convert.ToDouble(Ign1Tps2Angle2.Value) + 0.1
        Ign1Tps2Angle3.Text = Convert.ToDouble(Ign1Tps2Angle3.Value) + 0.1
        Ign1Tps2Angle4.Text = Convert.ToDouble(Ign1Tps2Angle4.Value) + 0.1
        Ign1Tps2Angle5.Text = Convert.ToDouble(Ign1Tps2Angle5.Value) + 0.1
        Ign1Tps2Angle6.Text = Convert.ToDouble(Ign1Tps2Angle6.Value) + 0.1
        Ign1Tps2Angle7.Text = Convert.ToDouble(Ign1Tps2Angle7.Value) + 0.1
        Ign1Tps2Angle8.Text = Convert.ToDouble(Ign1Tps2Angle8.Value) + 0.1
        Ign1Tps2Angle9.Text = Convert.ToDouble(Ign1Tps2Angle9.Value) + 0.1
        Ign1Tps2Angle10.Text = Convert.ToDouble(Ign1Tps2Angle10.Value) + 0.1
        Ign1Tps2Angle11.Text = Convert.ToDouble(Ign1Tps2Angle11.Value) + 0.1
        Ign1Tps2Angle12.Text = Convert.ToDouble(Ign1Tps2Angle12.Value) + 0.1
        Ign1Tps2Angle13.Text = Convert.ToDouble(Ign1Tps2Angle13.Value) + 0.1
        Ign1Tps2Angle14.Text = Convert.ToDouble(Ign1Tps2Angle14.Value) + 0.1
        Ign1Tps2Angle15.Text = Convert.ToDouble(Ign1Tps2Angle15.Value) + 0.1
        Ign1Tps2Angle16.Text = Convert.ToDouble(Ign1Tps2Angle16.Value) + 0.1
        Ign1Tps2Angle17.Text = Convert.ToDouble(Ign1Tps2Angle17.Value) + 0.1
        Ign1Tps2Angle18.Text = Convert.ToDouble(Ign1Tps2Angle18.Value) + 0.1
        Ign1Tps2Angle19.Text = Convert.ToDouble(Ign1Tps2Angle19.Value) + 0.1
        Ign1Tps2Angle20.Text = Convert.ToDouble(Ign1Tps2Angle20.Value) + 0.1

        ' The third row completes the table. Cells are updated one after another, so the table is
        ' only uniformly shifted once the handler reaches this last block.
        Ign1Tps3Angle1.Text = Convert.ToDouble(Ign1Tps3Angle1.Value) + 0.1
        Ign1Tps3Angle2.Text = Convert.ToDouble(Ign1Tps3Angle2.Value) + 0.1
        Ign1Tps3Angle3.Text = Convert.ToDouble(Ign1Tps3Angle3.Value) + 0.1
        Ign1Tps3Angle4.Text = Convert.ToDouble(Ign1Tps3Angle4.Value) + 0.1
        Ign1Tps3Angle5.Text = Convert.ToDouble(Ign1Tps3Angle5.Value) + 0.1
        Ign1Tps3Angle6.Text = Convert.ToDouble(Ign1Tps3Angle6.Value) + 0.1
        Ign1Tps3Angle7.Text = Convert.ToDouble(Ign1Tps3Angle7.Value) + 0.1
        Ign1Tps3Angle8.Text = Convert.ToDouble(Ign1Tps3Angle8.Value) + 0.1
        Ign1Tps3Angle9.Text = Convert.ToDouble(Ign1Tps3Angle9.Value) + 0.1
        Ign1Tps3Angle10.Text = Convert.ToDouble(Ign1Tps3Angle10.Value) + 0.1
        Ign1Tps3Angle11.Text = Convert.ToDouble(Ign1Tps3Angle11.Value) + 0.1
        Ign1Tps3Angle12.Text = Convert.ToDouble(Ign1Tps3Angle12.Value) + 0.1
        Ign1Tps3Angle13.Text = Convert.ToDouble(Ign1Tps3Angle13.Value) + 0.1
        Ign1Tps3Angle14.Text = Convert.ToDouble(Ign1Tps3Angle14.Value) + 0.1
        Ign1Tps3Angle15.Text = Convert.ToDouble(Ign1Tps3Angle15.Value) + 0.1
        Ign1Tps3Angle16.Text = Convert.ToDouble(Ign1Tps3Angle16.Value) + 0.1
        Ign1Tps3Angle17.Text = Convert.ToDouble(Ign1Tps3Angle17.Value) + 0.1
        Ign1Tps3Angle18.Text = Convert.ToDouble(Ign1Tps3Angle18.Value) + 0.1
        Ign1Tps3Angle19.Text = Convert.ToDouble(Ign1Tps3Angle19.Value) + 0.1
        Ign1Tps3Angle20.Text = Convert.ToDouble(Ign1Tps3Angle20.Value) + 0.1

    End Sub



End Class
