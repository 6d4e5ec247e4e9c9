' Lowers every cell of three 20-cell ignition angle rows by 0.1 in one click: each control's Value
' is converted to Double, reduced by 0.1 and written back through its Text property. Option Strict
' Off is what lets the Double result go into the String Text property without an explicit
' conversion, and that implicit conversion formats the number with the current culture. Each cell
' reads only its own value and no cell depends on another, so the rows and cells could be handled
' in any order.
Option Strict Off

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'dodaten program ign2
    Private Sub ButtonMinusIgn2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMinusIgn2.Click
        ' Value is read rather than Text, so the arithmetic starts from the control's numeric
        ' value; for example a cell holding 12.5 becomes 12.5 - 0.1 = 12.4, which is then written
        ' as the text 12.4.
        Ign2Tps1Angle1.Text = Convert.ToDouble(Ign2Tps1Angle1.Value) - 0.1
        Ign2Tps1Angle2.Text = Convert.ToDouble(Ign2Tps1Angle2.Value) - 0.1
        Ign2Tps1Angle3.Text = Convert.ToDouble(Ign2Tps1Angle3.Value) - 0.1
        Ign2Tps1Angle4.Text = Convert.ToDouble(Ign2Tps1Angle4.Value) - 0.1
        Ign2Tps1Angle5.Text = Convert.ToDouble(Ign2Tps1Angle5.Value) - 0.1
        Ign2Tps1Angle6.Text = Convert.ToDouble(Ign2Tps1Angle6.Value) - 0.1
        Ign2Tps1Angle7.Text = Convert.ToDouble(Ign2Tps1Angle7.Value) - 0.1
        Ign2Tps1Angle8.Text = Convert.ToDouble(Ign2Tps1Angle8.Value) - 0.1
        Ign2Tps1Angle9.Text = Convert.ToDouble(Ign2Tps1Angle9.Value) - 0.1
        Ign2Tps1Angle10.Text = Convert.ToDouble(Ign2Tps1Angle10.Value) - 0.1
        Ign2Tps1Angle11.Text = Convert.ToDouble(Ign2Tps1Angle11.Value) - 0.1
        Ign2Tps1Angle12.Text = Convert.ToDouble(Ign2Tps1Angle12.Value) - 0.1
        Ign2Tps1Angle13.Text = Convert.ToDouble(Ign2Tps1Angle13.Value) - 0.1
        Ign2Tps1Angle14.Text = Convert.ToDouble(Ign2Tps1Angle14.Value) - 0.1
        Ign2Tps1Angle15.Text = Convert.ToDouble(Ign2Tps1Angle15.Value) - 0.1
        Ign2Tps1Angle16.Text = Convert.ToDouble(Ign2Tps1Angle16.Value) - 0.1
        Ign2Tps1Angle17.Text = Convert.ToDouble(Ign2Tps1Angle17.Value) - 0.1
        Ign2Tps1Angle18.Text = Convert.ToDouble(Ign2Tps1Angle18.Value) - 0.1
        Ign2Tps1Angle19.Text = Convert.ToDouble(Ign2Tps1Angle19.Value) - 0.1
        ' Last cell of the first row; the next two blocks repeat the same step for the Tps2 and
        ' Tps3 rows, each also numbered 1 to 20.
        Ign2Tps1Angle20.Text = Convert.ToDouble(Ign2Tps1Angle20.Value) - 0.1
        'da tabela ign2-tps2
        Ign2Tps2Angle1.Text = Convert.ToDouble(Ign2Tps2Angle1.Value) - 0.1
        ' Second row, continuing from its cell 1 just above, with the same read, subtract 0.1 and
        ' write-back pattern.
        Ign2Tps2Angle2.Text = Convert.ToDouble(Ign2Tps2Angle2.Value) - 0.1
        Ign2Tps2Angle3.Text = Convert.ToDouble(Ign2Tps2Angle3.Value) - 0.1
        Ign2Tps2Angle4.Text = Convert.ToDouble(Ign2Tps2Angle4.Value) - 0.1
        Ign2Tps2Angle5.Text = Convert.ToDouble(Ign2Tps2Angle5.Value) - 0.1
        Ign2Tps2Angle6.Text = Convert.ToDouble(Ign2Tps2Angle6.Value) - 0.1
        Ign2Tps2Angle7.Text = Convert.ToDouble(Ign2Tps2Angle7.Value) - 0.1
        Ign2Tps2Angle8.Text = Convert.ToDouble(Ign2Tps2Angle8.Value) - 0.1
        Ign2Tps2Angle9.Text = Convert.ToDouble(Ign2Tps2Angle9.Value) - 0.1
        Ign2Tps2Angle10.Text = Convert.ToDouble(Ign2Tps2Angle10.Value) - 0.1
        Ign2Tps2Angle11.Text = Convert.ToDouble(Ign2Tps2Angle11.Value) - 0.1
        Ign2Tps2Angle12.Text = Convert.ToDouble(Ign2Tps2Angle12.Value) - 0.1
        Ign2Tps2Angle13.Text = Convert.ToDouble(Ign2Tps2Angle13.Value) - 0.1
        Ign2Tps2Angle14.Text = Convert.ToDouble(Ign2Tps2Angle14.Value) - 0.1
        Ign2Tps2Angle15.Text = Convert.ToDouble(Ign2Tps2Angle15.Value) - 0.1
        Ign2Tps2Angle16.Text = Convert.ToDouble(Ign2Tps2Angle16.Value) - 0.1
        Ign2Tps2Angle17.Text = Convert.ToDouble(Ign2Tps2Angle17.Value) - 0.1
        Ign2Tps2Angle18.Text = Convert.ToDouble(Ign2Tps2Angle18.Value) - 0.1
        Ign2Tps2Angle19.Text = Convert.ToDouble(Ign2Tps2Angle19.Value) - 0.1
        Ign2Tps2Angle20.Text = Convert.ToDouble(Ign2Tps2Angle20.Value) - 0.1
        'da tabela ign2-tps3
        Ign2Tps3Angle1.Text = Convert.ToDouble(Ign2Tps3Angle1.Value) - 0.1
        ' Third row, continuing from its cell 1 just above, again independent of the results of
        ' the first two rows.
        Ign2Tps3Angle2.Text = Convert.ToDouble(Ign2Tps3Angle2.Value) - 0.1
        Ign2Tps3Angle3.Text = Convert.ToDouble(Ign2Tps3Angle3.Value) - 0.1
        Ign2Tps3Angle4.Text = Convert.ToDouble(Ign2Tps3Angle4.Value) - 0.1
        Ign2Tps3Angle5.Text = Convert.ToDouble(Ign2Tps3Angle5.Value) - 0.1
        Ign2Tps3Angle6.Text = Convert.ToDouble(Ign2Tps3Angle6.Value) - 0.1
        Ign2Tps3Angle7.Text = Convert.ToDouble(Ign2Tps3Angle7.Value) - 0.1
        Ign2Tps3Angle8.Text = Convert.ToDouble(Ign2Tps3Angle8.Value) - 0.1
        Ign2Tps3Angle9.Text = Convert.ToDouble(Ign2Tps3Angle9.Value) - 0.1
        Ign2Tps3Angle10.Text = Convert.ToDouble(Ign2Tps3Angle10.Value) - 0.1
        Ign2Tps3Angle11.Text = Convert.ToDouble(Ign2Tps3Angle11.Value) - 0.1
        Ign2Tps3Angle12.Text = Convert.ToDouble(Ign2Tps3Angle12.Value) - 0.1
        Ign2Tps3Angle13.Text = Convert.ToDouble(Ign2Tps3Angle13.Value) - 0.1
        Ign2Tps3Angle14.Text = Convert.ToDouble(Ign2Tps3Angle14.Value) - 0.1
        Ign2Tps3Angle15.Text = Convert.ToDouble(Ign2Tps3Angle15.Value) - 0.1
        Ign2Tps3Angle16.Text = Convert.ToDouble(Ign2Tps3Angle16.Value) - 0.1
        Ign2Tps3Angle17.Text = Convert.ToDouble(Ign2Tps3Angle17.Value) - 0.1
        Ign2Tps3Angle18.Text = Convert.ToDouble(Ign2Tps3Angle18.Value) - 0.1
        Ign2Tps3Angle19.Text = Convert.ToDouble(Ign2Tps3Angle19.Value) - 0.1
        ' Final cell; the handler then returns without recalculating or storing anything else, so
        ' any later use of the new values happens wherever these controls are read.
        Ign2Tps3Angle20.Text = Convert.ToDouble(Ign2Tps3Angle20.Value) - 0.1
    End Sub
End Class
