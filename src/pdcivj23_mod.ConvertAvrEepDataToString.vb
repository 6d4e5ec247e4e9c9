' Turns a hex text dump of settings into a readable listing, one line per setting. Each line opens
' with a two-digit hex row label and ends with a name in angle brackets. The single function walks
' the dump forward through fixed character offsets. It converts each field with ConvertStrToDec,
' Convert16StrToDec or ConvertStrToSignedDec, scales it where needed, and appends the text to one
' growing string. The four version rows come from module-level values rather than the dump, so
' those must be set before the call for the listing to show them. The input is only read and never
' changed.
Partial Module pdcivj23_mod
    'AVR commands part 2  ---------------------------------------------------------------------------------------------
    Public Function ConvertAvrEepDataToString_pdcivj23(ByVal StringIn As String) As String
        ' Every name in this Dim is a String, so each numeric result below is turned into text
        ' when it is assigned; this needs Option Strict Off. The slots s0 to sj are reused by
        ' every row, so a row must fill all the slots it prints before it builds its line, or it
        ' repeats the previous row's values.
        Dim s0, s1, s2, s3, s4, s5, s6, s7, s8, s9, sa, sb, sc, sd, se, sf, sg, sh, si, sj, Result As String
        ' Entry 00 always prints with no value. Row labels count in hex (09, 0a to 0f, then 10),
        ' so inserting a row changes the label of every row after it.
        Result = "00: " & vbNewLine
        ' The four version lines do not come from StringIn. They show whatever those values hold
        ' when this is called; parsing of the dump starts at character 0 below.
        Result &= "01: " & AvrDeviceVerTxt & " <device ver>" & vbNewLine
        ' Form1's Timer1_Tick clears AvrDeviceVerTxt and AvrSoftwareVer when the unit is lost, but
        ' not AvrBootVer or AvrDataVer, so that handler alone does not empty rows 02 and 04.
        Result &= "02: " & AvrBootVer & " <boot ver>" & vbNewLine
        ' Form1 shows AvrSoftwareVer in TextBoxSoftwareVer, so row 03 and that box read the same
        ' value.
        Result &= "03: " & AvrSoftwareVer & " <software ver>" & vbNewLine
        Result &= "04: " & AvrDataVer & " <data ver>" & vbNewLine
        ' Offsets count characters of the hex text, two per byte, so byte n starts at character
        ' 2n. The last read is at character 1284, so StringIn needs at least 1286 characters; a
        ' shorter dump makes Substring throw ArgumentOutOfRangeException and no partial text is
        ' returned. A 4-character field is a 16-bit value, and "/ 10" is floating division, so 245
        ' gives 24.5 and 240 gives 24. The Double is turned into text with the current culture, so
        ' a comma-decimal locale prints 24,5.
        s0 = Convert16StrToDec(StringIn.Substring(0, 4)) / 10
        ' Every field below is read at a fixed offset, and the offsets only grow, so each row's
        ' place in the listing follows its field's place in the dump.
        Result &= "05: " & s0 & " <static angle>" & vbNewLine
        ' Rev limit is one byte multiplied by 100, so 120 gives 12000. Delay comp below is one
        ' byte multiplied by 10, so 15 gives 150.
        s0 = ConvertStrToDec(StringIn.Substring(4, 2)) * 100
        ' Rev limit is byte 2 of the dump (characters 4 and 5), and delay comp is byte 3. If
        ' ConvertStrToDec returns 0 to 255 for two hex characters, rev limit can show at most
        ' 25500 and delay comp at most 2550.
        Result &= "06: " & s0 & " <rev limit>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(6, 2)) * 10
        Result &= "07: " & s0 & " <delay comp>" & vbNewLine
        ' Pulse per rev and ign setting nr are single bytes printed as read, with no scaling.
        s0 = ConvertStrToDec(StringIn.Substring(8, 2))
        Result &= "08: " & s0 & " <pulse per rev>" & vbNewLine
        ' Ign setting nr, byte 5, ends the header. Characters 12 to 91 (bytes 6 to 45) are not
        ' read, so the first angle table begins at character 92.
        s0 = ConvertStrToDec(StringIn.Substring(10, 2))
        Result &= "09: " & s0 & " <ign setting nr>" & vbNewLine
        'page 0
        s0 = Convert16StrToDec(StringIn.Substring(92, 4)) / 10
        s1 = Convert16StrToDec(StringIn.Substring(96, 4)) / 10
        s2 = Convert16StrToDec(StringIn.Substring(100, 4)) / 10
        s3 = Convert16StrToDec(StringIn.Substring(104, 4)) / 10
        s4 = Convert16StrToDec(StringIn.Substring(108, 4)) / 10
        s5 = Convert16StrToDec(StringIn.Substring(112, 4)) / 10
        s6 = Convert16StrToDec(StringIn.Substring(116, 4)) / 10
        s7 = Convert16StrToDec(StringIn.Substring(120, 4)) / 10
        s8 = Convert16StrToDec(StringIn.Substring(124, 4)) / 10
        s9 = Convert16StrToDec(StringIn.Substring(128, 4)) / 10
        sa = Convert16StrToDec(StringIn.Substring(132, 4)) / 10
        sb = Convert16StrToDec(StringIn.Substring(136, 4)) / 10
        sc = Convert16StrToDec(StringIn.Substring(140, 4)) / 10
        sd = Convert16StrToDec(StringIn.Substring(144, 4)) / 10
        se = Convert16StrToDec(StringIn.Substring(148, 4)) / 10
        sf = Convert16StrToDec(StringIn.Substring(152, 4)) / 10
        sg = Convert16StrToDec(StringIn.Substring(156, 4)) / 10
        sh = Convert16StrToDec(StringIn.Substring(160, 4)) / 10
        si = Convert16StrToDec(StringIn.Substring(164, 4)) / 10
        ' Entry k of a table, counting from 0, starts at the table's first character plus 4k. Here
        ' k = 19 gives 92 + 76 = 168, the last of the twenty entries.
        sj = Convert16StrToDec(StringIn.Substring(168, 4)) / 10
        ' Each angle row prints all twenty entries, whatever the point counts in row 16 say, so
        ' entries past the count show whatever the dump holds there. Values are separated by
        ' single spaces, with one more space before the label.
        Result &= "0a: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & s8 & " " & s9 & " " & sa & " " & sb & " " & sc & " " & sd & " " & se & " " & sf & " " & sg & " " & sh & " " & si & " " & sj & " <ign angle #1 TPS 0-33%>" & vbNewLine
        'page 1
        s0 = Convert16StrToDec(StringIn.Substring(172, 4)) / 10
        s1 = Convert16StrToDec(StringIn.Substring(176, 4)) / 10
        s2 = Convert16StrToDec(StringIn.Substring(180, 4)) / 10
        s3 = Convert16StrToDec(StringIn.Substring(184, 4)) / 10
        s4 = Convert16StrToDec(StringIn.Substring(188, 4)) / 10
        s5 = Convert16StrToDec(StringIn.Substring(192, 4)) / 10
        s6 = Convert16StrToDec(StringIn.Substring(196, 4)) / 10
        s7 = Convert16StrToDec(StringIn.Substring(200, 4)) / 10
        s8 = Convert16StrToDec(StringIn.Substring(204, 4)) / 10
        s9 = Convert16StrToDec(StringIn.Substring(208, 4)) / 10
        sa = Convert16StrToDec(StringIn.Substring(212, 4)) / 10
        sb = Convert16StrToDec(StringIn.Substring(216, 4)) / 10
        sc = Convert16StrToDec(StringIn.Substring(220, 4)) / 10
        sd = Convert16StrToDec(StringIn.Substring(224, 4)) / 10
        se = Convert16StrToDec(StringIn.Substring(228, 4)) / 10
        sf = Convert16StrToDec(StringIn.Substring(232, 4)) / 10
        sg = Convert16StrToDec(StringIn.Substring(236, 4)) / 10
        sh = Convert16StrToDec(StringIn.Substring(240, 4)) / 10
        si = Convert16StrToDec(StringIn.Substring(244, 4)) / 10
        sj = Convert16StrToDec(StringIn.Substring(248, 4)) / 10
        ' This table ends at character 251, and the next read jumps to 332. Characters 252 to 331
        ' are not read; that is 80 characters, the size of one more table of twenty 16-bit
        ' entries.
        Result &= "0b: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & s8 & " " & s9 & " " & sa & " " & sb & " " & sc & " " & sd & " " & se & " " & sf & " " & sg & " " & sh & " " & si & " " & sj & " <ign angle #2 TPS 0-33%>" & vbNewLine
        'page 2  
        s0 = Convert16StrToDec(StringIn.Substring(332, 4)) / 10
        s1 = Convert16StrToDec(StringIn.Substring(336, 4)) / 10
        s2 = Convert16StrToDec(StringIn.Substring(340, 4)) / 10
        s3 = Convert16StrToDec(StringIn.Substring(344, 4)) / 10
        s4 = Convert16StrToDec(StringIn.Substring(348, 4)) / 10
        s5 = Convert16StrToDec(StringIn.Substring(352, 4)) / 10
        s6 = Convert16StrToDec(StringIn.Substring(356, 4)) / 10
        s7 = Convert16StrToDec(StringIn.Substring(360, 4)) / 10
        s8 = Convert16StrToDec(StringIn.Substring(364, 4)) / 10
        s9 = Convert16StrToDec(StringIn.Substring(368, 4)) / 10
        sa = Convert16StrToDec(StringIn.Substring(372, 4)) / 10
        sb = Convert16StrToDec(StringIn.Substring(376, 4)) / 10
        sc = Convert16StrToDec(StringIn.Substring(380, 4)) / 10
        sd = Convert16StrToDec(StringIn.Substring(384, 4)) / 10
        se = Convert16StrToDec(StringIn.Substring(388, 4)) / 10
        sf = Convert16StrToDec(StringIn.Substring(392, 4)) / 10
        sg = Convert16StrToDec(StringIn.Substring(396, 4)) / 10
        sh = Convert16StrToDec(StringIn.Substring(400, 4)) / 10
        si = Convert16StrToDec(StringIn.Substring(404, 4)) / 10
        sj = Convert16StrToDec(StringIn.Substring(408, 4)) / 10
        ' Row labels pair the tables by TPS band. Each band has a #1 table on an even page and a
        ' #2 table on the following odd page, in the same order as rev rows 10 to 15.
        Result &= "0c: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & s8 & " " & s9 & " " & sa & " " & sb & " " & sc & " " & sd & " " & se & " " & sf & " " & sg & " " & sh & " " & si & " " & sj & " <ign angle #1 TPS 66%>" & vbNewLine
        'page 3 
        s0 = Convert16StrToDec(StringIn.Substring(412, 4)) / 10
        s1 = Convert16StrToDec(StringIn.Substring(416, 4)) / 10
        s2 = Convert16StrToDec(StringIn.Substring(420, 4)) / 10
        s3 = Convert16StrToDec(StringIn.Substring(424, 4)) / 10
        s4 = Convert16StrToDec(StringIn.Substring(428, 4)) / 10
        s5 = Convert16StrToDec(StringIn.Substring(432, 4)) / 10
        s6 = Convert16StrToDec(StringIn.Substring(436, 4)) / 10
        s7 = Convert16StrToDec(StringIn.Substring(440, 4)) / 10
        s8 = Convert16StrToDec(StringIn.Substring(444, 4)) / 10
        s9 = Convert16StrToDec(StringIn.Substring(448, 4)) / 10
        sa = Convert16StrToDec(StringIn.Substring(452, 4)) / 10
        sb = Convert16StrToDec(StringIn.Substring(456, 4)) / 10
        sc = Convert16StrToDec(StringIn.Substring(460, 4)) / 10
        sd = Convert16StrToDec(StringIn.Substring(464, 4)) / 10
        se = Convert16StrToDec(StringIn.Substring(468, 4)) / 10
        sf = Convert16StrToDec(StringIn.Substring(472, 4)) / 10
        sg = Convert16StrToDec(StringIn.Substring(476, 4)) / 10
        sh = Convert16StrToDec(StringIn.Substring(480, 4)) / 10
        si = Convert16StrToDec(StringIn.Substring(484, 4)) / 10
        sj = Convert16StrToDec(StringIn.Substring(488, 4)) / 10
        Result &= "0d: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & s8 & " " & s9 & " " & sa & " " & sb & " " & sc & " " & sd & " " & se & " " & sf & " " & sg & " " & sh & " " & si & " " & sj & " <ign angle #2 TPS 66%>" & vbNewLine
        'page 4 
        s0 = Convert16StrToDec(StringIn.Substring(572, 4)) / 10
        s1 = Convert16StrToDec(StringIn.Substring(576, 4)) / 10
        s2 = Convert16StrToDec(StringIn.Substring(580, 4)) / 10
        s3 = Convert16StrToDec(StringIn.Substring(584, 4)) / 10
        s4 = Convert16StrToDec(StringIn.Substring(588, 4)) / 10
        s5 = Convert16StrToDec(StringIn.Substring(592, 4)) / 10
        s6 = Convert16StrToDec(StringIn.Substring(596, 4)) / 10
        s7 = Convert16StrToDec(StringIn.Substring(600, 4)) / 10
        s8 = Convert16StrToDec(StringIn.Substring(604, 4)) / 10
        s9 = Convert16StrToDec(StringIn.Substring(608, 4)) / 10
        sa = Convert16StrToDec(StringIn.Substring(612, 4)) / 10
        sb = Convert16StrToDec(StringIn.Substring(616, 4)) / 10
        sc = Convert16StrToDec(StringIn.Substring(620, 4)) / 10
        sd = Convert16StrToDec(StringIn.Substring(624, 4)) / 10
        se = Convert16StrToDec(StringIn.Substring(628, 4)) / 10
        sf = Convert16StrToDec(StringIn.Substring(632, 4)) / 10
        sg = Convert16StrToDec(StringIn.Substring(636, 4)) / 10
        sh = Convert16StrToDec(StringIn.Substring(640, 4)) / 10
        si = Convert16StrToDec(StringIn.Substring(644, 4)) / 10
        sj = Convert16StrToDec(StringIn.Substring(648, 4)) / 10
        Result &= "0e: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & s8 & " " & s9 & " " & sa & " " & sb & " " & sc & " " & sd & " " & se & " " & sf & " " & sg & " " & sh & " " & si & " " & sj & " <ign angle #1 TPS 100%>" & vbNewLine
        'page 5 
        s0 = Convert16StrToDec(StringIn.Substring(652, 4)) / 10
        s1 = Convert16StrToDec(StringIn.Substring(656, 4)) / 10
        s2 = Convert16StrToDec(StringIn.Substring(660, 4)) / 10
        s3 = Convert16StrToDec(StringIn.Substring(664, 4)) / 10
        s4 = Convert16StrToDec(StringIn.Substring(668, 4)) / 10
        s5 = Convert16StrToDec(StringIn.Substring(672, 4)) / 10
        s6 = Convert16StrToDec(StringIn.Substring(676, 4)) / 10
        s7 = Convert16StrToDec(StringIn.Substring(680, 4)) / 10
        s8 = Convert16StrToDec(StringIn.Substring(684, 4)) / 10
        s9 = Convert16StrToDec(StringIn.Substring(688, 4)) / 10
        sa = Convert16StrToDec(StringIn.Substring(692, 4)) / 10
        sb = Convert16StrToDec(StringIn.Substring(696, 4)) / 10
        sc = Convert16StrToDec(StringIn.Substring(700, 4)) / 10
        sd = Convert16StrToDec(StringIn.Substring(704, 4)) / 10
        se = Convert16StrToDec(StringIn.Substring(708, 4)) / 10
        sf = Convert16StrToDec(StringIn.Substring(712, 4)) / 10
        sg = Convert16StrToDec(StringIn.Substring(716, 4)) / 10
        sh = Convert16StrToDec(StringIn.Substring(720, 4)) / 10
        si = Convert16StrToDec(StringIn.Substring(724, 4)) / 10
        sj = Convert16StrToDec(StringIn.Substring(728, 4)) / 10
        ' This is the last table of 16-bit entries. From here to row 15, every value is one byte
        ' (two characters) read with ConvertStrToDec.
        Result &= "0f: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & s8 & " " & s9 & " " & sa & " " & sb & " " & sc & " " & sd & " " & se & " " & sf & " " & sg & " " & sh & " " & si & " " & sj & " <ign angle #2 TPS 100%>" & vbNewLine
        ' Rev tables are 20 single bytes (40 characters) each. The first starts at 772, so
        ' characters 732 to 771 are not read. Ranges are 120 characters apart (772, 892, 1012),
        ' which leaves 40 unread characters after each pair of tables.
        s0 = ConvertStrToDec(StringIn.Substring(772, 2))
        s1 = ConvertStrToDec(StringIn.Substring(774, 2))
        s2 = ConvertStrToDec(StringIn.Substring(776, 2))
        s3 = ConvertStrToDec(StringIn.Substring(778, 2))
        s4 = ConvertStrToDec(StringIn.Substring(780, 2))
        s5 = ConvertStrToDec(StringIn.Substring(782, 2))
        s6 = ConvertStrToDec(StringIn.Substring(784, 2))
        s7 = ConvertStrToDec(StringIn.Substring(786, 2))
        s8 = ConvertStrToDec(StringIn.Substring(788, 2))
        s9 = ConvertStrToDec(StringIn.Substring(790, 2))
        sa = ConvertStrToDec(StringIn.Substring(792, 2))
        sb = ConvertStrToDec(StringIn.Substring(794, 2))
        sc = ConvertStrToDec(StringIn.Substring(796, 2))
        sd = ConvertStrToDec(StringIn.Substring(798, 2))
        se = ConvertStrToDec(StringIn.Substring(800, 2))
        sf = ConvertStrToDec(StringIn.Substring(802, 2))
        sg = ConvertStrToDec(StringIn.Substring(804, 2))
        sh = ConvertStrToDec(StringIn.Substring(806, 2))
        si = ConvertStrToDec(StringIn.Substring(808, 2))
        ' Entry k of a rev table is at the table start plus 2k, so the twentieth entry here, k =
        ' 19, is at 772 + 38 = 810.
        sj = ConvertStrToDec(StringIn.Substring(810, 2))
        ' Revs are scaled by appending the text "00", not by multiplying. A value of 125 prints as
        ' 12500, but 0 prints as 000, unlike the rev limit at 06, where 0 * 100 prints 0. Changing
        ' the scale means changing this string, not the reads.
        Result &= "10: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " & s5 & "00 " & s6 & "00 " & s7 & "00 " & s8 & "00 " & s9 & "00 " & sa & "00 " & sb & "00 " & sc & "00 " & sd & "00 " & se & "00 " & sf & "00 " & sg & "00 " & sh & "00 " & si & "00 " & sj & "00 " & " <ign rev #1 TPS 0-33%>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(812, 2))
        s1 = ConvertStrToDec(StringIn.Substring(814, 2))
        s2 = ConvertStrToDec(StringIn.Substring(816, 2))
        s3 = ConvertStrToDec(StringIn.Substring(818, 2))
        s4 = ConvertStrToDec(StringIn.Substring(820, 2))
        s5 = ConvertStrToDec(StringIn.Substring(822, 2))
        s6 = ConvertStrToDec(StringIn.Substring(824, 2))
        s7 = ConvertStrToDec(StringIn.Substring(826, 2))
        s8 = ConvertStrToDec(StringIn.Substring(828, 2))
        s9 = ConvertStrToDec(StringIn.Substring(830, 2))
        sa = ConvertStrToDec(StringIn.Substring(832, 2))
        sb = ConvertStrToDec(StringIn.Substring(834, 2))
        sc = ConvertStrToDec(StringIn.Substring(836, 2))
        sd = ConvertStrToDec(StringIn.Substring(838, 2))
        se = ConvertStrToDec(StringIn.Substring(840, 2))
        sf = ConvertStrToDec(StringIn.Substring(842, 2))
        sg = ConvertStrToDec(StringIn.Substring(844, 2))
        sh = ConvertStrToDec(StringIn.Substring(846, 2))
        si = ConvertStrToDec(StringIn.Substring(848, 2))
        sj = ConvertStrToDec(StringIn.Substring(850, 2))
        ' Row 11 reads characters 812 to 851, straight after row 10, so the two rev tables of one
        ' band are contiguous, like the two angle tables of a band.
        Result &= "11: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " &
                    s5 & "00 " & s6 & "00 " & s7 & "00 " & s8 & "00 " & s9 & "00 " & sa & "00 " & sb & "00 " & sc & "00 " & sd & "00 " & se & "00 " & sf & "00 " & sg & "00 " & sh & "00 " & si & "00 " & sj & "00 " & " <ign rev #2 TPS 0-33%>" & vbNewLine
        ' Characters 852 to 891 are skipped, matching the gap after each pair of angle tables.
        s0 = ConvertStrToDec(StringIn.Substring(892, 2))
        s1 = ConvertStrToDec(StringIn.Substring(894, 2))
        s2 = ConvertStrToDec(StringIn.Substring(896, 2))
        s3 = ConvertStrToDec(StringIn.Substring(898, 2))
        s4 = ConvertStrToDec(StringIn.Substring(900, 2))
        s5 = ConvertStrToDec(StringIn.Substring(902, 2))
        s6 = ConvertStrToDec(StringIn.Substring(904, 2))
        s7 = ConvertStrToDec(StringIn.Substring(906, 2))
        s8 = ConvertStrToDec(StringIn.Substring(908, 2))
        s9 = ConvertStrToDec(StringIn.Substring(910, 2))
        sa = ConvertStrToDec(StringIn.Substring(912, 2))
        sb = ConvertStrToDec(StringIn.Substring(914, 2))
        sc = ConvertStrToDec(StringIn.Substring(916, 2))
        sd = ConvertStrToDec(StringIn.Substring(918, 2))
        se = ConvertStrToDec(StringIn.Substring(920, 2))
        sf = ConvertStrToDec(StringIn.Substring(922, 2))
        sg = ConvertStrToDec(StringIn.Substring(924, 2))
        sh = ConvertStrToDec(StringIn.Substring(926, 2))
        si = ConvertStrToDec(StringIn.Substring(928, 2))
        sj = ConvertStrToDec(StringIn.Substring(930, 2))
        ' Row 12 starts at 892 = 772 + 120: two 40-character tables plus the 40-character gap
        ' after them.
        Result &= "12: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " &
            s5 & "00 " & s6 & "00 " & s7 & "00 " & s8 & "00 " & s9 & "00 " & sa & "00 " & sb & "00 " & sc & "00 " & sd & "00 " & se & "00 " & sf & "00 " & sg & "00 " & sh & "00 " & si & "00 " & sj & "00 " & " <ign rev #1 TPS 66%>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(932, 2))
        s1 = ConvertStrToDec(StringIn.Substring(934, 2))
        s2 = ConvertStrToDec(StringIn.Substring(936, 2))
        s3 = ConvertStrToDec(StringIn.Substring(938, 2))
        s4 = ConvertStrToDec(StringIn.Substring(940, 2))
        s5 = ConvertStrToDec(StringIn.Substring(942, 2))
        s6 = ConvertStrToDec(StringIn.Substring(944, 2))
        s7 = ConvertStrToDec(StringIn.Substring(946, 2))
        s8 = ConvertStrToDec(StringIn.Substring(948, 2))
        s9 = ConvertStrToDec(StringIn.Substring(950, 2))
        sa = ConvertStrToDec(StringIn.Substring(952, 2))
        sb = ConvertStrToDec(StringIn.Substring(954, 2))
        sc = ConvertStrToDec(StringIn.Substring(956, 2))
        sd = ConvertStrToDec(StringIn.Substring(958, 2))
        se = ConvertStrToDec(StringIn.Substring(960, 2))
        sf = ConvertStrToDec(StringIn.Substring(962, 2))
        sg = ConvertStrToDec(StringIn.Substring(964, 2))
        sh = ConvertStrToDec(StringIn.Substring(966, 2))
        si = ConvertStrToDec(StringIn.Substring(968, 2))
        sj = ConvertStrToDec(StringIn.Substring(970, 2))
        Result &= "13: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " &
            s5 & "00 " & s6 & "00 " & s7 & "00 " & s8 & "00 " & s9 & "00 " & sa & "00 " & sb & "00 " & sc & "00 " & sd & "00 " & se & "00 " & sf & "00 " & sg & "00 " & sh & "00 " & si & "00 " & sj & "00 " & " <ign rev #2 TPS 66%>" & vbNewLine
        ' Row 14 starts at 772 + 2 * 120 = 1012, following the same 120-character step.
        s0 = ConvertStrToDec(StringIn.Substring(1012, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1014, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1016, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1018, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1020, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1022, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1024, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1026, 2))
        s8 = ConvertStrToDec(StringIn.Substring(1028, 2))
        s9 = ConvertStrToDec(StringIn.Substring(1030, 2))
        sa = ConvertStrToDec(StringIn.Substring(1032, 2))
        sb = ConvertStrToDec(StringIn.Substring(1034, 2))
        sc = ConvertStrToDec(StringIn.Substring(1036, 2))
        sd = ConvertStrToDec(StringIn.Substring(1038, 2))
        se = ConvertStrToDec(StringIn.Substring(1040, 2))
        sf = ConvertStrToDec(StringIn.Substring(1042, 2))
        sg = ConvertStrToDec(StringIn.Substring(1044, 2))
        sh = ConvertStrToDec(StringIn.Substring(1046, 2))
        si = ConvertStrToDec(StringIn.Substring(1048, 2))
        sj = ConvertStrToDec(StringIn.Substring(1050, 2))
        Result &= "14: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " &
        s5 & "00 " & s6 & "00 " & s7 & "00 " & s8 & "00 " & s9 & "00 " & sa & "00 " & sb & "00 " & sc & "00 " & sd & "00 " & se & "00 " & sf & "00 " & sg & "00 " & sh & "00 " & si & "00 " & sj & "00 " & " <ign rev #1 TPS 100%>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1052, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1054, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1056, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1058, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1060, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1062, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1064, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1066, 2))
        s8 = ConvertStrToDec(StringIn.Substring(1068, 2))
        s9 = ConvertStrToDec(StringIn.Substring(1070, 2))
        sa = ConvertStrToDec(StringIn.Substring(1072, 2))
        sb = ConvertStrToDec(StringIn.Substring(1074, 2))
        sc = ConvertStrToDec(StringIn.Substring(1076, 2))
        sd = ConvertStrToDec(StringIn.Substring(1078, 2))
        se = ConvertStrToDec(StringIn.Substring(1080, 2))
        sf = ConvertStrToDec(StringIn.Substring(1082, 2))
        sg = ConvertStrToDec(StringIn.Substring(1084, 2))
        sh = ConvertStrToDec(StringIn.Substring(1086, 2))
        si = ConvertStrToDec(StringIn.Substring(1088, 2))
        sj = ConvertStrToDec(StringIn.Substring(1090, 2))
        ' Row 15 ends at character 1091, with the last value of the ignition rev tables.
        Result &= "15: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " &
            s5 & "00 " & s6 & "00 " & s7 & "00 " & s8 & "00 " & s9 & "00 " & sa & "00 " & sb & "00 " & sc & "00 " & sd & "00 " & se & "00 " & sf & "00 " & sg & "00 " & sh & "00 " & si & "00 " & sj & "00 " & " <ign rev #2 TPS 100%>" & vbNewLine
        ' Characters 1092 and 1093 (byte 546) are skipped. The two point counts are printed raw,
        ' side by side on one row.
        s0 = ConvertStrToDec(StringIn.Substring(1094, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1096, 2))
        ' The two counts are bytes 547 and 548. They are printed with one space between them and
        ' one before the label.
        Result &= "16: " & s0 & " " & s1 & " " & "<nr ign points>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1098, 2))
        ' Enable TPS is byte 549, printed as the stored number, with no mapping to on or off text.
        Result &= "17: " & s0 & " " & "<enable TPS>" & vbNewLine
        ' TPS close and open are 16-bit raw values with no scaling, unlike the 16-bit angle
        ' entries, which are divided by 10.
        s0 = Convert16StrToDec(StringIn.Substring(1100, 4))
        ' TPS close is bytes 550 and 551 of the dump. FormCalibrateTpsClose writes this value low
        ' byte first at address 559, nine higher. TPS open at bytes 552 and 553 matches its
        ' address 561 the same way.
        Result &= "18: " & s0 & " " & "<TPS close>" & vbNewLine
        s0 = Convert16StrToDec(StringIn.Substring(1104, 4))
        Result &= "19: " & s0 & " " & "<TPS open>" & vbNewLine

        'dynamic rev limit
        s0 = ConvertStrToDec(StringIn.Substring(1108, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1110, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1112, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1114, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1116, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1118, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1120, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1122, 2))
        ' Row 1a appends "00" as text, like the rev tables, so a byte of 0 prints 000 and 90
        ' prints 9000. Its eight bytes are 554 to 561.
        Result &= "1a: " & s0 & "00" & " " & s1 & "00" & " " & s2 & "00" & " " & s3 & "00" & " " & s4 & "00" & " " & s5 & "00" & " " & s6 & "00" & " " & s7 & "00" & " <duty sol rev>" & vbNewLine

        'power enrich solenoid control
        s0 = ConvertStrToDec(StringIn.Substring(1124, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1126, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1128, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1130, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1132, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1134, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1136, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1138, 2))
        ' Row 1b prints its eight bytes, 562 to 569, unscaled.
        Result &= "1b: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & "<duty sol power>" & vbNewLine
        ' The shift light is one byte multiplied by 100 as a number, so 0 prints 0 and 95 prints
        ' 9500.
        s0 = ConvertStrToDec(StringIn.Substring(1140, 2)) * 100
        Result &= "1c: " & s0 & " " & "<shift light>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1142, 2))
        ' Kill time, smart shift, TCT mode and ign sw are single bytes 571 to 574, read unsigned
        ' and printed unscaled.
        Result &= "1d: " & s0 & " " & "<kill time>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1144, 2))
        Result &= "1e: " & s0 & " " & "<smart shift>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1146, 2))
        Result &= "1f: " & s0 & " " & "<TCT mode>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1148, 2))
        Result &= "20: " & s0 & " " & "<ign sw>" & vbNewLine
        ' The advance offsets are one signed byte in tenths, read with the signed reader, unlike
        ' the byte fields around them. If ConvertStrToSignedDec returns -15, the line shows -1.5.
        s0 = ConvertStrToSignedDec(StringIn.Substring(1150, 2)) / 10
        Result &= "21: " & s0 & " " & "<advance>" & vbNewLine
        s0 = ConvertStrToSignedDec(StringIn.Substring(1152, 2)) / 10
        Result &= "22: " & s0 & " " & "<advance 1>" & vbNewLine
        s0 = ConvertStrToSignedDec(StringIn.Substring(1154, 2)) / 10
        Result &= "23: " & s0 & " " & "<advance 2>" & vbNewLine
        ' The first two power jet bytes are rpm / 100 like every other rpm byte, read unsigned and
        ' multiplied by 100 as numbers, so 156 prints 15600 and 0 prints 0. The last two are signed
        ' and shown unscaled.
        s0 = ConvertStrToDec(StringIn.Substring(1156, 2)) * 100
        s1 = ConvertStrToDec(StringIn.Substring(1158, 2)) * 100
        s2 = ConvertStrToSignedDec(StringIn.Substring(1160, 2))
        s3 = ConvertStrToSignedDec(StringIn.Substring(1162, 2))
        ' If the four reads give 156, 150, -3 and 5, this line prints "24: 15600 15000 -3 5 <power
        ' jet>".
        Result &= "24: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & "<power jet>" & vbNewLine
        ' The solenoid output type is read signed, like the advance and power jet fields before
        ' it.
        s0 = ConvertStrToSignedDec(StringIn.Substring(1164, 2))
        Result &= "25: " & s0 & " " & "<solenoid output type>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1166, 2))
        ' Pv setting nr is byte 583, read unsigned and printed unscaled.
        Result &= "26: " & s0 & " " & "<pv setting nr>" & vbNewLine
        ' Pv close and open are 16-bit raw values, read the same way as TPS close and open.
        s0 = Convert16StrToDec(StringIn.Substring(1168, 4))
        ' Bytes 584 to 587 hold pv close and then pv open, at four characters per value.
        Result &= "27: " & s0 & " " & "<pv close>" & vbNewLine
        s0 = Convert16StrToDec(StringIn.Substring(1172, 4))
        Result &= "28: " & s0 & " " & "<pv open>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1176, 2))
        ' Pv deviation and pv test are bytes 588 and 589, both read unsigned and printed unscaled.
        Result &= "29: " & s0 & " " & "<pv deviation>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1178, 2))
        Result &= "2a: " & s0 & " " & "<pv test>" & vbNewLine

        ' Characters 1180 and 1181 are skipped before the pv point counts, and characters 1186 to
        ' 1201 are skipped after them.
        s0 = ConvertStrToDec(StringIn.Substring(1182, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1184, 2))
        ' The pv point counts are bytes 591 and 592.
        Result &= "2b: " & s0 & " " & s1 & " " & "<nr pv points>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1202, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1204, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1206, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1208, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1210, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1212, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1214, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1216, 2))
        ' Unlike the ignition angle rows, pv angles are single unsigned bytes with no division by
        ' 10, so a stored 25 shows as 25, not 2.5.
        Result &= "2c: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & "<pv angle #1>" & vbNewLine

        ' The second pv angle table follows the first with no gap. Characters 1234 to 1249 are
        ' skipped before the pv rev tables.
        s0 = ConvertStrToDec(StringIn.Substring(1218, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1220, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1222, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1224, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1226, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1228, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1230, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1232, 2))
        ' Rows 2c and 2d hold eight values each, against twenty in the ignition rows. Only slots
        ' s0 to s7 are refilled; s8 to sj still hold row 15's values but are not printed here.
        Result &= "2d: " & s0 & " " & s1 & " " & s2 & " " & s3 & " " & s4 & " " & s5 & " " & s6 & " " & s7 & " " & "<pv angle #2>" & vbNewLine
        ' The pv rev tables use the appended "00" like the ignition rev tables, so 0 prints as 000
        ' and 85 as 8500.
        s0 = ConvertStrToDec(StringIn.Substring(1250, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1252, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1254, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1256, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1258, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1260, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1262, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1264, 2))
        ' The two pv rev tables are contiguous, at characters 1250 to 1265 and 1266 to 1281, eight
        ' bytes each.
        Result &= "2e: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " & s5 & "00 " & s6 & "00 " & s7 & "00 " & "<pv rev #1>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1266, 2))
        s1 = ConvertStrToDec(StringIn.Substring(1268, 2))
        s2 = ConvertStrToDec(StringIn.Substring(1270, 2))
        s3 = ConvertStrToDec(StringIn.Substring(1272, 2))
        s4 = ConvertStrToDec(StringIn.Substring(1274, 2))
        s5 = ConvertStrToDec(StringIn.Substring(1276, 2))
        s6 = ConvertStrToDec(StringIn.Substring(1278, 2))
        s7 = ConvertStrToDec(StringIn.Substring(1280, 2))
        ' Unlike the ignition rev rows, the label here follows the last "00 " directly, with a
        ' single space.
        Result &= "2f: " & s0 & "00 " & s1 & "00 " & s2 & "00 " & s3 & "00 " & s4 & "00 " & s5 & "00 " & s6 & "00 " & s7 & "00 " & "<pv rev #2>" & vbNewLine
        s0 = ConvertStrToDec(StringIn.Substring(1282, 2))
        ' Pv sw is byte 641, read unsigned and printed unscaled.
        Result &= "30: " & s0 & " " & "<pv sw>" & vbNewLine
        ' Assigning to the function name sets the return value without leaving the function, so
        ' the read below still runs. If that read throws, the caller gets the exception, not this
        ' partial listing.
        ConvertAvrEepDataToString_pdcivj23 = Result
        ' Dynamic TPS, byte 642, is the last field. Row label 31 is hex for 49, so the listing
        ' holds 50 lines from 00 to 31, each ending in vbNewLine.
        s0 = ConvertStrToDec(StringIn.Substring(1284, 2))
        Result &= "31: " & s0 & " " & "<dynamic TPS>" & vbNewLine
        ' The function returns whatever was assigned to its name last, so this assignment must
        ' stay after the final append to Result.
        ConvertAvrEepDataToString_pdcivj23 = Result
    End Function

End Module
