' Shifts whole tables of numbers shown on the form up or down by a fixed step of 0.1 each time a
' button is clicked. Each handler walks three groups of twenty controls. For each control it reads
' the numeric Value, converts it to Double, adds or subtracts the step, and writes the result back
' through the control's Text property. In the handlers shown, the Ign1 controls only move down and
' the Ign2 controls only move up. The handlers share nothing but the controls themselves, no call
' order is required, and every click applies one more step.
Imports System.Timers
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lowers every Ign1 control in the Tps1, Tps2 and Tps3 groups by 0.1 per click. Each line
    ''' reads its own control's Value and writes back to that same control, so the new number
    ''' depends only on that cell's prior value. The lines are therefore independent and could run
    ''' in any order. Clicks accumulate: three clicks move a cell holding 10 to about 9.7.
    ''' </summary>
    Private Sub ButtonMinusIgn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinusIgn1.Click

        ' Visual Basic's implicit conversion turns the Double into a String using the current
        ' culture, so the decimal separator in Text follows the user's regional settings. Because
        ' 0.1 has no exact binary form, the difference can carry small rounding digits instead of
        ' a clean one-decimal figure.
        Ign1Tps1Angle1.Text = Convert.ToDouble(Ign1Tps1Angle1.Value) - 0.1
        Ign1Tps1Angle2.Text = Convert.ToDouble(Ign1Tps1Angle2.Value) - 0.1
        Ign1Tps1Angle3.Text = Convert.ToDouble(Ign1Tps1Angle3.Value) - 0.1
        Ign1Tps1Angle4.Text = Convert.ToDouble(Ign1Tps1Angle4.Value) - 0.1
        Ign1Tps1Angle5.Text = Convert.ToDouble(Ign1Tps1Angle5.Value) - 0.1
        Ign1Tps1Angle6.Text = Convert.ToDouble(Ign1Tps1Angle6.Value) - 0.1
        Ign1Tps1Angle7.Text = Convert.ToDouble(Ign1Tps1Angle7.Value) - 0.1
        Ign1Tps1Angle8.Text = Convert.ToDouble(Ign1Tps1Angle8.Value) - 0.1
        Ign1Tps1Angle9.Text = Convert.ToDouble(Ign1Tps1Angle9.Value) - 0.1
        ' Each group holds twenty cells numbered 1 to 20. The handler names each control directly
        ' instead of looping, so any new cell in a group needs its own line here.
        Ign1Tps1Angle10.Text = Convert.ToDouble(Ign1Tps1Angle10.Value) - 0.1
        Ign1Tps1Angle11.Text = Convert.ToDouble(Ign1Tps1Angle11.Value) - 0.1
        Ign1Tps1Angle12.Text = Convert.ToDouble(Ign1Tps1Angle12.Value) - 0.1
        Ign1Tps1Angle13.Text = Convert.ToDouble(Ign1Tps1Angle13.Value) - 0.1
        Ign1Tps1Angle14.Text = Convert.ToDouble(Ign1Tps1Angle14.Value) - 0.1
        Ign1Tps1Angle15.Text = Convert.ToDouble(Ign1Tps1Angle15.Value) - 0.1
        Ign1Tps1Angle16.Text = Convert.ToDouble(Ign1Tps1Angle16.Value) - 0.1
        Ign1Tps1Angle17.Text = Convert.ToDouble(Ign1Tps1Angle17.Value) - 0.1
        Ign1Tps1Angle18.Text = Convert.ToDouble(Ign1Tps1Angle18.Value) - 0.1
        Ign1Tps1Angle19.Text = Convert.ToDouble(Ign1Tps1Angle19.Value) - 0.1
        Ign1Tps1Angle20.Text = Convert.ToDouble(Ign1Tps1Angle20.Value) - 0.1

        ' Tps2 gets the same step as Tps1. After a click, the spacing between cells within and
        ' across groups is unchanged, and the whole table moves as one block.
        Ign1Tps2Angle1.Text = Convert.ToDouble(Ign1Tps2Angle1.Value) - 0.1
        Ign1Tps2Angle2.Text = Convert.ToDouble(Ign1Tps2Angle2.Value) - 0.1
        Ign1Tps2Angle3.Text = Convert.ToDouble(Ign1Tps2Angle3.Value) - 0.1
        Ign1Tps2Angle4.Text = Convert.ToDouble(Ign1Tps2Angle4.Value) - 0.1
        Ign1Tps2Angle5.Text = Convert.ToDouble(Ign1Tps2Angle5.Value) - 0.1
        Ign1Tps2Angle6.Text = Convert.ToDouble(Ign1Tps2Angle6.Value) - 0.1
        Ign1Tps2Angle7.Text = Convert.ToDouble(Ign1Tps2Angle7.Value) - 0.1
        Ign1Tps2Angle8.Text = Convert.ToDouble(Ign1Tps2Angle8.Value) - 0.1
        Ign1Tps2Angle9.Text = Convert.ToDouble(Ign1Tps2Angle9.Value) - 0.1
        Ign1Tps2Angle10.Text = Convert.ToDouble(Ign1Tps2Angle10.Value) - 0.1
        Ign1Tps2Angle11.Text = Convert.ToDouble(Ign1Tps2Angle11.Value) - 0.1
        Ign1Tps2Angle12.Text = Convert.ToDouble(Ign1Tps2Angle12.Value) - 0.1
        Ign1Tps2Angle13.Text = Convert.ToDouble(Ign1Tps2Angle13.Value) - 0.1
        Ign1Tps2Angle14.Text = Convert.ToDouble(Ign1Tps2Angle14.Value) - 0.1
        Ign1Tps2Angle15.Text = Convert.ToDouble(Ign1Tps2Angle15.Value) - 0.1
        Ign1Tps2Angle16.Text = Convert.ToDouble(Ign1Tps2Angle16.Value) - 0.1
        Ign1Tps2Angle17.Text = Convert.ToDouble(Ign1Tps2Angle17.Value) - 0.1
        Ign1Tps2Angle18.Text = Convert.ToDouble(Ign1Tps2Angle18.Value) - 0.1
        Ign1Tps2Angle19.Text = Convert.ToDouble(Ign1Tps2Angle19.Value) - 0.1
        Ign1Tps2Angle20.Text = Convert.ToDouble(Ign1Tps2Angle20.Value) - 0.1

        ' Tps3 is the last group. After its twentieth line, all sixty Ign1 cells have moved by
        ' exactly the same amount.
        Ign1Tps3Angle1.Text = Convert.ToDouble(Ign1Tps3Angle1.Value) - 0.1
        Ign1Tps3Angle2.Text = Convert.ToDouble(Ign1Tps3Angle2.Value) - 0.1
        Ign1Tps3Angle3.Text = Convert.ToDouble(Ign1Tps3Angle3.Value) - 0.1
        Ign1Tps3Angle4.Text = Convert.ToDouble(Ign1Tps3Angle4.Value) - 0.1
        Ign1Tps3Angle5.Text = Convert.ToDouble(Ign1Tps3Angle5.Value) - 0.1
        Ign1Tps3Angle6.Text = Convert.ToDouble(Ign1Tps3Angle6.Value) - 0.1
        Ign1Tps3Angle7.Text = Convert.ToDouble(Ign1Tps3Angle7.Value) - 0.1
        Ign1Tps3Angle8.Text = Convert.ToDouble(Ign1Tps3Angle8.Value) - 0.1
        Ign1Tps3Angle9.Text = Convert.ToDouble(Ign1Tps3Angle9.Value) - 0.1
        Ign1Tps3Angle10.Text = Convert.ToDouble(Ign1Tps3Angle10.Value) - 0.1
        Ign1Tps3Angle11.Text = Convert.ToDouble(Ign1Tps3Angle11.Value) - 0.1
        Ign1Tps3Angle12.Text = Convert.ToDouble(Ign1Tps3Angle12.Value) - 0.1
        Ign1Tps3Angle13.Text = Convert.ToDouble(Ign1Tps3Angle13.Value) - 0.1
        Ign1Tps3Angle14.Text = Convert.ToDouble(Ign1Tps3Angle14.Value) - 0.1
        Ign1Tps3Angle15.Text = Convert.ToDouble(Ign1Tps3Angle15.Value) - 0.1
        Ign1Tps3Angle16.Text = Convert.ToDouble(Ign1Tps3Angle16.Value) - 0.1
        Ign1Tps3Angle17.Text = Convert.ToDouble(Ign1Tps3Angle17.Value) - 0.1
        Ign1Tps3Angle18.Text = Convert.ToDouble(Ign1Tps3Angle18.Value) - 0.1
        Ign1Tps3Angle19.Text = Convert.ToDouble(Ign1Tps3Angle19.Value) - 0.1
        Ign1Tps3Angle20.Text = Convert.ToDouble(Ign1Tps3Angle20.Value) - 0.1

    End Sub

    ''' <summary>
    ''' Raises every Ign2 control in the three Tps groups by 0.1 per click. It has the same
    ''' structure as the Ign1 handler but uses addition. It touches only Ign2 cells, so Ign1 values
    ''' are left alone, and the Ign1 button does not undo a click made here.
    ''' </summary>
    Private Sub ButtonPlusIgn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlusIgn2.Click

        ' As in the decreasing handler, Value is read and Text is written, so the step applies to
        ' the number the control currently holds. A cell holding 10 ends near 10.1 after one click
        ' and near 10.5 after five.
        Ign2Tps1Angle1.Text = Convert.ToDouble(Ign2Tps1Angle1.Value) + 0.1
        Ign2Tps1Angle2.Text = Convert.ToDouble(Ign2Tps1Angle2.Value) + 0.1
        Ign2Tps1Angle3.Text = Convert.ToDouble(Ign2Tps1Angle3.Value) + 0.1
        Ign2Tps1Angle4.Text = Convert.ToDouble(Ign2Tps1Angle4.Value) + 0.1
        Ign2Tps1Angle5.Text = Convert.ToDouble(Ign2Tps1Angle5.Value) + 0.1
        Ign2Tps1Angle6.Text = Convert.ToDouble(Ign2Tps1Angle6.Value) + 0.1
        Ign2Tps1Angle7.Text = Convert.ToDouble(Ign2Tps1Angle7.Value) + 0.1
        Ign2Tps1Angle8.Text = Convert.ToDouble(Ign2Tps1Angle8.Value) + 0.1
        Ign2Tps1Angle9.Text = Convert.ToDouble(Ign2Tps1Angle9.Value) + 0.1
        Ign2Tps1Angle10.Text = Convert.ToDouble(Ign2Tps1Angle10.Value) + 0.1
        Ign2Tps1Angle11.Text = Convert.ToDouble(Ign2Tps1Angle11.Value) + 0.1
        Ign2Tps1Angle12.Text = Convert.ToDouble(Ign2Tps1Angle12.Value) + 0.1
        Ign2Tps1Angle13.Text = Convert.ToDouble(Ign2Tps1Angle13.Value) + 0.1
        Ign2Tps1Angle14.Text = Convert.ToDouble(Ign2Tps1Angle14.Value) + 0.1
        Ign2Tps1Angle15.Text = Convert.ToDouble(Ign2Tps1Angle15.Value) + 0.1
        Ign2Tps1Angle16.Text = Convert.ToDouble(Ign2Tps1Angle16.Value) + 0.1
        Ign2Tps1Angle17.Text = Convert.ToDouble(Ign2Tps1Angle17.Value) + 0.1
        Ign2Tps1Angle18.Text = Convert.ToDouble(Ign2Tps1Angle18.Value) + 0.1
        Ign2Tps1Angle19.Text = Convert.ToDouble(Ign2Tps1Angle19.Value) + 0.1
        Ign2Tps1Angle20.Text = Convert.ToDouble(Ign2Tps1Angle20.Value) + 0.1

        ' Tps2 cells receive the identical +0.1, which keeps the differences between neighbouring
        ' cells fixed while the table rises.
        Ign2Tps2Angle1.Text = Convert.ToDouble(Ign2Tps2Angle1.Value) + 0.1
        Ign2Tps2Angle2.Text = Convert.ToDouble(Ign2Tps2Angle2.Value) + 0.1
        Ign2Tps2Angle3.Text = Convert.ToDouble(Ign2Tps2Angle3.Value) + 0.1
        Ign2Tps2Angle4.Text = Convert.ToDouble(Ign2Tps2Angle4.Value) + 0.1
        Ign2Tps2Angle5.Text = Convert.ToDouble(Ign2Tps2Angle5.Value) + 0.1
        Ign2Tps2Angle6.Text = Convert.ToDouble(Ign2Tps2Angle6.Value) + 0.1
        Ign2Tps2Angle7.Text = Convert.ToDouble(Ign2Tps2Angle7.Value) + 0.1
        Ign2Tps2Angle8.Text = Convert.ToDouble(Ign2Tps2Angle8.Value) + 0.1
        Ign2Tps2Angle9.Text = Convert.ToDouble(Ign2Tps2Angle9.Value) + 0.1
        Ign2Tps2Angle10.Text = Convert.ToDouble(Ign2Tps2Angle10.Value) + 0.1
        Ign2Tps2Angle11.Text = Convert.ToDouble(Ign2Tps2Angle11.Value) + 0.1
        Ign2Tps2Angle12.Text = Convert.ToDouble(Ign2Tps2Angle12.Value) + 0.1
        Ign2Tps2Angle13.Text = Convert.ToDouble(Ign2Tps2Angle13.Value) + 0.1
        Ign2Tps2Angle14.Text = Convert.ToDouble(Ign2Tps2Angle14.Value) + 0.1
        Ign2Tps2Angle15.Text = Convert.ToDouble(Ign2Tps2Angle15.Value) + 0.1
        Ign2Tps2Angle16.Text = Convert.ToDouble(Ign2Tps2Angle16.Value) + 0.1
        Ign2Tps2Angle17.Text = Convert.ToDouble(Ign2Tps2Angle17.Value) + 0.1
        Ign2Tps2Angle18.Text = Convert.ToDouble(Ign2Tps2Angle18.Value) + 0.1
        Ign2Tps2Angle19.Text = Convert.ToDouble(Ign2Tps2Angle19.Value) + 0.1
        Ign2Tps2Angle20.Text = Convert.ToDouble(Ign2Tps2Angle20.Value) + 0.1

        ' Tps3 finishes the set. Changing the step size or the number of cells means editing every
        ' line in all three groups, because each control is addressed by name rather than through
        ' a collection.
        Ign2Tps3Angle1.Text = Convert.ToDouble(Ign2Tps3Angle1.Value) + 0.1
        Ign2Tps3Angle2.Text = Convert.ToDouble(Ign2Tps3Angle2.Value) + 0.1
        Ign2Tps3Angle3.Text = Convert.ToDouble(Ign2Tps3Angle3.Value) + 0.1
        Ign2Tps3Angle4.Text = Convert.ToDouble(Ign2Tps3Angle4.Value) + 0.1
        Ign2Tps3Angle5.Text = Convert.ToDouble(Ign2Tps3Angle5.Value) + 0.1
        Ign2Tps3Angle6.Text = Convert.ToDouble(Ign2Tps3Angle6.Value) + 0.1
        Ign2Tps3Angle7.Text = Convert.ToDouble(Ign2Tps3Angle7.Value) + 0.1
        Ign2Tps3Angle8.Text = Convert.ToDouble(Ign2Tps3Angle8.Value) + 0.1
        Ign2Tps3Angle9.Text = Convert.ToDouble(Ign2Tps3Angle9.Value) + 0.1
        Ign2Tps3Angle10.Text = Convert.ToDouble(Ign2Tps3Angle10.Value) + 0.1
        Ign2Tps3Angle11.Text = Convert.ToDouble(Ign2Tps3Angle11.Value) + 0.1
        Ign2Tps3Angle12.Text = Convert.ToDouble(Ign2Tps3Angle12.Value) + 0.1
        Ign2Tps3Angle13.Text = Convert.ToDouble(Ign2Tps3Angle13.Value) + 0.1
        Ign2Tps3Angle14.Text = Convert.ToDouble(Ign2Tps3Angle14.Value) + 0.1
        Ign2Tps3Angle15.Text = Convert.ToDouble(Ign2Tps3Angle15.Value) + 0.1
        Ign2Tps3Angle16.Text = Convert.ToDouble(Ign2Tps3Angle16.Value) + 0.1
        Ign2Tps3Angle17.Text = Convert.ToDouble(Ign2Tps3Angle17.Value) + 0.1
        Ign2Tps3Angle18.Text = Convert.ToDouble(Ign2Tps3Angle18.Value) + 0.1
        Ign2Tps3Angle19.Text = Convert.ToDouble(Ign2Tps3Angle19.Value) + 0.1
        ' After this last cell, all sixty Ign2 values have risen by the same 0.1. The handler does
        ' nothing further with the values, such as saving them or sending them elsewhere.
        Ign2Tps3Angle20.Text = Convert.ToDouble(Ign2Tps3Angle20.Value) + 0.1

    End Sub

End Class
