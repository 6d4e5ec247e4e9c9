' Copies the tagged values held in the shared string avrDataString into the text boxes and check
' boxes of the main window, one value per control. Every field goes through the same pair of
' helpers. GetDataPosition turns a tag and an index into a start, GetDataLength turns that start
' into a character count, and Substring cuts out the text. Tables are filled by looping an index
' under one tag and sending each index to the box numbered one higher. Plain values are copied as
' text, while on or off settings pass through CBool into Checked. The shared flag dataError is
' cleared before the first lookup and read after the last assignment.
Partial Module pdcivj23_mod

    ''' <summary>
    ''' Fills the main window's controls from avrDataString, one tagged field at a time, then shows
    ''' one warning if dataError ends at 1. It writes through the default instance Form1. Visual
    ''' Basic keeps one default instance per thread, so this must run on the thread that owns the
    ''' visible window. Called from any other thread, it would fill a separate, hidden Form1 and the
    ''' user would see nothing change.
    ''' </summary>
    Public Sub ShowDataString_pdcivj23()
        ' Holds the start of whichever field is being read and is overwritten for each one.
        ' GetDataPosition receives only the string, a tag and an index, never the previous p, so
        ' no lookup is told where the field before it began.
        Dim p As UInt32
        ' Holds the character count for the current field. In every field it is computed after p
        ' because GetDataLength takes p as input. Running it first would measure from the previous
        ' field's start and cut the wrong span.
        Dim l As UInt32
        ' Cleared first so that a flag left by an earlier pass cannot raise the warning for this
        ' data. This sub never sets the flag to 1 itself. Only the calls made between here and the
        ' check at the end can.
        dataError = 0

        ' Every field takes the same three steps: find the start from a tag and an index, get the
        ' length from that start, then copy that many characters. The range p to p + l must lie
        ' inside avrDataString, or String.Substring throws ArgumentOutOfRangeException. p and l
        ' are UInt32 but Substring takes Integer, so they are narrowed implicitly, and a value
        ' above Integer.MaxValue throws OverflowException. Nothing here catches either exception.
        ' If one is thrown, the fill stops part way, later controls keep their old values, and the
        ' warning at the end is never reached.
        p = GetDataPosition(avrDataString, "05:", 0)
        ' GetDataLength is given the string and the start but not the tag, so the count depends
        ' only on what lies at p. For example, p = 10 and l = 3 make Substring copy the characters
        ' at positions 10, 11 and 12. With l = 0 and p no greater than the string's length,
        ' Substring returns an empty string, and the box is cleared rather than left as it was.
        l = GetDataLength(avrDataString, p)
        ' The text is shown exactly as received, with no parsing or range check here. Whatever the
        ' device sends is what the user sees and can edit.
        Form1.StaticAngle.Text = avrDataString.Substring(p, l)

        ' Single-value tags are read at index 0, so only the first value under "06:" reaches
        ' RevLimit. This sub reads no later index for this tag.
        p = GetDataPosition(avrDataString, "06:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.RevLimit.Text = avrDataString.Substring(p, l)

        ' No lookup takes a result from the one before it, so the order of these blocks matters
        ' only when an exception stops the sub part way. It then decides which controls already
        ' show new values.
        p = GetDataPosition(avrDataString, "07:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.DelayComp.Text = avrDataString.Substring(p, l)

        ' Assigning Text raises the box's TextChanged event when the text differs. Any handler
        ' attached to a box runs at once, while the boxes written later in this sub still hold
        ' their earlier values.
        p = GetDataPosition(avrDataString, "08:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.PulsesPerRev.Text = avrDataString.Substring(p, l)

        ' "09:" is the last single value before the tables. The tags count in hexadecimal digits,
        ' so the tag after it is "0a:".
        p = GetDataPosition(avrDataString, "09:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.IgnMap.Text = avrDataString.Substring(p, l)

        ' The third argument picks which of the twenty values under "0a:" is read. Index n goes to
        ' the box numbered n + 1, so index 0 fills Ign1Tps1Angle1 and index 19 fills
        ' Ign1Tps1Angle20. The loop bound and the If chain must stay in step. A higher bound reads
        ' values that no control receives, and a lower one leaves the last boxes unchanged.
        Dim n As Byte
        ' n is a Byte, which easily covers 0 to 19. On each pass all twenty If tests are
        ' evaluated, but only the one whose number equals n runs Substring. For example, on the
        ' pass with n = 7 only the eighth test matches, and Ign1Tps1Angle8 receives the value.
        For n = 0 To 19
            ' The start is looked up again for each index rather than advanced from the end of the
            ' previous value, so each entry is found from the tag and its own index alone.
            p = GetDataPosition(avrDataString, "0a:", n)
            ' Substring runs only inside the matching If, so a bad range for index 12 throws while
            ' filling Ign1Tps1Angle13. Boxes 1 to 12 already show the new values. Box 13 onward,
            ' and every control after this table, keep their old ones.
            l = GetDataLength(avrDataString, p)
            If n = 0 Then Form1.Ign1Tps1Angle1.Text = avrDataString.Substring(p, l)
            If n = 1 Then Form1.Ign1Tps1Angle2.Text = avrDataString.Substring(p, l)
            If n = 2 Then Form1.Ign1Tps1Angle3.Text = avrDataString.Substring(p, l)
            If n = 3 Then Form1.Ign1Tps1Angle4.Text = avrDataString.Substring(p, l)
            If n = 4 Then Form1.Ign1Tps1Angle5.Text = avrDataString.Substring(p, l)
            If n = 5 Then Form1.Ign1Tps1Angle6.Text = avrDataString.Substring(p, l)
            If n = 6 Then Form1.Ign1Tps1Angle7.Text = avrDataString.Substring(p, l)
            If n = 7 Then Form1.Ign1Tps1Angle8.Text = avrDataString.Substring(p, l)
            If n = 8 Then Form1.Ign1Tps1Angle9.Text = avrDataString.Substring(p, l)
            If n = 9 Then Form1.Ign1Tps1Angle10.Text = avrDataString.Substring(p, l)
            If n = 10 Then Form1.Ign1Tps1Angle11.Text = avrDataString.Substring(p, l)
            If n = 11 Then Form1.Ign1Tps1Angle12.Text = avrDataString.Substring(p, l)
            If n = 12 Then Form1.Ign1Tps1Angle13.Text = avrDataString.Substring(p, l)
            If n = 13 Then Form1.Ign1Tps1Angle14.Text = avrDataString.Substring(p, l)
            If n = 14 Then Form1.Ign1Tps1Angle15.Text = avrDataString.Substring(p, l)
            If n = 15 Then Form1.Ign1Tps1Angle16.Text = avrDataString.Substring(p, l)
            If n = 16 Then Form1.Ign1Tps1Angle17.Text = avrDataString.Substring(p, l)
            If n = 17 Then Form1.Ign1Tps1Angle18.Text = avrDataString.Substring(p, l)
            If n = 18 Then Form1.Ign1Tps1Angle19.Text = avrDataString.Substring(p, l)
            If n = 19 Then Form1.Ign1Tps1Angle20.Text = avrDataString.Substring(p, l)
        Next

        ' Tags "0a:" to "0f:" hold six angle tables of twenty values each, in this order:
        ' Ign1Tps1, Ign2Tps1, Ign1Tps2, Ign2Tps2, Ign1Tps3, Ign2Tps3. For example, "0d:" with
        ' index 4 fills Ign2Tps2Angle5.
        Dim num As Byte
        ' Each table has its own counter, and its If chain must test the same variable the For
        ' drives. When the loop above finishes, n holds 20, so a chain left testing n would match
        ' nothing and every box in this table would keep its old text.
        For num = 0 To 19
            ' "0b:" is the second angle table. For example, index 19 fills Ign2Tps1Angle20.
            p = GetDataPosition(avrDataString, "0b:", num)
            l = GetDataLength(avrDataString, p)
            If num = 0 Then Form1.Ign2Tps1Angle1.Text = avrDataString.Substring(p, l)
            If num = 1 Then Form1.Ign2Tps1Angle2.Text = avrDataString.Substring(p, l)
            If num = 2 Then Form1.Ign2Tps1Angle3.Text = avrDataString.Substring(p, l)
            If num = 3 Then Form1.Ign2Tps1Angle4.Text = avrDataString.Substring(p, l)
            If num = 4 Then Form1.Ign2Tps1Angle5.Text = avrDataString.Substring(p, l)
            If num = 5 Then Form1.Ign2Tps1Angle6.Text = avrDataString.Substring(p, l)
            If num = 6 Then Form1.Ign2Tps1Angle7.Text = avrDataString.Substring(p, l)
            If num = 7 Then Form1.Ign2Tps1Angle8.Text = avrDataString.Substring(p, l)
            If num = 8 Then Form1.Ign2Tps1Angle9.Text = avrDataString.Substring(p, l)
            If num = 9 Then Form1.Ign2Tps1Angle10.Text = avrDataString.Substring(p, l)
            If num = 10 Then Form1.Ign2Tps1Angle11.Text = avrDataString.Substring(p, l)
            If num = 11 Then Form1.Ign2Tps1Angle12.Text = avrDataString.Substring(p, l)
            If num = 12 Then Form1.Ign2Tps1Angle13.Text = avrDataString.Substring(p, l)
            If num = 13 Then Form1.Ign2Tps1Angle14.Text = avrDataString.Substring(p, l)
            If num = 14 Then Form1.Ign2Tps1Angle15.Text = avrDataString.Substring(p, l)
            If num = 15 Then Form1.Ign2Tps1Angle16.Text = avrDataString.Substring(p, l)
            If num = 16 Then Form1.Ign2Tps1Angle17.Text = avrDataString.Substring(p, l)
            If num = 17 Then Form1.Ign2Tps1Angle18.Text = avrDataString.Substring(p, l)
            If num = 18 Then Form1.Ign2Tps1Angle19.Text = avrDataString.Substring(p, l)
            If num = 19 Then Form1.Ign2Tps1Angle20.Text = avrDataString.Substring(p, l)
        Next

        ' "0c:" opens the Tps2 pair of angle tables, with Ign1 here and Ign2 next under "0d:".
        Dim i1 As Byte
        For i1 = 0 To 19
            p = GetDataPosition(avrDataString, "0c:", i1)
            l = GetDataLength(avrDataString, p)
            If i1 = 0 Then Form1.Ign1Tps2Angle1.Text = avrDataString.Substring(p, l)
            If i1 = 1 Then Form1.Ign1Tps2Angle2.Text = avrDataString.Substring(p, l)
            If i1 = 2 Then Form1.Ign1Tps2Angle3.Text = avrDataString.Substring(p, l)
            If i1 = 3 Then Form1.Ign1Tps2Angle4.Text = avrDataString.Substring(p, l)
            If i1 = 4 Then Form1.Ign1Tps2Angle5.Text = avrDataString.Substring(p, l)
            If i1 = 5 Then Form1.Ign1Tps2Angle6.Text = avrDataString.Substring(p, l)
            If i1 = 6 Then Form1.Ign1Tps2Angle7.Text = avrDataString.Substring(p, l)
            If i1 = 7 Then Form1.Ign1Tps2Angle8.Text = avrDataString.Substring(p, l)
            If i1 = 8 Then Form1.Ign1Tps2Angle9.Text = avrDataString.Substring(p, l)
            If i1 = 9 Then Form1.Ign1Tps2Angle10.Text = avrDataString.Substring(p, l)
            If i1 = 10 Then Form1.Ign1Tps2Angle11.Text = avrDataString.Substring(p, l)
            If i1 = 11 Then Form1.Ign1Tps2Angle12.Text = avrDataString.Substring(p, l)
            If i1 = 12 Then Form1.Ign1Tps2Angle13.Text = avrDataString.Substring(p, l)
            If i1 = 13 Then Form1.Ign1Tps2Angle14.Text = avrDataString.Substring(p, l)
            If i1 = 14 Then Form1.Ign1Tps2Angle15.Text = avrDataString.Substring(p, l)
            If i1 = 15 Then Form1.Ign1Tps2Angle16.Text = avrDataString.Substring(p, l)
            If i1 = 16 Then Form1.Ign1Tps2Angle17.Text = avrDataString.Substring(p, l)
            If i1 = 17 Then Form1.Ign1Tps2Angle18.Text = avrDataString.Substring(p, l)
            If i1 = 18 Then Form1.Ign1Tps2Angle19.Text = avrDataString.Substring(p, l)
            If i1 = 19 Then Form1.Ign1Tps2Angle20.Text = avrDataString.Substring(p, l)
        Next

        ' "0d:" fills the Ign2 side of the Tps2 pair, so index 0 goes to Ign2Tps2Angle1.
        Dim i2 As Byte
        For i2 = 0 To 19
            p = GetDataPosition(avrDataString, "0d:", i2)
            l = GetDataLength(avrDataString, p)
            If i2 = 0 Then Form1.Ign2Tps2Angle1.Text = avrDataString.Substring(p, l)
            If i2 = 1 Then Form1.Ign2Tps2Angle2.Text = avrDataString.Substring(p, l)
            If i2 = 2 Then Form1.Ign2Tps2Angle3.Text = avrDataString.Substring(p, l)
            If i2 = 3 Then Form1.Ign2Tps2Angle4.Text = avrDataString.Substring(p, l)
            If i2 = 4 Then Form1.Ign2Tps2Angle5.Text = avrDataString.Substring(p, l)
            If i2 = 5 Then Form1.Ign2Tps2Angle6.Text = avrDataString.Substring(p, l)
            If i2 = 6 Then Form1.Ign2Tps2Angle7.Text = avrDataString.Substring(p, l)
            If i2 = 7 Then Form1.Ign2Tps2Angle8.Text = avrDataString.Substring(p, l)
            If i2 = 8 Then Form1.Ign2Tps2Angle9.Text = avrDataString.Substring(p, l)
            If i2 = 9 Then Form1.Ign2Tps2Angle10.Text = avrDataString.Substring(p, l)
            If i2 = 10 Then Form1.Ign2Tps2Angle11.Text = avrDataString.Substring(p, l)
            If i2 = 11 Then Form1.Ign2Tps2Angle12.Text = avrDataString.Substring(p, l)
            If i2 = 12 Then Form1.Ign2Tps2Angle13.Text = avrDataString.Substring(p, l)
            If i2 = 13 Then Form1.Ign2Tps2Angle14.Text = avrDataString.Substring(p, l)
            If i2 = 14 Then Form1.Ign2Tps2Angle15.Text = avrDataString.Substring(p, l)
            If i2 = 15 Then Form1.Ign2Tps2Angle16.Text = avrDataString.Substring(p, l)
            If i2 = 16 Then Form1.Ign2Tps2Angle17.Text = avrDataString.Substring(p, l)
            If i2 = 17 Then Form1.Ign2Tps2Angle18.Text = avrDataString.Substring(p, l)
            If i2 = 18 Then Form1.Ign2Tps2Angle19.Text = avrDataString.Substring(p, l)
            If i2 = 19 Then Form1.Ign2Tps2Angle20.Text = avrDataString.Substring(p, l)
        Next

        ' "0e:" opens the Tps3 pair, again with Ign1 before Ign2.
        Dim i3 As Byte
        For i3 = 0 To 19
            p = GetDataPosition(avrDataString, "0e:", i3)
            l = GetDataLength(avrDataString, p)
            If i3 = 0 Then Form1.Ign1Tps3Angle1.Text = avrDataString.Substring(p, l)
            If i3 = 1 Then Form1.Ign1Tps3Angle2.Text = avrDataString.Substring(p, l)
            If i3 = 2 Then Form1.Ign1Tps3Angle3.Text = avrDataString.Substring(p, l)
            If i3 = 3 Then Form1.Ign1Tps3Angle4.Text = avrDataString.Substring(p, l)
            If i3 = 4 Then Form1.Ign1Tps3Angle5.Text = avrDataString.Substring(p, l)
            If i3 = 5 Then Form1.Ign1Tps3Angle6.Text = avrDataString.Substring(p, l)
            If i3 = 6 Then Form1.Ign1Tps3Angle7.Text = avrDataString.Substring(p, l)
            If i3 = 7 Then Form1.Ign1Tps3Angle8.Text = avrDataString.Substring(p, l)
            If i3 = 8 Then Form1.Ign1Tps3Angle9.Text = avrDataString.Substring(p, l)
            If i3 = 9 Then Form1.Ign1Tps3Angle10.Text = avrDataString.Substring(p, l)
            If i3 = 10 Then Form1.Ign1Tps3Angle11.Text = avrDataString.Substring(p, l)
            If i3 = 11 Then Form1.Ign1Tps3Angle12.Text = avrDataString.Substring(p, l)
            If i3 = 12 Then Form1.Ign1Tps3Angle13.Text = avrDataString.Substring(p, l)
            If i3 = 13 Then Form1.Ign1Tps3Angle14.Text = avrDataString.Substring(p, l)
            If i3 = 14 Then Form1.Ign1Tps3Angle15.Text = avrDataString.Substring(p, l)
            If i3 = 15 Then Form1.Ign1Tps3Angle16.Text = avrDataString.Substring(p, l)
            If i3 = 16 Then Form1.Ign1Tps3Angle17.Text = avrDataString.Substring(p, l)
            If i3 = 17 Then Form1.Ign1Tps3Angle18.Text = avrDataString.Substring(p, l)
            If i3 = 18 Then Form1.Ign1Tps3Angle19.Text = avrDataString.Substring(p, l)
            If i3 = 19 Then Form1.Ign1Tps3Angle20.Text = avrDataString.Substring(p, l)
        Next

        ' "0f:" is the last angle table. In hexadecimal counting the next tag, "10:", starts the
        ' RPM tables.
        Dim i4 As Byte
        For i4 = 0 To 19
            p = GetDataPosition(avrDataString, "0f:", i4)
            l = GetDataLength(avrDataString, p)
            If i4 = 0 Then Form1.Ign2Tps3Angle1.Text = avrDataString.Substring(p, l)
            If i4 = 1 Then Form1.Ign2Tps3Angle2.Text = avrDataString.Substring(p, l)
            If i4 = 2 Then Form1.Ign2Tps3Angle3.Text = avrDataString.Substring(p, l)
            If i4 = 3 Then Form1.Ign2Tps3Angle4.Text = avrDataString.Substring(p, l)
            If i4 = 4 Then Form1.Ign2Tps3Angle5.Text = avrDataString.Substring(p, l)
            If i4 = 5 Then Form1.Ign2Tps3Angle6.Text = avrDataString.Substring(p, l)
            If i4 = 6 Then Form1.Ign2Tps3Angle7.Text = avrDataString.Substring(p, l)
            If i4 = 7 Then Form1.Ign2Tps3Angle8.Text = avrDataString.Substring(p, l)
            If i4 = 8 Then Form1.Ign2Tps3Angle9.Text = avrDataString.Substring(p, l)
            If i4 = 9 Then Form1.Ign2Tps3Angle10.Text = avrDataString.Substring(p, l)
            If i4 = 10 Then Form1.Ign2Tps3Angle11.Text = avrDataString.Substring(p, l)
            If i4 = 11 Then Form1.Ign2Tps3Angle12.Text = avrDataString.Substring(p, l)
            If i4 = 12 Then Form1.Ign2Tps3Angle13.Text = avrDataString.Substring(p, l)
            If i4 = 13 Then Form1.Ign2Tps3Angle14.Text = avrDataString.Substring(p, l)
            If i4 = 14 Then Form1.Ign2Tps3Angle15.Text = avrDataString.Substring(p, l)
            If i4 = 15 Then Form1.Ign2Tps3Angle16.Text = avrDataString.Substring(p, l)
            If i4 = 16 Then Form1.Ign2Tps3Angle17.Text = avrDataString.Substring(p, l)
            If i4 = 17 Then Form1.Ign2Tps3Angle18.Text = avrDataString.Substring(p, l)
            If i4 = 18 Then Form1.Ign2Tps3Angle19.Text = avrDataString.Substring(p, l)
            If i4 = 19 Then Form1.Ign2Tps3Angle20.Text = avrDataString.Substring(p, l)
        Next

        ' Tags "10:" to "15:" hold the RPM tables in the same order as the angle tables, twenty
        ' values each. For example, "12:" with index 0 fills Ign1Tps2Rpm1.
        Dim i5 As Byte
        ' Each RPM tag is its angle tag plus six in hexadecimal, so "0a:" pairs with "10:". Index
        ' 4 of both tags fills Ign1Tps1Angle5 and Ign1Tps1Rpm5, which keeps an angle box and its
        ' RPM box on the same index.
        For i5 = 0 To 19
            p = GetDataPosition(avrDataString, "10:", i5)
            l = GetDataLength(avrDataString, p)
            If i5 = 0 Then Form1.Ign1Tps1Rpm1.Text = avrDataString.Substring(p, l)
            If i5 = 1 Then Form1.Ign1Tps1Rpm2.Text = avrDataString.Substring(p, l)
            If i5 = 2 Then Form1.Ign1Tps1Rpm3.Text = avrDataString.Substring(p, l)
            If i5 = 3 Then Form1.Ign1Tps1Rpm4.Text = avrDataString.Substring(p, l)
            If i5 = 4 Then Form1.Ign1Tps1Rpm5.Text = avrDataString.Substring(p, l)
            If i5 = 5 Then Form1.Ign1Tps1Rpm6.Text = avrDataString.Substring(p, l)
            If i5 = 6 Then Form1.Ign1Tps1Rpm7.Text = avrDataString.Substring(p, l)
            If i5 = 7 Then Form1.Ign1Tps1Rpm8.Text = avrDataString.Substring(p, l)
            If i5 = 8 Then Form1.Ign1Tps1Rpm9.Text = avrDataString.Substring(p, l)
            If i5 = 9 Then Form1.Ign1Tps1Rpm10.Text = avrDataString.Substring(p, l)
            If i5 = 10 Then Form1.Ign1Tps1Rpm11.Text = avrDataString.Substring(p, l)
            If i5 = 11 Then Form1.Ign1Tps1Rpm12.Text = avrDataString.Substring(p, l)
            If i5 = 12 Then Form1.Ign1Tps1Rpm13.Text = avrDataString.Substring(p, l)
            If i5 = 13 Then Form1.Ign1Tps1Rpm14.Text = avrDataString.Substring(p, l)
            If i5 = 14 Then Form1.Ign1Tps1Rpm15.Text = avrDataString.Substring(p, l)
            If i5 = 15 Then Form1.Ign1Tps1Rpm16.Text = avrDataString.Substring(p, l)
            If i5 = 16 Then Form1.Ign1Tps1Rpm17.Text = avrDataString.Substring(p, l)
            If i5 = 17 Then Form1.Ign1Tps1Rpm18.Text = avrDataString.Substring(p, l)
            If i5 = 18 Then Form1.Ign1Tps1Rpm19.Text = avrDataString.Substring(p, l)
            If i5 = 19 Then Form1.Ign1Tps1Rpm20.Text = avrDataString.Substring(p, l)
        Next

        ' "11:" pairs with "0b:" and fills the Ign2Tps1 RPM boxes. For example, index 0 fills
        ' Ign2Tps1Rpm1.
        Dim i6 As Byte
        For i6 = 0 To 19
            p = GetDataPosition(avrDataString, "11:", i6)
            l = GetDataLength(avrDataString, p)
            If i6 = 0 Then Form1.Ign2Tps1Rpm1.Text = avrDataString.Substring(p, l)
            If i6 = 1 Then Form1.Ign2Tps1Rpm2.Text = avrDataString.Substring(p, l)
            If i6 = 2 Then Form1.Ign2Tps1Rpm3.Text = avrDataString.Substring(p, l)
            If i6 = 3 Then Form1.Ign2Tps1Rpm4.Text = avrDataString.Substring(p, l)
            If i6 = 4 Then Form1.Ign2Tps1Rpm5.Text = avrDataString.Substring(p, l)
            If i6 = 5 Then Form1.Ign2Tps1Rpm6.Text = avrDataString.Substring(p, l)
            If i6 = 6 Then Form1.Ign2Tps1Rpm7.Text = avrDataString.Substring(p, l)
            If i6 = 7 Then Form1.Ign2Tps1Rpm8.Text = avrDataString.Substring(p, l)
            If i6 = 8 Then Form1.Ign2Tps1Rpm9.Text = avrDataString.Substring(p, l)
            If i6 = 9 Then Form1.Ign2Tps1Rpm10.Text = avrDataString.Substring(p, l)
            If i6 = 10 Then Form1.Ign2Tps1Rpm11.Text = avrDataString.Substring(p, l)
            If i6 = 11 Then Form1.Ign2Tps1Rpm12.Text = avrDataString.Substring(p, l)
            If i6 = 12 Then Form1.Ign2Tps1Rpm13.Text = avrDataString.Substring(p, l)
            If i6 = 13 Then Form1.Ign2Tps1Rpm14.Text = avrDataString.Substring(p, l)
            If i6 = 14 Then Form1.Ign2Tps1Rpm15.Text = avrDataString.Substring(p, l)
            If i6 = 15 Then Form1.Ign2Tps1Rpm16.Text = avrDataString.Substring(p, l)
            If i6 = 16 Then Form1.Ign2Tps1Rpm17.Text = avrDataString.Substring(p, l)
            If i6 = 17 Then Form1.Ign2Tps1Rpm18.Text = avrDataString.Substring(p, l)
            If i6 = 18 Then Form1.Ign2Tps1Rpm19.Text = avrDataString.Substring(p, l)
            If i6 = 19 Then Form1.Ign2Tps1Rpm20.Text = avrDataString.Substring(p, l)
        Next

        ' "12:" pairs with "0c:". For example, index 9 fills Ign1Tps2Rpm10.
        Dim i7 As Byte
        For i7 = 0 To 19
            p = GetDataPosition(avrDataString, "12:", i7)
            l = GetDataLength(avrDataString, p)
            If i7 = 0 Then Form1.Ign1Tps2Rpm1.Text = avrDataString.Substring(p, l)
            If i7 = 1 Then Form1.Ign1Tps2Rpm2.Text = avrDataString.Substring(p, l)
            If i7 = 2 Then Form1.Ign1Tps2Rpm3.Text = avrDataString.Substring(p, l)
            If i7 = 3 Then Form1.Ign1Tps2Rpm4.Text = avrDataString.Substring(p, l)
            If i7 = 4 Then Form1.Ign1Tps2Rpm5.Text = avrDataString.Substring(p, l)
            If i7 = 5 Then Form1.Ign1Tps2Rpm6.Text = avrDataString.Substring(p, l)
            If i7 = 6 Then Form1.Ign1Tps2Rpm7.Text = avrDataString.Substring(p, l)
            If i7 = 7 Then Form1.Ign1Tps2Rpm8.Text = avrDataString.Substring(p, l)
            If i7 = 8 Then Form1.Ign1Tps2Rpm9.Text = avrDataString.Substring(p, l)
            If i7 = 9 Then Form1.Ign1Tps2Rpm10.Text = avrDataString.Substring(p, l)
            If i7 = 10 Then Form1.Ign1Tps2Rpm11.Text = avrDataString.Substring(p, l)
            If i7 = 11 Then Form1.Ign1Tps2Rpm12.Text = avrDataString.Substring(p, l)
            If i7 = 12 Then Form1.Ign1Tps2Rpm13.Text = avrDataString.Substring(p, l)
            If i7 = 13 Then Form1.Ign1Tps2Rpm14.Text = avrDataString.Substring(p, l)
            If i7 = 14 Then Form1.Ign1Tps2Rpm15.Text = avrDataString.Substring(p, l)
            If i7 = 15 Then Form1.Ign1Tps2Rpm16.Text = avrDataString.Substring(p, l)
            If i7 = 16 Then Form1.Ign1Tps2Rpm17.Text = avrDataString.Substring(p, l)
            If i7 = 17 Then Form1.Ign1Tps2Rpm18.Text = avrDataString.Substring(p, l)
            If i7 = 18 Then Form1.Ign1Tps2Rpm19.Text = avrDataString.Substring(p, l)
            If i7 = 19 Then Form1.Ign1Tps2Rpm20.Text = avrDataString.Substring(p, l)
        Next

        ' "13:" pairs with "0d:" and fills the Ign2Tps2 RPM boxes.
        Dim i8 As Byte
        For i8 = 0 To 19
            p = GetDataPosition(avrDataString, "13:", i8)
            l = GetDataLength(avrDataString, p)
            If i8 = 0 Then Form1.Ign2Tps2Rpm1.Text = avrDataString.Substring(p, l)
            If i8 = 1 Then Form1.Ign2Tps2Rpm2.Text = avrDataString.Substring(p, l)
            If i8 = 2 Then Form1.Ign2Tps2Rpm3.Text = avrDataString.Substring(p, l)
            If i8 = 3 Then Form1.Ign2Tps2Rpm4.Text = avrDataString.Substring(p, l)
            If i8 = 4 Then Form1.Ign2Tps2Rpm5.Text = avrDataString.Substring(p, l)
            If i8 = 5 Then Form1.Ign2Tps2Rpm6.Text = avrDataString.Substring(p, l)
            If i8 = 6 Then Form1.Ign2Tps2Rpm7.Text = avrDataString.Substring(p, l)
            If i8 = 7 Then Form1.Ign2Tps2Rpm8.Text = avrDataString.Substring(p, l)
            If i8 = 8 Then Form1.Ign2Tps2Rpm9.Text = avrDataString.Substring(p, l)
            If i8 = 9 Then Form1.Ign2Tps2Rpm10.Text = avrDataString.Substring(p, l)
            If i8 = 10 Then Form1.Ign2Tps2Rpm11.Text = avrDataString.Substring(p, l)
            If i8 = 11 Then Form1.Ign2Tps2Rpm12.Text = avrDataString.Substring(p, l)
            If i8 = 12 Then Form1.Ign2Tps2Rpm13.Text = avrDataString.Substring(p, l)
            If i8 = 13 Then Form1.Ign2Tps2Rpm14.Text = avrDataString.Substring(p, l)
            If i8 = 14 Then Form1.Ign2Tps2Rpm15.Text = avrDataString.Substring(p, l)
            If i8 = 15 Then Form1.Ign2Tps2Rpm16.Text = avrDataString.Substring(p, l)
            If i8 = 16 Then Form1.Ign2Tps2Rpm17.Text = avrDataString.Substring(p, l)
            If i8 = 17 Then Form1.Ign2Tps2Rpm18.Text = avrDataString.Substring(p, l)
            If i8 = 18 Then Form1.Ign2Tps2Rpm19.Text = avrDataString.Substring(p, l)
            If i8 = 19 Then Form1.Ign2Tps2Rpm20.Text = avrDataString.Substring(p, l)
        Next

        ' "14:" pairs with "0e:" and fills the Ign1Tps3 RPM boxes.
        Dim i9 As Byte
        For i9 = 0 To 19
            p = GetDataPosition(avrDataString, "14:", i9)
            l = GetDataLength(avrDataString, p)
            If i9 = 0 Then Form1.Ign1Tps3Rpm1.Text = avrDataString.Substring(p, l)
            If i9 = 1 Then Form1.Ign1Tps3Rpm2.Text = avrDataString.Substring(p, l)
            If i9 = 2 Then Form1.Ign1Tps3Rpm3.Text = avrDataString.Substring(p, l)
            If i9 = 3 Then Form1.Ign1Tps3Rpm4.Text = avrDataString.Substring(p, l)
            If i9 = 4 Then Form1.Ign1Tps3Rpm5.Text = avrDataString.Substring(p, l)
            If i9 = 5 Then Form1.Ign1Tps3Rpm6.Text = avrDataString.Substring(p, l)
            If i9 = 6 Then Form1.Ign1Tps3Rpm7.Text = avrDataString.Substring(p, l)
            If i9 = 7 Then Form1.Ign1Tps3Rpm8.Text = avrDataString.Substring(p, l)
            If i9 = 8 Then Form1.Ign1Tps3Rpm9.Text = avrDataString.Substring(p, l)
            If i9 = 9 Then Form1.Ign1Tps3Rpm10.Text = avrDataString.Substring(p, l)
            If i9 = 10 Then Form1.Ign1Tps3Rpm11.Text = avrDataString.Substring(p, l)
            If i9 = 11 Then Form1.Ign1Tps3Rpm12.Text = avrDataString.Substring(p, l)
            If i9 = 12 Then Form1.Ign1Tps3Rpm13.Text = avrDataString.Substring(p, l)
            If i9 = 13 Then Form1.Ign1Tps3Rpm14.Text = avrDataString.Substring(p, l)
            If i9 = 14 Then Form1.Ign1Tps3Rpm15.Text = avrDataString.Substring(p, l)
            If i9 = 15 Then Form1.Ign1Tps3Rpm16.Text = avrDataString.Substring(p, l)
            If i9 = 16 Then Form1.Ign1Tps3Rpm17.Text = avrDataString.Substring(p, l)
            If i9 = 17 Then Form1.Ign1Tps3Rpm18.Text = avrDataString.Substring(p, l)
            If i9 = 18 Then Form1.Ign1Tps3Rpm19.Text = avrDataString.Substring(p, l)
            If i9 = 19 Then Form1.Ign1Tps3Rpm20.Text = avrDataString.Substring(p, l)
        Next

        ' "15:" pairs with "0f:" and is the last of the twenty-entry tables. Every later field is
        ' either a single value or an eight-entry table.
        Dim i10 As Byte
        For i10 = 0 To 19
            p = GetDataPosition(avrDataString, "15:", i10)
            l = GetDataLength(avrDataString, p)
            If i10 = 0 Then Form1.Ign2Tps3Rpm1.Text = avrDataString.Substring(p, l)
            If i10 = 1 Then Form1.Ign2Tps3Rpm2.Text = avrDataString.Substring(p, l)
            If i10 = 2 Then Form1.Ign2Tps3Rpm3.Text = avrDataString.Substring(p, l)
            If i10 = 3 Then Form1.Ign2Tps3Rpm4.Text = avrDataString.Substring(p, l)
            If i10 = 4 Then Form1.Ign2Tps3Rpm5.Text = avrDataString.Substring(p, l)
            If i10 = 5 Then Form1.Ign2Tps3Rpm6.Text = avrDataString.Substring(p, l)
            If i10 = 6 Then Form1.Ign2Tps3Rpm7.Text = avrDataString.Substring(p, l)
            If i10 = 7 Then Form1.Ign2Tps3Rpm8.Text = avrDataString.Substring(p, l)
            If i10 = 8 Then Form1.Ign2Tps3Rpm9.Text = avrDataString.Substring(p, l)
            If i10 = 9 Then Form1.Ign2Tps3Rpm10.Text = avrDataString.Substring(p, l)
            If i10 = 10 Then Form1.Ign2Tps3Rpm11.Text = avrDataString.Substring(p, l)
            If i10 = 11 Then Form1.Ign2Tps3Rpm12.Text = avrDataString.Substring(p, l)
            If i10 = 12 Then Form1.Ign2Tps3Rpm13.Text = avrDataString.Substring(p, l)
            If i10 = 13 Then Form1.Ign2Tps3Rpm14.Text = avrDataString.Substring(p, l)
            If i10 = 14 Then Form1.Ign2Tps3Rpm15.Text = avrDataString.Substring(p, l)
            If i10 = 15 Then Form1.Ign2Tps3Rpm16.Text = avrDataString.Substring(p, l)
            If i10 = 16 Then Form1.Ign2Tps3Rpm17.Text = avrDataString.Substring(p, l)
            If i10 = 17 Then Form1.Ign2Tps3Rpm18.Text = avrDataString.Substring(p, l)
            If i10 = 18 Then Form1.Ign2Tps3Rpm19.Text = avrDataString.Substring(p, l)
            If i10 = 19 Then Form1.Ign2Tps3Rpm20.Text = avrDataString.Substring(p, l)
        Next

        ' One tag carries two values, told apart only by the index. Index 0 fills IgnMap1Points
        ' and index 1 fills IgnMap2Points. Swapping the indices swaps what the two boxes show.
        p = GetDataPosition(avrDataString, "16:", 0)
        ' The count is measured from the index 0 start, so l covers only the first of the two
        ' values under "16:".
        l = GetDataLength(avrDataString, p)
        Form1.IgnMap1Points.Text = avrDataString.Substring(p, l)

        ' A new start is looked up for index 1 rather than reusing p from index 0, so the second
        ' value is cut from its own position.
        p = GetDataPosition(avrDataString, "16:", 1)
        l = GetDataLength(avrDataString, p)
        Form1.IgnMap2Points.Text = avrDataString.Substring(p, l)

        ' Check box fields use the same two lookups as text fields. Only the last step differs:
        ' the text is converted instead of copied.
        p = GetDataPosition(avrDataString, "17:", 0)
        l = GetDataLength(avrDataString, p)
        ' CBool on a string accepts "True" or "False" in any letter case, or a number. For
        ' example, "0" gives False and "1" or any other nonzero number gives True. Other text
        ' throws InvalidCastException, and like a bad Substring range this ends the fill before
        ' the warning. The same holds for every later check box filled through CBool.
        Form1.TpsEnable.Checked = CBool(avrDataString.Substring(p, l))

        ' "18:" and "19:" are single values read at index 0, and each is shown in its own box.
        ' Nothing here compares one with the other.
        p = GetDataPosition(avrDataString, "18:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.TpsClose.Text = avrDataString.Substring(p, l)

        p = GetDataPosition(avrDataString, "19:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.TpsOpen.Text = avrDataString.Substring(p, l)

        ' The solenoid tables hold eight entries, not twenty. "1a:" indices 0 to 7 fill SolRpm1 to
        ' SolRpm8, and "1b:" fills SolAngle1 to SolAngle8 the same way.
        Dim i11 As Byte
        ' Only indices 0 to 7 are read under "1a:". For example, index 3 fills SolRpm4.
        For i11 = 0 To 7
            p = GetDataPosition(avrDataString, "1a:", i11)
            l = GetDataLength(avrDataString, p)
            If i11 = 0 Then Form1.SolRpm1.Text = avrDataString.Substring(p, l)
            If i11 = 1 Then Form1.SolRpm2.Text = avrDataString.Substring(p, l)
            If i11 = 2 Then Form1.SolRpm3.Text = avrDataString.Substring(p, l)
            If i11 = 3 Then Form1.SolRpm4.Text = avrDataString.Substring(p, l)
            If i11 = 4 Then Form1.SolRpm5.Text = avrDataString.Substring(p, l)
            If i11 = 5 Then Form1.SolRpm6.Text = avrDataString.Substring(p, l)
            If i11 = 6 Then Form1.SolRpm7.Text = avrDataString.Substring(p, l)
            If i11 = 7 Then Form1.SolRpm8.Text = avrDataString.Substring(p, l)
        Next

        ' Both solenoid loops send index k to box k + 1, so SolRpm6 and SolAngle6 both come from
        ' index 5 of their tags.
        Dim i12 As Byte
        For i12 = 0 To 7
            p = GetDataPosition(avrDataString, "1b:", i12)
            l = GetDataLength(avrDataString, p)
            If i12 = 0 Then Form1.SolAngle1.Text = avrDataString.Substring(p, l)
            If i12 = 1 Then Form1.SolAngle2.Text = avrDataString.Substring(p, l)
            If i12 = 2 Then Form1.SolAngle3.Text = avrDataString.Substring(p, l)
            If i12 = 3 Then Form1.SolAngle4.Text = avrDataString.Substring(p, l)
            If i12 = 4 Then Form1.SolAngle5.Text = avrDataString.Substring(p, l)
            If i12 = 5 Then Form1.SolAngle6.Text = avrDataString.Substring(p, l)
            If i12 = 6 Then Form1.SolAngle7.Text = avrDataString.Substring(p, l)
            If i12 = 7 Then Form1.SolAngle8.Text = avrDataString.Substring(p, l)
        Next

        ' "1c:" and "1d:" are single text values, each read at index 0.
        p = GetDataPosition(avrDataString, "1c:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.ShiftLight.Text = avrDataString.Substring(p, l)

        ' The text goes into ShiftKillTime as received, in the same way as ShiftLight above.
        p = GetDataPosition(avrDataString, "1d:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.ShiftKillTime.Text = avrDataString.Substring(p, l)

        ' "True" or "1" in this field checks SmartShift, and "False" or "0" clears it. An empty
        ' field, where l is 0, hands CBool an empty string, which it rejects with
        ' InvalidCastException.
        p = GetDataPosition(avrDataString, "1e:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.SmartShift.Checked = CBool(avrDataString.Substring(p, l))

        ' Setting Checked raises the CheckedChanged event only when the state changes. Any handler
        ' on TctMode therefore runs here only if the incoming value differs from the current one.
        p = GetDataPosition(avrDataString, "1f:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.TctMode.Checked = CBool(avrDataString.Substring(p, l))

        ' "20:" is read at index 0 like the other single check box values.
        p = GetDataPosition(avrDataString, "20:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.IgnMapSw.Checked = CBool(avrDataString.Substring(p, l))

        ' "21:", "22:" and "23:" are three separate tags, each read at index 0. They are not three
        ' indices under one tag, as "24:" is below.
        p = GetDataPosition(avrDataString, "21:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.Advance.Text = avrDataString.Substring(p, l)

        ' This is a separate tag from "21:", so its lookup finds its own start and count.
        p = GetDataPosition(avrDataString, "22:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.Advance1.Text = avrDataString.Substring(p, l)

        ' "23:" is the last of the three single advance values.
        p = GetDataPosition(avrDataString, "23:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.Advance2.Text = avrDataString.Substring(p, l)

        ' "24:" carries four values read by index: 0 fills PowerJetOnRpm, 1 PowerJetOffRpm, 2
        ' PowerJetOnTps and 3 PowerJetOffTps. This index order alone decides which box gets which
        ' value.
        p = GetDataPosition(avrDataString, "24:", 0)
        ' The count is measured from the index 0 start, so it spans only the first of the four
        ' values.
        l = GetDataLength(avrDataString, p)
        Form1.PowerJetOnRpm.Text = avrDataString.Substring(p, l)

        ' The start is looked up again for index 1, so p from index 0 is simply replaced.
        p = GetDataPosition(avrDataString, "24:", 1)
        l = GetDataLength(avrDataString, p)
        Form1.PowerJetOffRpm.Text = avrDataString.Substring(p, l)

        ' Indices 2 and 3 carry the TPS pair and follow the two RPM values at indices 0 and 1.
        p = GetDataPosition(avrDataString, "24:", 2)
        l = GetDataLength(avrDataString, p)
        Form1.PowerJetOnTps.Text = avrDataString.Substring(p, l)

        ' Index 3 is the last value read under "24:". Any later value under this tag is not read
        ' here.
        p = GetDataPosition(avrDataString, "24:", 3)
        l = GetDataLength(avrDataString, p)
        Form1.PowerJetOffTps.Text = avrDataString.Substring(p, l)

        ' "25:" is a single on or off value passed through CBool.
        p = GetDataPosition(avrDataString, "25:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.DutySolenoidEnable.Checked = CBool(avrDataString.Substring(p, l))

        ' "26:" to "29:" are four single text values, each read at index 0 and shown as received.
        p = GetDataPosition(avrDataString, "26:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.PvMap.Text = avrDataString.Substring(p, l)

        ' Close and open positions come from two different tags, so neither lookup depends on the
        ' other.
        p = GetDataPosition(avrDataString, "27:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.PvClosePosition.Text = avrDataString.Substring(p, l)

        ' "28:" is read independently of "27:". If it throws, PvClosePosition already holds its
        ' new value.
        p = GetDataPosition(avrDataString, "28:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.PvOpenPosition.Text = avrDataString.Substring(p, l)

        ' "29:" is the last text value before the next check box.
        p = GetDataPosition(avrDataString, "29:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.PvDeviation.Text = avrDataString.Substring(p, l)

        ' "2a:" follows "29:" in hexadecimal counting and fills a check box through CBool.
        p = GetDataPosition(avrDataString, "2a:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.PowerUpTest.Checked = CBool(avrDataString.Substring(p, l))

        ' This is the same two-value layout as "16:", written as a loop. Index 0 fills
        ' PvMap1Points and index 1 fills PvMap2Points.
        Dim n1 As Byte
        ' The loop makes two passes, with n1 = 0 and then 1. Each pass runs both If tests, and
        ' only the one that matches n1 copies a value.
        For n1 = 0 To 1
            p = GetDataPosition(avrDataString, "2b:", n1)
            l = GetDataLength(avrDataString, p)
            If n1 = 0 Then Form1.PvMap1Points.Text = avrDataString.Substring(p, l)
            If n1 = 1 Then Form1.PvMap2Points.Text = avrDataString.Substring(p, l)
        Next

        ' The power-valve tables also hold eight entries per tag. "2c:" and "2d:" are the angles
        ' for Pv1 and Pv2, and "2e:" and "2f:" are their RPMs, with index k filling the box
        ' numbered k + 1.
        Dim n2 As Byte
        ' For example, index 5 of "2c:" fills Pv1Angle6.
        For n2 = 0 To 7
            p = GetDataPosition(avrDataString, "2c:", n2)
            l = GetDataLength(avrDataString, p)
            If n2 = 0 Then Form1.Pv1Angle1.Text = avrDataString.Substring(p, l)
            If n2 = 1 Then Form1.Pv1Angle2.Text = avrDataString.Substring(p, l)
            If n2 = 2 Then Form1.Pv1Angle3.Text = avrDataString.Substring(p, l)
            If n2 = 3 Then Form1.Pv1Angle4.Text = avrDataString.Substring(p, l)
            If n2 = 4 Then Form1.Pv1Angle5.Text = avrDataString.Substring(p, l)
            If n2 = 5 Then Form1.Pv1Angle6.Text = avrDataString.Substring(p, l)
            If n2 = 6 Then Form1.Pv1Angle7.Text = avrDataString.Substring(p, l)
            If n2 = 7 Then Form1.Pv1Angle8.Text = avrDataString.Substring(p, l)
        Next

        ' "2d:" fills the Pv2 angles, so index 0 goes to Pv2Angle1.
        Dim n3 As Byte
        For n3 = 0 To 7
            p = GetDataPosition(avrDataString, "2d:", n3)
            l = GetDataLength(avrDataString, p)
            If n3 = 0 Then Form1.Pv2Angle1.Text = avrDataString.Substring(p, l)
            If n3 = 1 Then Form1.Pv2Angle2.Text = avrDataString.Substring(p, l)
            If n3 = 2 Then Form1.Pv2Angle3.Text = avrDataString.Substring(p, l)
            If n3 = 3 Then Form1.Pv2Angle4.Text = avrDataString.Substring(p, l)
            If n3 = 4 Then Form1.Pv2Angle5.Text = avrDataString.Substring(p, l)
            If n3 = 5 Then Form1.Pv2Angle6.Text = avrDataString.Substring(p, l)
            If n3 = 6 Then Form1.Pv2Angle7.Text = avrDataString.Substring(p, l)
            If n3 = 7 Then Form1.Pv2Angle8.Text = avrDataString.Substring(p, l)
        Next

        ' "2e:" holds the RPMs for Pv1, so Pv1Angle3 and Pv1Rpm3 both come from index 2 of their
        ' tags.
        Dim n4 As Byte
        For n4 = 0 To 7
            p = GetDataPosition(avrDataString, "2e:", n4)
            l = GetDataLength(avrDataString, p)
            If n4 = 0 Then Form1.Pv1Rpm1.Text = avrDataString.Substring(p, l)
            If n4 = 1 Then Form1.Pv1Rpm2.Text = avrDataString.Substring(p, l)
            If n4 = 2 Then Form1.Pv1Rpm3.Text = avrDataString.Substring(p, l)
            If n4 = 3 Then Form1.Pv1Rpm4.Text = avrDataString.Substring(p, l)
            If n4 = 4 Then Form1.Pv1Rpm5.Text = avrDataString.Substring(p, l)
            If n4 = 5 Then Form1.Pv1Rpm6.Text = avrDataString.Substring(p, l)
            If n4 = 6 Then Form1.Pv1Rpm7.Text = avrDataString.Substring(p, l)
            If n4 = 7 Then Form1.Pv1Rpm8.Text = avrDataString.Substring(p, l)
        Next

        ' "2f:" holds the Pv2 RPMs and is the last of the eight-entry tables.
        Dim n5 As Byte
        For n5 = 0 To 7
            p = GetDataPosition(avrDataString, "2f:", n5)
            l = GetDataLength(avrDataString, p)
            If n5 = 0 Then Form1.Pv2Rpm1.Text = avrDataString.Substring(p, l)
            If n5 = 1 Then Form1.Pv2Rpm2.Text = avrDataString.Substring(p, l)
            If n5 = 2 Then Form1.Pv2Rpm3.Text = avrDataString.Substring(p, l)
            If n5 = 3 Then Form1.Pv2Rpm4.Text = avrDataString.Substring(p, l)
            If n5 = 4 Then Form1.Pv2Rpm5.Text = avrDataString.Substring(p, l)
            If n5 = 5 Then Form1.Pv2Rpm6.Text = avrDataString.Substring(p, l)
            If n5 = 6 Then Form1.Pv2Rpm7.Text = avrDataString.Substring(p, l)
            If n5 = 7 Then Form1.Pv2Rpm8.Text = avrDataString.Substring(p, l)
        Next

        ' "30:" follows "2f:" in hexadecimal counting and is read at index 0.
        p = GetDataPosition(avrDataString, "30:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.PvMapSw.Checked = CBool(avrDataString.Substring(p, l))

        ' DynamicTps is the last control written. dataError is examined only after this assignment
        ' succeeds.
        p = GetDataPosition(avrDataString, "31:", 0)
        l = GetDataLength(avrDataString, p)
        Form1.DynamicTps.Checked = CBool(avrDataString.Substring(p, l))

        ' This check runs only after every control has been written, so the user sees the new
        ' values together with the warning. Only the value 1 raises the message, and it appears
        ' once however many fields were involved. Any other nonzero value shows nothing.
        If dataError = 1 Then
            ' MsgBox is modal and blocks this thread until the user presses OK, and its result is
            ' discarded. The flag is not cleared afterward, so dataError still holds 1 when the
            ' sub returns, until the next call resets it at the start.
            MsgBox("Data error!", MsgBoxStyle.OkOnly, "Error!")
        End If

    End Sub

End Module
