' Polls an FTDI D2XX device and the AVR behind it on each Timer1 tick, and updates the connection
' boxes and which controls can be used. The tick shares its state with AVR_FT_Connect, AVR_GetCTS
' and AVR_ReadDeviceIdent through ftConnectStatus, avrConnectStatus, comErr, AvrDeviceVerTxt and
' AvrSoftwareVer. The AVR is identified once, when the cable check first succeeds, and later ticks
' only redraw the display. Other handlers open the tool forms modelessly, hook every NumericUpDown
' on the form so that text written by code reaches its Value, and enable the ignition map 1 rpm
' and angle boxes up to the chosen point count.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts ticks while LabelRead or LabelProgram shows a result colour. It is reset at 10, so
    ''' the Byte never comes near overflow.
    ''' </summary>
    Dim seconds As Byte


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim ftStatus As D2XX_mod.FT_STATUS
        Dim ftResult As Long

        ' The count grows only while a result is shown. Ten such ticks in a row, e.g. 10 ticks
        ' after a green LabelRead, put both labels back to "---".
        If LabelRead.BackColor <> Color.Gainsboro Or LabelProgram.BackColor <> Color.Gainsboro Then
            seconds = seconds + 1
        End If
        If seconds >= 10 Then
            LabelRead.Text = "---"
            LabelRead.BackColor = Color.Gainsboro
            LabelProgram.Text = "---"
            LabelProgram.BackColor = Color.Gainsboro
            seconds = 0
        End If

        '   is device connected
        If ftConnectStatus = 0 Then
            ' With no device open, each tick tries to connect. On success the tick goes straight
            ' to the cable check without calling FT_GetStatus.
            Call AVR_FT_Connect()
            If comErr = 1 Then GoTo ShowStatus
        Else
            ' FT_GetStatus works here as a liveness probe, and only its returned status is
            ' checked.
            ftStatus = D2XX_mod.FT_GetStatus(ftHandle, rxSize, txSize, bW)
            If ftStatus <> D2XX_mod.FT_STATUS.FT_OK Then
                ' Clearing both flags makes the next tick reconnect and identify the AVR again
                ' from scratch.
                ftConnectStatus = 0
                avrConnectStatus = 0
                GoTo ShowStatus
            End If
        End If

        '   question about cable for communication (Tx)
        ftResult = AVR_GetCTS()
        ' A zero cable reading drops only the AVR flag, and the next nonzero reading then starts a
        ' new identification.
        If ftResult = 0 Then
            avrConnectStatus = 0
        Else
            ' When the AVR is already identified, the tick skips purging and identification and
            ' only redraws.
            If avrConnectStatus = 1 Then
                GoTo ShowStatus
            End If
            ' Both buffers are purged, so stale bytes in either cannot be taken for the
            ' identification reply that follows.
            ftStatus = D2XX_mod.FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX Or FT_PURGE_.FT_PURGE_TX)
            ' A failed purge leaves the tick before ShowStatus, so the display keeps the previous
            ' tick's state.
            If ftStatus <> D2XX_mod.FT_STATUS.FT_OK Then
                comErr = 1
                Exit Sub
            End If
            ' EnableAllFunctions(True) turns everything on, and ShowStatus below turns Read,
            ' Program and Connect off again unless the reply names the supported device. About is
            ' never touched by ShowStatus, so it stays enabled.
            Call EnableAllFunctions(False)
            Call AVR_ReadDeviceIdent()
            Call EnableAllFunctions(True)
            ' AVR_ReadDeviceIdent reports failure through comErr, which decides the AVR flag.
            If comErr = 1 Then
                avrConnectStatus = 0
            Else
                avrConnectStatus = 1
            End If
        End If

ShowStatus:
        ' Status values other than 0 and 1 leave these boxes as they were.
        If ftConnectStatus = 0 Then
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            TextBoxFTconnect.BackColor = Color.Salmon
            TextBoxFTconnect.Text = "not connected"
        End If
        If ftConnectStatus = 1 Then
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            TextBoxFTconnect.BackColor = Color.LightGreen
            TextBoxFTconnect.Text = "connected"
        End If
        ' Clearing the identity strings means that a later reconnection starts with no device text
        ' or version.
        If avrConnectStatus = 0 Then
            TextBoxAVRconnect.BackColor = Color.Salmon
            TextBoxAVRconnect.Text = "not connected"
            TextBoxSoftwareVer.BackColor = Color.Gainsboro
            TextBoxSoftwareVer.Text = ""
            ButtonRead.Enabled = False
            ButtonProgram.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            AvrDeviceVerTxt = ""
            AvrSoftwareVer = ""
        End If
        If avrConnectStatus = 1 Then
            TextBoxAVRconnect.BackColor = Color.SkyBlue
            ' Only an identity equal to this literal enables Read, Program and Connect.
            If AvrDeviceVerTxt = "PDCI-VJ23" Then
                TextBoxAVRconnect.Text = AvrDeviceVerTxt
                ButtonRead.Enabled = True
                ButtonProgram.Enabled = True
                ConnectToolStripMenuItem.Enabled = True
            End If
            ' Any other identity, including an empty one, shows "not supported", but its software
            ' version is still displayed.
            If AvrDeviceVerTxt <> "PDCI-VJ23" Then
                TextBoxAVRconnect.Text = "not supported"
                ButtonRead.Enabled = False
                ButtonProgram.Enabled = False
                ConnectToolStripMenuItem.Enabled = False
            End If

            TextBoxSoftwareVer.BackColor = Color.SkyBlue
            TextBoxSoftwareVer.Text = AvrSoftwareVer
        End If

    End Sub

    ''' <summary>
    ''' Switches the six main controls together and does nothing to TextBoxFTconnect or
    ''' TextBoxAVRconnect. The tick uses it to block user actions while identification runs.
    ''' </summary>
    Private Sub EnableAllFunctions(ByVal _Enable As Boolean)
        If _Enable = False Then
            ButtonProgram.Enabled = False
            ButtonRead.Enabled = False
            TabControl1.Enabled = False
            FileToolStripMenuItem.Enabled = False
            ConnectToolStripMenuItem.Enabled = False
            AboutToolStripMenuItem.Enabled = False
        Else
            ButtonProgram.Enabled = True
            ButtonRead.Enabled = True
            TabControl1.Enabled = True
            FileToolStripMenuItem.Enabled = True
            ConnectToolStripMenuItem.Enabled = True
            AboutToolStripMenuItem.Enabled = True
        End If
    End Sub

    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        ' Show opens the form without blocking this one, so Timer1 keeps polling while it is open.
        FormMonitor.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        FormAbout.Show()
    End Sub

    Private Sub ButtonTestPvClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestPvClose.Click
        FormPvClose.Show()
    End Sub

    Private Sub ButtonTestPvOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTestPvOpen.Click
        FormPvOpen.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Hooks every NumericUpDown that is on the form when it loads. Boxes added later get no
        ' handler.
        TakeWrittenText(Me)
    End Sub

    ''' <summary>
    ''' Mono's NumericUpDown, unlike .NET's, takes the first text change after a Text that did not
    ''' change its text for its own formatting, so a Text written by code, or a user's one-keystroke
    ''' edit, never reaches the Value, which stays behind what the box shows. Each box of this form
    ''' takes a Text written by code (not typed into the focused box) as its Value, kept within
    ''' Minimum and Maximum as .NET does, and marks a change of the focused box's text as the
    ''' user's edit, which the box parses into its Value on Enter, when it loses focus or when its
    ''' Value is read.
    ''' </summary>
    Private Sub TakeWrittenText(ByVal parent As Control)
        ' The recursion reaches boxes nested in group boxes and tab pages. Each call adds a
        ' handler again, so a second call on the same tree would run the handler twice per change.
        For Each child As Control In parent.Controls
            If TypeOf child Is NumericUpDown Then AddHandler child.TextChanged, AddressOf NumericUpDown_TextChanged
            TakeWrittenText(child)
        Next
    End Sub

    Private Sub NumericUpDown_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The handler is attached only to NumericUpDown controls, so the cast always succeeds.
        Dim box As NumericUpDown = sender
        Dim written As Decimal
        ' ContainsFocus is also true when the box's inner edit field has the focus, which is where
        ' typing happens.
        If box.ContainsFocus Then
            ' The typed text is not parsed here. Setting the base class's non-public UserEdit flag
            ' leaves the parse to the box itself.
            GetType(UpDownBase).GetProperty("UserEdit", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(box, True)
        ElseIf Decimal.TryParse(box.Text, written) Then
            ' Out-of-range text is clamped rather than rejected. For example, with Minimum 0 and
            ' Maximum 255, the text "300" gives Value 255 and "-4" gives 0.
            box.Value = Math.Min(box.Maximum, Math.Max(box.Minimum, written))
        End If
    End Sub

    Private Sub ButtonCalibrateTpsClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateTpsClose.Click
        FormCalibrateTpsClose.Show()
    End Sub

    Private Sub ButtonCalibrateTpsOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalibrateTpsOpen.Click
        FormCalibrateTpsOpen.Show()
    End Sub

    ''' <summary>
    ''' Enables TPS group titles and the rpm and angle boxes of indices 5 to 20 for all three TPS
    ''' rows, then disables every index above IgnMap1Points.Value. Enabling first means that a
    ''' larger point count re-enables boxes that an earlier, smaller count had disabled. Indices
    ''' below 5 are never touched here.
    ''' </summary>
    Private Sub ManageIgnMap1Controls()
        '   first setup the rpm and angles

        '   usually tps mapping is enabled
        If TpsEnable.Checked = True Then
            ' Only the first two group boxes change their Enabled state. The third keeps its state
            ' and changes only its title.
            GroupBoxIgn1Tps1.Enabled = True
            GroupBoxIgn1Tps2.Enabled = True
            GroupBoxIgn1Tps1.Text = "TPS 0-33%"
            GroupBoxIgn1Tps2.Text = "TPS 66%"
            GroupBoxIgn1Tps3.Text = "TPS 100%"
        Else
            GroupBoxIgn1Tps1.Enabled = False
            GroupBoxIgn1Tps2.Enabled = False
            GroupBoxIgn1Tps1.Text = ""
            GroupBoxIgn1Tps2.Text = ""
            GroupBoxIgn1Tps3.Text = ""
        End If

        '   rpm
        Ign1Tps1Rpm5.Enabled = True
        Ign1Tps1Rpm6.Enabled = True
        Ign1Tps1Rpm7.Enabled = True
        Ign1Tps1Rpm8.Enabled = True
        Ign1Tps1Rpm9.Enabled = True
        Ign1Tps1Rpm10.Enabled = True
        Ign1Tps1Rpm11.Enabled = True
        Ign1Tps1Rpm12.Enabled = True
        Ign1Tps1Rpm13.Enabled = True
        Ign1Tps1Rpm14.Enabled = True
        Ign1Tps1Rpm15.Enabled = True
        Ign1Tps1Rpm16.Enabled = True
        Ign1Tps1Rpm17.Enabled = True
        Ign1Tps1Rpm18.Enabled = True
        Ign1Tps1Rpm19.Enabled = True
        Ign1Tps1Rpm20.Enabled = True

        Ign1Tps2Rpm5.Enabled = True
        Ign1Tps2Rpm6.Enabled = True
        Ign1Tps2Rpm7.Enabled = True
        Ign1Tps2Rpm8.Enabled = True
        Ign1Tps2Rpm9.Enabled = True
        Ign1Tps2Rpm10.Enabled = True
        Ign1Tps2Rpm11.Enabled = True
        Ign1Tps2Rpm12.Enabled = True
        Ign1Tps2Rpm13.Enabled = True
        Ign1Tps2Rpm14.Enabled = True
        Ign1Tps2Rpm15.Enabled = True
        Ign1Tps2Rpm16.Enabled = True
        Ign1Tps2Rpm17.Enabled = True
        Ign1Tps2Rpm18.Enabled = True
        Ign1Tps2Rpm19.Enabled = True
        Ign1Tps2Rpm20.Enabled = True

        Ign1Tps3Rpm5.Enabled = True
        Ign1Tps3Rpm6.Enabled = True
        Ign1Tps3Rpm7.Enabled = True
        Ign1Tps3Rpm8.Enabled = True
        Ign1Tps3Rpm9.Enabled = True
        Ign1Tps3Rpm10.Enabled = True
        Ign1Tps3Rpm11.Enabled = True
        Ign1Tps3Rpm12.Enabled = True
        Ign1Tps3Rpm13.Enabled = True
        Ign1Tps3Rpm14.Enabled = True
        Ign1Tps3Rpm15.Enabled = True
        Ign1Tps3Rpm16.Enabled = True
        Ign1Tps3Rpm17.Enabled = True
        Ign1Tps3Rpm18.Enabled = True
        Ign1Tps3Rpm19.Enabled = True
        Ign1Tps3Rpm20.Enabled = True


        '   angles
        Ign1Tps1Angle5.Enabled = True
        ' Each angle box shares its index with the rpm box in the same TPS row, and the thresholds
        ' below disable both together.
        Ign1Tps1Angle6.Enabled = True
        Ign1Tps1Angle7.Enabled = True
        Ign1Tps1Angle8.Enabled = True
        Ign1Tps1Angle9.Enabled = True
        Ign1Tps1Angle10.Enabled = True
        Ign1Tps1Angle11.Enabled = True
        Ign1Tps1Angle12.Enabled = True
        Ign1Tps1Angle13.Enabled = True
        Ign1Tps1Angle14.Enabled = True
        Ign1Tps1Angle15.Enabled = True
        Ign1Tps1Angle16.Enabled = True
        Ign1Tps1Angle17.Enabled = True
        Ign1Tps1Angle18.Enabled = True
        Ign1Tps1Angle19.Enabled = True
        Ign1Tps1Angle20.Enabled = True

        Ign1Tps2Angle5.Enabled = True
        Ign1Tps2Angle6.Enabled = True
        Ign1Tps2Angle7.Enabled = True
        Ign1Tps2Angle8.Enabled = True
        Ign1Tps2Angle9.Enabled = True
        Ign1Tps2Angle10.Enabled = True
        Ign1Tps2Angle11.Enabled = True
        Ign1Tps2Angle12.Enabled = True
        Ign1Tps2Angle13.Enabled = True
        Ign1Tps2Angle14.Enabled = True
        Ign1Tps2Angle15.Enabled = True
        Ign1Tps2Angle16.Enabled = True
        Ign1Tps2Angle17.Enabled = True
        Ign1Tps2Angle18.Enabled = True
        Ign1Tps2Angle19.Enabled = True
        Ign1Tps2Angle20.Enabled = True

        Ign1Tps3Angle5.Enabled = True
        Ign1Tps3Angle6.Enabled = True
        Ign1Tps3Angle7.Enabled = True
        Ign1Tps3Angle8.Enabled = True
        Ign1Tps3Angle9.Enabled = True
        Ign1Tps3Angle10.Enabled = True
        Ign1Tps3Angle11.Enabled = True
        Ign1Tps3Angle12.Enabled = True
        Ign1Tps3Angle13.Enabled = True
        Ign1Tps3Angle14.Enabled = True
        Ign1Tps3Angle15.Enabled = True
        Ign1Tps3Angle16.Enabled = True
        Ign1Tps3Angle17.Enabled = True
        Ign1Tps3Angle18.Enabled = True
        Ign1Tps3Angle19.Enabled = True
        Ign1Tps3Angle20.Enabled = True

        '   disabled those out off selected index
        If IgnMap1Points.Value < 20 Then
            ' Each threshold disables one index in all six rows. For example, Value 12 fails the
            ' tests for 20 down to 13, so indices 13 to 20 are disabled and 5 to 12 stay enabled.
            ' A Value of 20 or more keeps them all.
            Ign1Tps1Rpm20.Enabled = False
            Ign1Tps2Rpm20.Enabled = False
            Ign1Tps3Rpm20.Enabled = False
            Ign1Tps1Angle20.Enabled = False
            Ign1Tps2Angle20.Enabled = False
            Ign1Tps3Angle20.Enabled = False
        End If
        ' The tests compare a Decimal, so a fractional Value such as 18.5 disables index 19 but
        ' keeps 18.
        If IgnMap1Points.Value < 19 Then
            Ign1Tps1Rpm19.Enabled = False
            Ign1Tps2Rpm19.Enabled = False
            Ign1Tps3Rpm19.Enabled = False
            Ign1Tps1Angle19.Enabled = False
            Ign1Tps2Angle19.Enabled = False
            Ign1Tps3Angle19.Enabled = False
        End If
        If IgnMap1Points.Value < 18 Then
            Ign1Tps1Rpm18.Enabled = False
            Ign1Tps2Rpm18.Enabled = False
            Ign1Tps3Rpm18.Enabled = False
            Ign1Tps1Angle18.Enabled = False
            Ign1Tps2Angle18.Enabled = False
            Ign1Tps3Angle18.Enabled = False
        End If
        If IgnMap1Points.Value < 17 Then
            Ign1Tps1Rpm17.Enabled = False
            Ign1Tps2Rpm17.Enabled = False
            Ign1Tps3Rpm17.Enabled = False
            Ign1Tps1Angle17.Enabled = False
            Ign1Tps2Angle17.Enabled = False
            Ign1Tps3Angle17.Enabled = False
        End If
        If IgnMap1Points.Value < 16 Then
            Ign1Tps1Rpm16.Enabled = False
            Ign1Tps2Rpm16.Enabled = False
            Ign1Tps3Rpm16.Enabled = False
            Ign1Tps1Angle16.Enabled = False
            Ign1Tps2Angle16.Enabled = False
            Ign1Tps3Angle16.Enabled = False
        End If
        If IgnMap1Points.Value < 15 Then
            Ign1Tps1Rpm15.Enabled = False
            Ign1Tps2Rpm15.Enabled = False
            Ign1Tps3Rpm15.Enabled = False
            Ign1Tps1Angle15.Enabled = False
            Ign1Tps2Angle15.Enabled = False
            Ign1Tps3Angle15.Enabled = False
        End If
        If IgnMap1Points.Value < 14 Then
            Ign1Tps1Rpm14.Enabled = False
            Ign1Tps2Rpm14.Enabled = False
            Ign1Tps3Rpm14.Enabled = False
            Ign1Tps1Angle14.Enabled = False
            Ign1Tps2Angle14.Enabled = False
            Ign1Tps3Angle14.Enabled = False
        End If
        If IgnMap1Points.Value < 13 Then
            Ign1Tps1Rpm13.Enabled = False
            Ign1Tps2Rpm13.Enabled = False
            Ign1Tps3Rpm13.Enabled = False
            Ign1Tps1Angle13.Enabled = False
            Ign1Tps2Angle13.Enabled = False
            Ign1Tps3Angle13.Enabled = False
        End If
        If IgnMap1Points.Value < 12 Then
            Ign1Tps1Rpm12.Enabled = False
            Ign1Tps2Rpm12.Enabled = False
            Ign1Tps3Rpm12.Enabled = False
            Ign1Tps1Angle12.Enabled = False
            Ign1Tps2Angle12.Enabled = False
            Ign1Tps3Angle12.Enabled = False
        End If
        If IgnMap1Points.Value < 11 Then
            Ign1Tps1Rpm11.Enabled = False
            Ign1Tps2Rpm11.Enabled = False
            Ign1Tps3Rpm11.Enabled = False
            Ign1Tps1Angle11.Enabled = False
            Ign1Tps2Angle11.Enabled = False
            Ign1Tps3Angle11.Enabled = False
        End If
        If IgnMap1Points.Value < 10 Then
            Ign1Tps1Rpm10.Enabled = False
            Ign1Tps2Rpm10.Enabled = False
            Ign1Tps3Rpm10.Enabled = False
            Ign1Tps1Angle10.Enabled = False
            Ign1Tps2Angle10.Enabled = False
            Ign1Tps3Angle10.Enabled = False
        End If

        If IgnMap1Points.Value < 9 Then
            Ign1Tps1Rpm9.Enabled = False
            Ign1Tps2Rpm9.Enabled = False
            Ign1Tps3Rpm9.Enabled = False
            Ign1Tps1Angle9.Enabled = False
            Ign1Tps2Angle9.Enabled = False
            Ign1Tps3Angle9.Enabled = False
        End If
        If IgnMap1Points.Value < 8 Then
            Ign1Tps1Rpm8.Enabled = False
            Ign1Tps2Rpm8.Enabled = False
            Ign1Tps3Rpm8.Enabled = False
            Ign1Tps1Angle8.Enabled = False
            Ign1Tps2Angle8.Enabled = False
            Ign1Tps3Angle8.Enabled = False
        End If
        If IgnMap1Points.Value < 7 Then
            Ign1Tps1Rpm7.Enabled = False
            Ign1Tps2Rpm7.Enabled = False
            Ign1Tps3Rpm7.Enabled = False
            Ign1Tps1Angle7.Enabled = False
            Ign1Tps2Angle7.Enabled = False
            Ign1Tps3Angle7.Enabled = False
        End If
        If IgnMap1Points.Value < 6 Then
            Ign1Tps1Rpm6.Enabled = False
            Ign1Tps2Rpm6.Enabled = False
            Ign1Tps3Rpm6.Enabled = False
            Ign1Tps1Angle6.Enabled = False
            Ign1Tps2Angle6.Enabled = False
            Ign1Tps3Angle6.Enabled = False
        End If
        If IgnMap1Points.Value < 5 Then
            ' A Value below 5 disables every index from 5 to 20 in all three TPS rows.
            Ign1Tps1Rpm5.Enabled = False
            Ign1Tps2Rpm5.Enabled = False
            Ign1Tps3Rpm5.Enabled = False
            Ign1Tps1Angle5.Enabled = False
            Ign1Tps2Angle5.Enabled = False
            Ign1Tps3Angle5.Enabled = False
        End If

    End Sub

End Class
