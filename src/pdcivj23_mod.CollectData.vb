' Turns the current state of the settings form into one text record and leaves it in the shared
' field avrDataString; the sub returns nothing, so callers read that field after the call. Lines
' are appended in a fixed key order: first the version fields kept in the module, then single
' settings, then the twelve 20-entry ignition angle and rpm tables, then the shorter solenoid,
' power jet and PV tables, with check-box flags mixed in along the way. AvrBootVer, AvrSoftwareVer
' and AvrDataVer must already hold their text before the call, because the method reads them but
' never sets them. No value is validated or range-checked here, so the record carries each control
' value as the form holds it.
Imports System.IO.Ports
Partial Friend Module pdcivj23_mod
    ''' <summary>
    ''' Builds the whole settings record into avrDataString, with one CRLF-terminated line per
    ''' setting. Keys run from 00 to 31 in hexadecimal, so there are 50 lines in all (0x31 is 49).
    ''' Each line is "key: values &lt;tag&gt;": values are split by single spaces and the tag in
    ''' angle brackets comes last. Every value is read from the default Form1 instance, so this
    ''' should run on the thread that owns that form.
    ''' </summary>
    Public Sub CollectData_pdcivj23()
        ' str is a String, yet it is assigned control values, arithmetic results and the numbers 0
        ' and 1. Visual Basic converts each of these to text implicitly only when Option Strict is
        ' Off. With it on, this file would not compile until each assignment had an explicit
        ' conversion.
        Dim str As String
        ' The same twenty scratch strings are reused for every table row. Rows of eight values
        ' (1a, 1b, 2c to 2f) only refill strMid1 to strMid8. strMid9 to strMid20 still hold the
        ' last 20-entry row, so they must be set before being added to an 8-value line.
        Dim strMid1, strMid2, strMid3, strMid4, strMid5, strMid6, strMid7, strMid8, strMid9, strMid10, strMid11, strMid12, strMid13, strMid14, strMid15, strMid16, strMid17, strMid18, strMid19, strMid20 As String

        ' This is a plain assignment, not &=, so each call throws away the previous record instead
        ' of appending to it. Record 00 carries only its key and no value.
        avrDataString = "00: " & vbCrLf
        ' The device name in record 01 is a fixed literal and is not read from any field or
        ' control, so this line is the same whatever the form shows.
        avrDataString &= "01: PDCI-VJ23 <device ver>" & vbCrLf
        ' The version text is joined with &, which treats Nothing as an empty string. If
        ' AvrBootVer is Nothing, the line comes out as "02:  <boot ver>", with two spaces and no
        ' value. Records 03 and 04 behave the same way.
        avrDataString &= "02: " & AvrBootVer & " <boot ver>" & vbCrLf
        avrDataString &= "03: " & AvrSoftwareVer & " <software ver>" & vbCrLf
        ' Records 02 to 04 take their text from the module fields as they stand, with no trimming
        ' or formatting. A value that held a line break would split its record across two lines
        ' and upset the one-line-per-key layout.
        avrDataString &= "04: " & AvrDataVer & " <data ver>" & vbCrLf
        ' Dividing with "/" gives a fractional type, and its implicit conversion to String follows
        ' the current culture's number format. So 12.5 may be written as "12,5" under a culture
        ' that uses a comma as its decimal separator. The same holds for 21, 22 and 23.
        str = Form1.StaticAngle.Value * 10 / 10            ' 0.1 degree
        ' Multiplying by 10 and then dividing by 10 leaves the number unchanged: 12.5 becomes 125
        ' and then 12.5 again. So record 05 carries the angle as the control holds it, not as a
        ' count of tenths of a degree.
        avrDataString &= "05: " & str & " <static angle>" & vbCrLf
        ' Unlike record 05, the rev limit goes through no arithmetic. Assigning Value to str
        ' converts it straight to its default text form, and records 07 to 09 do the same.
        str = Form1.RevLimit.Value
        avrDataString &= "06: " & str & " <rev limit>" & vbCrLf
        str = Form1.DelayComp.Value
        avrDataString &= "07: " & str & " <delay comp>" & vbCrLf
        str = Form1.PulsesPerRev.Value
        avrDataString &= "08: " & str & " <pulse per rev>" & vbCrLf
        ' Record 09 holds the IgnMap value on a line of its own. The ignition tables below are
        ' written out in full for both maps whatever this value is.
        str = Form1.IgnMap.Value
        avrDataString &= "09: " & str & " <ign setting nr>" & vbCrLf
        ' Rows 0a to 0f carry 20 angle entries each. Within each TPS band (0-33%, 66%, 100%) they
        ' alternate map #1 then map #2. Angle entry n here is taken from the control with the same
        ' map, band and index as Rpm entry n in row 10.
        strMid1 = Form1.Ign1Tps1Angle1.Value
        strMid2 = Form1.Ign1Tps1Angle2.Value
        strMid3 = Form1.Ign1Tps1Angle3.Value
        strMid4 = Form1.Ign1Tps1Angle4.Value
        strMid5 = Form1.Ign1Tps1Angle5.Value
        strMid6 = Form1.Ign1Tps1Angle6.Value
        strMid7 = Form1.Ign1Tps1Angle7.Value
        strMid8 = Form1.Ign1Tps1Angle8.Value
        strMid9 = Form1.Ign1Tps1Angle9.Value
        strMid10 = Form1.Ign1Tps1Angle10.Value
        strMid11 = Form1.Ign1Tps1Angle11.Value
        strMid12 = Form1.Ign1Tps1Angle12.Value
        strMid13 = Form1.Ign1Tps1Angle13.Value
        strMid14 = Form1.Ign1Tps1Angle14.Value
        strMid15 = Form1.Ign1Tps1Angle15.Value
        strMid16 = Form1.Ign1Tps1Angle16.Value
        strMid17 = Form1.Ign1Tps1Angle17.Value
        strMid18 = Form1.Ign1Tps1Angle18.Value
        strMid19 = Form1.Ign1Tps1Angle19.Value
        strMid20 = Form1.Ign1Tps1Angle20.Value
        ' Keys count in lowercase hexadecimal, so 09 is followed by 0a and 0f by 10 (sixteen). A
        ' new line must take the next hex key in its place. Inserting or reordering lines shifts
        ' every key after it.
        avrDataString &= "0a: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign angle #1 TPS 0-33%>" & vbCrLf
        ' The map #2 row for the same band refills all twenty strings before its line is built, so
        ' no entry from row 0a can leak into row 0b.
        strMid1 = Form1.Ign2Tps1Angle1.Value
        strMid2 = Form1.Ign2Tps1Angle2.Value
        strMid3 = Form1.Ign2Tps1Angle3.Value
        strMid4 = Form1.Ign2Tps1Angle4.Value
        strMid5 = Form1.Ign2Tps1Angle5.Value
        strMid6 = Form1.Ign2Tps1Angle6.Value
        strMid7 = Form1.Ign2Tps1Angle7.Value
        strMid8 = Form1.Ign2Tps1Angle8.Value
        strMid9 = Form1.Ign2Tps1Angle9.Value
        strMid10 = Form1.Ign2Tps1Angle10.Value
        strMid11 = Form1.Ign2Tps1Angle11.Value
        strMid12 = Form1.Ign2Tps1Angle12.Value
        strMid13 = Form1.Ign2Tps1Angle13.Value
        strMid14 = Form1.Ign2Tps1Angle14.Value
        strMid15 = Form1.Ign2Tps1Angle15.Value
        strMid16 = Form1.Ign2Tps1Angle16.Value
        strMid17 = Form1.Ign2Tps1Angle17.Value
        strMid18 = Form1.Ign2Tps1Angle18.Value
        strMid19 = Form1.Ign2Tps1Angle19.Value
        strMid20 = Form1.Ign2Tps1Angle20.Value
        avrDataString &= "0b: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign angle #2 TPS 0-33%>" & vbCrLf
        ' The 66% band starts here. As in every 20-entry row, all twenty strings are set again, so
        ' the order of the assignments within a row does not matter, only that all of them finish
        ' before the line is joined.
        strMid1 = Form1.Ign1Tps2Angle1.Value
        strMid2 = Form1.Ign1Tps2Angle2.Value
        strMid3 = Form1.Ign1Tps2Angle3.Value
        strMid4 = Form1.Ign1Tps2Angle4.Value
        strMid5 = Form1.Ign1Tps2Angle5.Value
        strMid6 = Form1.Ign1Tps2Angle6.Value
        strMid7 = Form1.Ign1Tps2Angle7.Value
        strMid8 = Form1.Ign1Tps2Angle8.Value
        strMid9 = Form1.Ign1Tps2Angle9.Value
        strMid10 = Form1.Ign1Tps2Angle10.Value
        strMid11 = Form1.Ign1Tps2Angle11.Value
        strMid12 = Form1.Ign1Tps2Angle12.Value
        strMid13 = Form1.Ign1Tps2Angle13.Value
        strMid14 = Form1.Ign1Tps2Angle14.Value
        strMid15 = Form1.Ign1Tps2Angle15.Value
        strMid16 = Form1.Ign1Tps2Angle16.Value
        strMid17 = Form1.Ign1Tps2Angle17.Value
        strMid18 = Form1.Ign1Tps2Angle18.Value
        strMid19 = Form1.Ign1Tps2Angle19.Value
        strMid20 = Form1.Ign1Tps2Angle20.Value
        avrDataString &= "0c: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign angle #1 TPS 66%>" & vbCrLf
        strMid1 = Form1.Ign2Tps2Angle1.Value
        strMid2 = Form1.Ign2Tps2Angle2.Value
        strMid3 = Form1.Ign2Tps2Angle3.Value
        strMid4 = Form1.Ign2Tps2Angle4.Value
        strMid5 = Form1.Ign2Tps2Angle5.Value
        strMid6 = Form1.Ign2Tps2Angle6.Value
        strMid7 = Form1.Ign2Tps2Angle7.Value
        strMid8 = Form1.Ign2Tps2Angle8.Value
        strMid9 = Form1.Ign2Tps2Angle9.Value
        strMid10 = Form1.Ign2Tps2Angle10.Value
        strMid11 = Form1.Ign2Tps2Angle11.Value
        strMid12 = Form1.Ign2Tps2Angle12.Value
        strMid13 = Form1.Ign2Tps2Angle13.Value
        strMid14 = Form1.Ign2Tps2Angle14.Value
        strMid15 = Form1.Ign2Tps2Angle15.Value
        strMid16 = Form1.Ign2Tps2Angle16.Value
        strMid17 = Form1.Ign2Tps2Angle17.Value
        strMid18 = Form1.Ign2Tps2Angle18.Value
        strMid19 = Form1.Ign2Tps2Angle19.Value
        strMid20 = Form1.Ign2Tps2Angle20.Value
        avrDataString &= "0d: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign angle #2 TPS 66%>" & vbCrLf
        ' The 100% band for map 1 comes here. Map 1 always takes the even angle keys 0a, 0c and
        ' 0e, and map 2 the odd keys 0b, 0d and 0f.
        strMid1 = Form1.Ign1Tps3Angle1.Value
        strMid2 = Form1.Ign1Tps3Angle2.Value
        strMid3 = Form1.Ign1Tps3Angle3.Value
        strMid4 = Form1.Ign1Tps3Angle4.Value
        strMid5 = Form1.Ign1Tps3Angle5.Value
        strMid6 = Form1.Ign1Tps3Angle6.Value
        strMid7 = Form1.Ign1Tps3Angle7.Value
        strMid8 = Form1.Ign1Tps3Angle8.Value
        strMid9 = Form1.Ign1Tps3Angle9.Value
        strMid10 = Form1.Ign1Tps3Angle10.Value
        strMid11 = Form1.Ign1Tps3Angle11.Value
        strMid12 = Form1.Ign1Tps3Angle12.Value
        strMid13 = Form1.Ign1Tps3Angle13.Value
        strMid14 = Form1.Ign1Tps3Angle14.Value
        strMid15 = Form1.Ign1Tps3Angle15.Value
        strMid16 = Form1.Ign1Tps3Angle16.Value
        strMid17 = Form1.Ign1Tps3Angle17.Value
        strMid18 = Form1.Ign1Tps3Angle18.Value
        strMid19 = Form1.Ign1Tps3Angle19.Value
        strMid20 = Form1.Ign1Tps3Angle20.Value
        avrDataString &= "0e: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign angle #1 TPS 100%>" & vbCrLf
        strMid1 = Form1.Ign2Tps3Angle1.Value
        strMid2 = Form1.Ign2Tps3Angle2.Value
        strMid3 = Form1.Ign2Tps3Angle3.Value
        strMid4 = Form1.Ign2Tps3Angle4.Value
        strMid5 = Form1.Ign2Tps3Angle5.Value
        strMid6 = Form1.Ign2Tps3Angle6.Value
        strMid7 = Form1.Ign2Tps3Angle7.Value
        strMid8 = Form1.Ign2Tps3Angle8.Value
        strMid9 = Form1.Ign2Tps3Angle9.Value
        strMid10 = Form1.Ign2Tps3Angle10.Value
        strMid11 = Form1.Ign2Tps3Angle11.Value
        strMid12 = Form1.Ign2Tps3Angle12.Value
        strMid13 = Form1.Ign2Tps3Angle13.Value
        strMid14 = Form1.Ign2Tps3Angle14.Value
        strMid15 = Form1.Ign2Tps3Angle15.Value
        strMid16 = Form1.Ign2Tps3Angle16.Value
        strMid17 = Form1.Ign2Tps3Angle17.Value
        strMid18 = Form1.Ign2Tps3Angle18.Value
        strMid19 = Form1.Ign2Tps3Angle19.Value
        strMid20 = Form1.Ign2Tps3Angle20.Value
        avrDataString &= "0f: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign angle #2 TPS 100%>" & vbCrLf
        ' The rpm rows 10 to 15 follow the same map and TPS band order as the angle rows. Each
        ' sits six keys after its angle row: 0a with 10, 0b with 11, and so on up to 0f with 15.
        strMid1 = Form1.Ign1Tps1Rpm1.Value
        strMid2 = Form1.Ign1Tps1Rpm2.Value
        strMid3 = Form1.Ign1Tps1Rpm3.Value
        strMid4 = Form1.Ign1Tps1Rpm4.Value
        strMid5 = Form1.Ign1Tps1Rpm5.Value
        strMid6 = Form1.Ign1Tps1Rpm6.Value
        strMid7 = Form1.Ign1Tps1Rpm7.Value
        strMid8 = Form1.Ign1Tps1Rpm8.Value
        strMid9 = Form1.Ign1Tps1Rpm9.Value
        strMid10 = Form1.Ign1Tps1Rpm10.Value
        strMid11 = Form1.Ign1Tps1Rpm11.Value
        strMid12 = Form1.Ign1Tps1Rpm12.Value
        strMid13 = Form1.Ign1Tps1Rpm13.Value
        strMid14 = Form1.Ign1Tps1Rpm14.Value
        strMid15 = Form1.Ign1Tps1Rpm15.Value
        strMid16 = Form1.Ign1Tps1Rpm16.Value
        strMid17 = Form1.Ign1Tps1Rpm17.Value
        strMid18 = Form1.Ign1Tps1Rpm18.Value
        strMid19 = Form1.Ign1Tps1Rpm19.Value
        strMid20 = Form1.Ign1Tps1Rpm20.Value
        ' Each 20-entry line has the key, twenty values separated by single spaces, then one space
        ' before the tag. A row of all zeros therefore reads "10: 0 0 ... 0 <ign Rpm #1 TPS
        ' 0-33%>", with exactly twenty zeros.
        avrDataString &= "10: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign Rpm #1 TPS 0-33%>" & vbCrLf
        strMid1 = Form1.Ign2Tps1Rpm1.Value
        strMid2 = Form1.Ign2Tps1Rpm2.Value
        strMid3 = Form1.Ign2Tps1Rpm3.Value
        strMid4 = Form1.Ign2Tps1Rpm4.Value
        strMid5 = Form1.Ign2Tps1Rpm5.Value
        strMid6 = Form1.Ign2Tps1Rpm6.Value
        strMid7 = Form1.Ign2Tps1Rpm7.Value
        strMid8 = Form1.Ign2Tps1Rpm8.Value
        strMid9 = Form1.Ign2Tps1Rpm9.Value
        strMid10 = Form1.Ign2Tps1Rpm10.Value
        strMid11 = Form1.Ign2Tps1Rpm11.Value
        strMid12 = Form1.Ign2Tps1Rpm12.Value
        strMid13 = Form1.Ign2Tps1Rpm13.Value
        strMid14 = Form1.Ign2Tps1Rpm14.Value
        strMid15 = Form1.Ign2Tps1Rpm15.Value
        strMid16 = Form1.Ign2Tps1Rpm16.Value
        strMid17 = Form1.Ign2Tps1Rpm17.Value
        strMid18 = Form1.Ign2Tps1Rpm18.Value
        strMid19 = Form1.Ign2Tps1Rpm19.Value
        strMid20 = Form1.Ign2Tps1Rpm20.Value
        avrDataString &= "11: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign Rpm #2 TPS 0-33%>" & vbCrLf
        ' The rpm rows split the same way as the angle rows: map 1 takes the even keys 10, 12 and
        ' 14, and map 2 the odd keys 11, 13 and 15.
        strMid1 = Form1.Ign1Tps2Rpm1.Value
        strMid2 = Form1.Ign1Tps2Rpm2.Value
        strMid3 = Form1.Ign1Tps2Rpm3.Value
        strMid4 = Form1.Ign1Tps2Rpm4.Value
        strMid5 = Form1.Ign1Tps2Rpm5.Value
        strMid6 = Form1.Ign1Tps2Rpm6.Value
        strMid7 = Form1.Ign1Tps2Rpm7.Value
        strMid8 = Form1.Ign1Tps2Rpm8.Value
        strMid9 = Form1.Ign1Tps2Rpm9.Value
        strMid10 = Form1.Ign1Tps2Rpm10.Value
        strMid11 = Form1.Ign1Tps2Rpm11.Value
        strMid12 = Form1.Ign1Tps2Rpm12.Value
        strMid13 = Form1.Ign1Tps2Rpm13.Value
        strMid14 = Form1.Ign1Tps2Rpm14.Value
        strMid15 = Form1.Ign1Tps2Rpm15.Value
        strMid16 = Form1.Ign1Tps2Rpm16.Value
        strMid17 = Form1.Ign1Tps2Rpm17.Value
        strMid18 = Form1.Ign1Tps2Rpm18.Value
        strMid19 = Form1.Ign1Tps2Rpm19.Value
        strMid20 = Form1.Ign1Tps2Rpm20.Value
        avrDataString &= "12: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign Rpm #1 TPS 66%>" & vbCrLf
        strMid1 = Form1.Ign2Tps2Rpm1.Value
        strMid2 = Form1.Ign2Tps2Rpm2.Value
        strMid3 = Form1.Ign2Tps2Rpm3.Value
        strMid4 = Form1.Ign2Tps2Rpm4.Value
        strMid5 = Form1.Ign2Tps2Rpm5.Value
        strMid6 = Form1.Ign2Tps2Rpm6.Value
        strMid7 = Form1.Ign2Tps2Rpm7.Value
        strMid8 = Form1.Ign2Tps2Rpm8.Value
        strMid9 = Form1.Ign2Tps2Rpm9.Value
        strMid10 = Form1.Ign2Tps2Rpm10.Value
        strMid11 = Form1.Ign2Tps2Rpm11.Value
        strMid12 = Form1.Ign2Tps2Rpm12.Value
        strMid13 = Form1.Ign2Tps2Rpm13.Value
        strMid14 = Form1.Ign2Tps2Rpm14.Value
        strMid15 = Form1.Ign2Tps2Rpm15.Value
        strMid16 = Form1.Ign2Tps2Rpm16.Value
        strMid17 = Form1.Ign2Tps2Rpm17.Value
        strMid18 = Form1.Ign2Tps2Rpm18.Value
        strMid19 = Form1.Ign2Tps2Rpm19.Value
        strMid20 = Form1.Ign2Tps2Rpm20.Value
        avrDataString &= "13: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign Rpm #2 TPS 66%>" & vbCrLf
        strMid1 = Form1.Ign1Tps3Rpm1.Value
        strMid2 = Form1.Ign1Tps3Rpm2.Value
        strMid3 = Form1.Ign1Tps3Rpm3.Value
        strMid4 = Form1.Ign1Tps3Rpm4.Value
        strMid5 = Form1.Ign1Tps3Rpm5.Value
        strMid6 = Form1.Ign1Tps3Rpm6.Value
        strMid7 = Form1.Ign1Tps3Rpm7.Value
        strMid8 = Form1.Ign1Tps3Rpm8.Value
        strMid9 = Form1.Ign1Tps3Rpm9.Value
        strMid10 = Form1.Ign1Tps3Rpm10.Value
        strMid11 = Form1.Ign1Tps3Rpm11.Value
        strMid12 = Form1.Ign1Tps3Rpm12.Value
        strMid13 = Form1.Ign1Tps3Rpm13.Value
        strMid14 = Form1.Ign1Tps3Rpm14.Value
        strMid15 = Form1.Ign1Tps3Rpm15.Value
        strMid16 = Form1.Ign1Tps3Rpm16.Value
        strMid17 = Form1.Ign1Tps3Rpm17.Value
        strMid18 = Form1.Ign1Tps3Rpm18.Value
        strMid19 = Form1.Ign1Tps3Rpm19.Value
        strMid20 = Form1.Ign1Tps3Rpm20.Value
        avrDataString &= "14: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign Rpm #1 TPS 100%>" & vbCrLf
        strMid1 = Form1.Ign2Tps3Rpm1.Value
        strMid2 = Form1.Ign2Tps3Rpm2.Value
        strMid3 = Form1.Ign2Tps3Rpm3.Value
        strMid4 = Form1.Ign2Tps3Rpm4.Value
        strMid5 = Form1.Ign2Tps3Rpm5.Value
        strMid6 = Form1.Ign2Tps3Rpm6.Value
        strMid7 = Form1.Ign2Tps3Rpm7.Value
        strMid8 = Form1.Ign2Tps3Rpm8.Value
        strMid9 = Form1.Ign2Tps3Rpm9.Value
        strMid10 = Form1.Ign2Tps3Rpm10.Value
        strMid11 = Form1.Ign2Tps3Rpm11.Value
        strMid12 = Form1.Ign2Tps3Rpm12.Value
        strMid13 = Form1.Ign2Tps3Rpm13.Value
        strMid14 = Form1.Ign2Tps3Rpm14.Value
        strMid15 = Form1.Ign2Tps3Rpm15.Value
        strMid16 = Form1.Ign2Tps3Rpm16.Value
        strMid17 = Form1.Ign2Tps3Rpm17.Value
        strMid18 = Form1.Ign2Tps3Rpm18.Value
        strMid19 = Form1.Ign2Tps3Rpm19.Value
        strMid20 = Form1.Ign2Tps3Rpm20.Value
        ' Unlike rows 10 to 14, this line's tag reads "rev" rather than "Rpm". Code that finds
        ' rows by tag text must use this spelling; code that goes by key is not affected.
        avrDataString &= "15: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " " & strMid9 & " " & strMid10 & " " & strMid11 & " " & strMid12 & " " & strMid13 & " " & strMid14 & " " & strMid15 & " " & strMid16 & " " & strMid17 & " " & strMid18 & " " & strMid19 & " " & strMid20 & " <ign rev #2 TPS 100%>" & vbCrLf
        ' Only strMid1 and strMid2 are refilled for the point counts. strMid3 to strMid20 still
        ' hold row 15's rpm values, but they are not part of this line.
        strMid1 = Form1.IgnMap1Points.Value
        strMid2 = Form1.IgnMap2Points.Value
        ' The point count for ignition map 1 comes first, then map 2, on one line.
        avrDataString &= "16: " & strMid1 & " " & strMid2 & " <nr ign points>" & vbCrLf
        str = 0
        ' Check boxes are sent as "0" or "1". str starts at 0 and becomes 1 only when the box is
        ' checked, giving for example "17: 1 <enable TPS>". Records 1e, 1f, 20, 25, 2a, 30 and 31
        ' follow the same pattern.
        If Form1.TpsEnable.Checked = True Then
            ' Assigning the number 1 gives str the text "1", so this line carries a digit and
            ' never the words True or False.
            str = 1
        End If
        avrDataString &= "17: " & str & " <enable TPS>" & vbCrLf
        ' TPS close and open are sent as separate records, close in 18 and open in 19. Each is
        ' converted straight from its control value with no scaling.
        str = Form1.TpsClose.Value
        avrDataString &= "18: " & str & " <TPS close>" & vbCrLf
        str = Form1.TpsOpen.Value
        avrDataString &= "19: " & str & " <TPS open>" & vbCrLf
        ' Solenoid rpm entry n in row 1a and solenoid angle entry n in row 1b come from controls
        ' with the same index n, so the two rows pair up by position.
        strMid1 = Form1.SolRpm1.Value
        strMid2 = Form1.SolRpm2.Value
        strMid3 = Form1.SolRpm3.Value
        strMid4 = Form1.SolRpm4.Value
        strMid5 = Form1.SolRpm5.Value
        strMid6 = Form1.SolRpm6.Value
        strMid7 = Form1.SolRpm7.Value
        strMid8 = Form1.SolRpm8.Value
        ' The solenoid rpm and angle rows hold eight entries each, not twenty.
        avrDataString &= "1a: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " <duty sol rev TPS 0-33%>" & vbCrLf
        strMid1 = Form1.SolAngle1.Value
        strMid2 = Form1.SolAngle2.Value
        strMid3 = Form1.SolAngle3.Value
        strMid4 = Form1.SolAngle4.Value
        strMid5 = Form1.SolAngle5.Value
        strMid6 = Form1.SolAngle6.Value
        strMid7 = Form1.SolAngle7.Value
        strMid8 = Form1.SolAngle8.Value
        avrDataString &= "1b: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " <duty sol power>" & vbCrLf
        ' The shift light in 1c and the kill time in 1d are single values, each converted from its
        ' control with no arithmetic.
        str = Form1.ShiftLight.Value
        avrDataString &= "1c: " & str & " <shift light>" & vbCrLf
        str = Form1.ShiftKillTime.Value
        avrDataString &= "1d: " & str & " <kill time>" & vbCrLf
        ' At this point str still holds the kill time from record 1d. Resetting it to 0 keeps that
        ' number out of the smart shift flag when the box is unchecked.
        str = 0
        If Form1.SmartShift.Checked = True Then
            str = 1
        End If
        avrDataString &= "1e: " & str & " <smart shift>" & vbCrLf
        ' Each flag needs its own reset. If 1e and 1f shared one reset, a checked SmartShift would
        ' carry "1" into an unchecked TctMode.
        str = 0
        If Form1.TctMode.Checked = True Then
            str = 1
        End If
        avrDataString &= "1f: " & str & " <TCT mode>" & vbCrLf
        ' Record 20 is a flag read from IgnMapSw, while record 09 holds a separate value from
        ' IgnMap. Each is written regardless of what the other holds.
        str = 0
        If Form1.IgnMapSw.Checked = True Then
            str = 1
        End If
        avrDataString &= "20: " & str & " <ign sw>" & vbCrLf
        ' Records 21 to 23 use the same multiply-then-divide as record 05. For example, 3.5 passes
        ' through as 35 and back to 3.5, so under a culture that uses a point as its decimal
        ' separator the line reads "21: 3.5 <advance>".
        str = Form1.Advance.Value * 10 / 10
        avrDataString &= "21: " & str & " <advance>" & vbCrLf
        str = Form1.Advance1.Value * 10 / 10
        avrDataString &= "22: " & str & " <advance 1>" & vbCrLf
        str = Form1.Advance2.Value * 10 / 10
        avrDataString &= "23: " & str & " <advance 2>" & vbCrLf
        ' The four power jet values use strMid1 to strMid4 only. strMid5 to strMid8 still hold the
        ' solenoid angles from row 1b but are left out of this line.
        strMid1 = Form1.PowerJetOnRpm.Value
        strMid2 = Form1.PowerJetOffRpm.Value
        strMid3 = Form1.PowerJetOnTps.Value
        strMid4 = Form1.PowerJetOffTps.Value
        ' Order within this line is on rpm, off rpm, on TPS, off TPS.
        avrDataString &= "24: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " <power jet>" & vbCrLf
        ' str holds the advance 2 value from record 23 at this point, which is why it is reset
        ' before the check.
        str = 0
        If Form1.DutySolenoidEnable.Checked = True Then
            str = 1
        End If
        ' Record 25 is 1 only when DutySolenoidEnable is checked, otherwise 0.
        avrDataString &= "25: " & str & " <solenoid output type>" & vbCrLf
        ' Records 26 to 29 are single PV values sent as their controls hold them. The PV map
        ' number in 26 is kept apart from the PvMapSw flag in record 30.
        str = Form1.PvMap.Value
        avrDataString &= "26: " & str & " <pv setting nr>" & vbCrLf
        str = Form1.PvClosePosition.Value
        avrDataString &= "27: " & str & " <pv close>" & vbCrLf
        str = Form1.PvOpenPosition.Value
        avrDataString &= "28: " & str & " <pv open>" & vbCrLf
        str = Form1.PvDeviation.Value
        avrDataString &= "29: " & str & " <pv deviation>" & vbCrLf
        ' This reset clears the PV deviation value that record 29 left in str.
        str = 0
        ' Record 2a (pv test) is driven by the PowerUpTest box.
        If Form1.PowerUpTest.Checked = True Then
            str = 1
        End If
        avrDataString &= "2a: " & str & " <pv test>" & vbCrLf
        ' The two PV point counts refill strMid1 and strMid2. The next rows rebuild strMid1 to
        ' strMid8 before use, so the power jet TPS values still in strMid3 and strMid4 never reach
        ' a PV line.
        strMid1 = Form1.PvMap1Points.Value
        strMid2 = Form1.PvMap2Points.Value
        ' The PV map 1 count comes first, then map 2. The four PV rows below hold eight entries
        ' each. Map #1 comes before map #2, for the angles (2c, 2d) and for the revs (2e, 2f).
        avrDataString &= "2b: " & strMid1 & " " & strMid2 & " <nr pv points>" & vbCrLf
        ' PV angle entry n for map 1 here and PV rev entry n for map 1 in row 2e come from
        ' controls with the same index. This mirrors the pairing of 0a with 10 in the ignition
        ' tables.
        strMid1 = Form1.Pv1Angle1.Value
        strMid2 = Form1.Pv1Angle2.Value
        strMid3 = Form1.Pv1Angle3.Value
        strMid4 = Form1.Pv1Angle4.Value
        strMid5 = Form1.Pv1Angle5.Value
        strMid6 = Form1.Pv1Angle6.Value
        strMid7 = Form1.Pv1Angle7.Value
        strMid8 = Form1.Pv1Angle8.Value
        avrDataString &= "2c: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " <pv angle #1>" & vbCrLf
        strMid1 = Form1.Pv2Angle1.Value
        strMid2 = Form1.Pv2Angle2.Value
        strMid3 = Form1.Pv2Angle3.Value
        strMid4 = Form1.Pv2Angle4.Value
        strMid5 = Form1.Pv2Angle5.Value
        strMid6 = Form1.Pv2Angle6.Value
        strMid7 = Form1.Pv2Angle7.Value
        strMid8 = Form1.Pv2Angle8.Value
        avrDataString &= "2d: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " <pv angle #2>" & vbCrLf
        strMid1 = Form1.Pv1Rpm1.Value
        strMid2 = Form1.Pv1Rpm2.Value
        strMid3 = Form1.Pv1Rpm3.Value
        strMid4 = Form1.Pv1Rpm4.Value
        strMid5 = Form1.Pv1Rpm5.Value
        strMid6 = Form1.Pv1Rpm6.Value
        strMid7 = Form1.Pv1Rpm7.Value
        strMid8 = Form1.Pv1Rpm8.Value
        avrDataString &= "2e: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " <pv rev #1>" & vbCrLf
        ' Row 2f is the last table row; after it only the two flags in records 30 and 31 remain.
        strMid1 = Form1.Pv2Rpm1.Value
        strMid2 = Form1.Pv2Rpm2.Value
        strMid3 = Form1.Pv2Rpm3.Value
        strMid4 = Form1.Pv2Rpm4.Value
        strMid5 = Form1.Pv2Rpm5.Value
        strMid6 = Form1.Pv2Rpm6.Value
        strMid7 = Form1.Pv2Rpm7.Value
        strMid8 = Form1.Pv2Rpm8.Value
        avrDataString &= "2f: " & strMid1 & " " & strMid2 & " " & strMid3 & " " & strMid4 & " " & strMid5 & " " & strMid6 & " " & strMid7 & " " & strMid8 & " <pv rev #2>" & vbCrLf
        ' str still holds the pv test flag from record 2a. Without this reset, a checked
        ' PowerUpTest would make record 30 read 1 even with PvMapSw unchecked.
        str = 0
        If Form1.PvMapSw.Checked = True Then
            str = 1
        End If
        avrDataString &= "30: " & str & " <pv sw>" & vbCrLf
        ' Resetting again stops a checked PvMapSw from carrying 1 into the dynamic TPS flag.
        str = 0
        If Form1.DynamicTps.Checked = True Then
            str = 1
        End If
        ' Record 31 is the last line. It ends with vbCrLf like every other line, so the finished
        ' record always ends with a line break.
        avrDataString &= "31: " & str & " <dynamic TPS>" & vbCrLf
    End Sub
End Module
