' Event handlers that move configuration data between the form, ".zee" text files and a connected
' device's EEPROM. Save gathers the form's data into avrDataString and writes it to a file. Open
' reads a file back and accepts it only if its "01:" field names "PDCI-VJ23". Program writes
' dataArray to the device, reads the EEPROM back and compares the two, while Read accepts EEPROM
' contents only when two reads agree. Both device handlers stop Timer1 and disable the controls
' until they finish, and they report failure through the shared comErr flag.
Imports System.IO
Imports System.Drawing.Drawing2D

'==============================================================
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SaveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem1.Click
        Dim MyFile As StreamWriter
        ' Refreshes avrDataString from the form, so the save always writes what is currently
        ' shown.
        CollectData_pdcivj23()

        ' In VB, comparing a String with = Nothing is also true for an empty string, so empty data
        ' is refused here too.
        If (avrDataString = Nothing) Then
            MsgBox("Nothing to save!", vbOKOnly, "Error!")
            Exit Sub
        Else
            With SaveFileDialog1
                .DefaultExt = "zee"
                .FileName = "*.zee"
                .Filter = "*.zee|*.zee"
                .FilterIndex = 1
                .InitialDirectory = ""
                .OverwritePrompt = True
                .Title = "Save zee File"
                .RestoreDirectory = True
            End With

            If (SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                strFilename = SaveFileDialog1.FileName
                ' The False argument overwrites an existing file instead of appending to it.
                MyFile = New StreamWriter(strFilename, False)
                MyFile.Write(avrDataString)
                MyFile.Close()
                MyFile = Nothing
            End If
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        Dim MyFile As StreamReader
        Dim position As UInteger
        Dim dataLgt As UInteger

        ' Clearing the strings first means a cancelled dialog leaves avrDataString empty, and the
        ' Length check below then exits.
        avrDataString = ""
        flashDataString = ""

        OpenFileDialog1.FileName = "*.zee"

        With OpenFileDialog1
            .Filter = "*.zee|*.zee"
            .FilterIndex = 1
            .InitialDirectory = ""
            .Title = "Open zee File"
            .RestoreDirectory = True
        End With

        If (OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK) Then
            strFilename = OpenFileDialog1.FileName
            MyFile = New StreamReader(strFilename)
            avrDataString = MyFile.ReadToEnd
            MyFile.Close()
            MyFile = Nothing
        End If

        If (avrDataString.Length = 0) Then Exit Sub

        ' The field after the "01:" tag must be exactly "PDCI-VJ23"; anything else is rejected
        ' before the tabs are enabled or the data is shown.
        position = GetDataPosition(avrDataString, "01:", 0)
        dataLgt = GetDataLength(avrDataString, position)

        If (Not (avrDataString.Substring(position, dataLgt) = "PDCI-VJ23")) Then
            MsgBox("Incompatible data!", vbOKOnly, "Error!")
            Exit Sub
        End If

        TabControl1.Enabled = True

        ShowDataString_pdcivj23()
    End Sub

    Private Sub ButtonProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProgram.Click
        Dim i As UInteger
        Dim i2 As UInteger
        Dim i3 As UInteger
        Dim tmpString As String
        Dim dataReadArray(2048) As Byte

        ' Without a connection this jumps past EnableAllFunctions, so it only hides the progress
        ' bar and restarts Timer1.
        If (ftConnectStatus = 0) Then GoTo Exit_NotConnected

        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        CollectData_pdcivj23()

        ' Turns the collected string into dataArray, whose bytes the loop below sends one at a
        ' time, starting after AVR_SetAddress(7).
        ConvertAvrStringToEepData_pdcivj23(avrDataString)

        LabelProgram.BackColor = Color.Khaki
        LabelProgram.Text = "programming"
        Application.DoEvents()

        AVR_SetAddress(7)
        i = 0
        While (i < dataArraySize)
            AVR_WriteEeprom(dataArray(i))
            If (comErr = 1) Then GoTo Exit_Here

            i += 1
            ' Gives the percentage done; for example, 50 of 200 bytes sets the bar to 25.
            ProgressBar.Value = CInt(i / dataArraySize * 100)
        End While

        LabelProgram.BackColor = Color.Gold
        LabelProgram.Text = "verifying"
        Application.DoEvents()

        ' Copies the bytes just written into dataReadArray before dataArray is rebuilt from the
        ' device's read-back. From then on, dataArray holds the device's data, and a single
        ' mismatch within dataArraySize counts as an error.
        tmpString = ConvertAvrEepDataToString_pdcivj23(ReadAllEep(652))
        For i3 = 0 To 2047
            dataReadArray(i3) = dataArray(i3)
        Next

        ConvertAvrStringToEepData_pdcivj23(tmpString)

        For i2 = 0 To dataArraySize - 1
            If (dataReadArray(i2) <> dataArray(i2)) Then
                comErr = 1
                GoTo Exit_Here
            End If
        Next

        ' Called only when the write loop and the full comparison both pass.
        AVR_ApplyNewSettings()

Exit_Here:
        If (comErr = 0) Then
            LabelProgram.BackColor = Color.LightGreen
            LabelProgram.Text = "ok"
        End If
        If (comErr = 1) Then
            LabelProgram.BackColor = Color.Salmon
            LabelProgram.Text = "error"
        End If

        EnableAllFunctions(True)

Exit_NotConnected:
        ProgressBar.Visible = False

        Timer1.Enabled = True
    End Sub

    Private Sub ButtonRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRead.Click
        If (ftConnectStatus = 0) Then GoTo Exit_NotConnected

        Timer1.Enabled = False

        EnableAllFunctions(False)

        ProgressBar.Value = 0
        ProgressBar.Visible = True

        LabelRead.BackColor = Color.Khaki
        LabelRead.Text = "reading"
        Application.DoEvents()

        ' A failed read stops here, before anything is converted or shown.
        avrEepDataString = ReadAllEep(652)
        If (comErr = 1) Then GoTo Exit_Here

        LabelRead.BackColor = Color.Gold
        LabelRead.Text = "verifying"
        Application.DoEvents()

        ' A second read must match the first exactly, otherwise the read counts as failed.
        If (Not (avrEepDataString = ReadAllEep(652))) Then comErr = 1
        If (comErr = 1) Then GoTo Exit_Here

        LabelRead.BackColor = Color.LightGreen
        LabelRead.Text = "ok"

        ' The form's data is replaced only after both reads agree.
        avrDataString = ConvertAvrEepDataToString_pdcivj23(avrEepDataString)
        ShowDataString_pdcivj23()
        ' Skips the error label so that success keeps its "ok" display.
        GoTo Exit_Done

Exit_Here:
        If (comErr = 1) Then
            LabelRead.BackColor = Color.Salmon
            LabelRead.Text = "error"
        End If

Exit_Done:
        EnableAllFunctions(True)

Exit_NotConnected:
        ProgressBar.Visible = False

        Timer1.Enabled = True
    End Sub

End Class
'===============================================================
