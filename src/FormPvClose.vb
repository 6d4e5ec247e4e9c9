''' <summary>
''' Lets the user try a PV close position on the device and keep or discard it. On load, the form
''' saves the two-byte value at EEPROM address 593 and then writes the position from the main form
''' there. ButtonTest writes the chosen position, and Timer1 polls the alarm register while the test
''' runs. On closing, the form writes back whatever avrPVclose holds. Every device step checks
''' comErr and closes the form on failure, and the main form stays disabled until Closing.
''' </summary>
Public Class FormPvClose
    ''' <summary>
    ''' Holds the EEPROM value read on load. ButtonOk replaces it, so Closing restores the old value
    ''' on Cancel and keeps the new one on OK.
    ''' </summary>
    Dim avrPVclose As UInteger

    Private Sub FormPvClose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Form1.Enabled = False
        Form1.Timer1.Enabled = False
        'Read pv position settings from EEPROM
        AVR_SetAddress(593)

        ' The low byte is read first, then the high byte; for example, bytes 232 and 3 give 232 +
        ' 3 * 256 = 1000.
        avrPVclose = Avr_ReadEeprom + Avr_ReadEeprom * 256
        ClosePosition.Value = DalveLin.Form1.PvClosePosition.Value
        TestPvClose(Me.ClosePosition.Value)
        ButtonOk.Enabled = True
    End Sub

    Private Sub FormPvClose_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closing
        ' The restore is skipped after a communication failure, because every write would fail
        ' again.
        If comErr = 0 Then
            TestPvClose(avrPVclose)
        End If
        Timer1.Enabled = False

        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        ' A shown error is cleared by writing 0 to address 1 before the new position is tried.
        If LabelPvErr.Text <> "" Then
            AVR_SetAddress(1)
            If comErr = 1 Then Me.Close() : Exit Sub
            AVR_WriteData(&H0)
            If comErr = 1 Then Me.Close() : Exit Sub
            LabelPvErr.Text = ""
        End If
        TestPvClose(Me.ClosePosition.Value)
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Form1.PvClosePosition.Value = ClosePosition.Value
        avrPVclose = ClosePosition.Value
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub TestPvClose(ByVal data As Integer)
        ' Polling stops during the writes so that no tick talks to the device between steps; it
        ' restarts only if every step succeeds.
        Timer1.Enabled = 0
        AVR_SetAddress(593)
        If comErr = 1 Then Me.Close() : Exit Sub
        AVR_WriteEeprom(data And &HFF)
        If comErr = 1 Then Me.Close() : Exit Sub
        ' For 1000 (&H3E8), this writes &HE8 and then 3. Bits above 16 are dropped.
        AVR_WriteEeprom((data And &HFF00) >> 8)
        If comErr = 1 Then Me.Close() : Exit Sub
        AVR_ApplyNewSettings()
        If comErr = 1 Then Me.Close() : Exit Sub
        Timer1.Enabled = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim temp As String
        Dim statusAlm As String

        ' The timer stays off for the whole tick, and any comErr exit leaves it off.
        Timer1.Enabled = 0

        If LabelPvErr.Text <> "" Then
            AVR_SetAddress(1)
            If comErr = 1 Then Me.Close() : Exit Sub
            AVR_WriteData(&H0)
            If comErr = 1 Then Me.Close() : Exit Sub
            LabelPvErr.Text = ""
        End If

        AVR_SetAddress(0)          'reed al data
        If comErr = 1 Then Me.Close() : Exit Sub
        temp = Avr_ReadData()
        If comErr = 1 Then Me.Close() : Exit Sub

        AVR_SetAddress(14)         'reed ALM data
        If comErr = 1 Then Me.Close() : Exit Sub
        temp = Avr_ReadData()
        If comErr = 1 Then Me.Close() : Exit Sub

        ' Only alarm values 1 and 2 disable OK; any other value leaves OK enabled.
        statusAlm = ConvertStrToDec(temp)

        'Alarm ?
        If statusAlm = 0 Then LabelPvErr.Text = ""
        ButtonOk.Enabled = True
        If statusAlm = 001.0 Then LabelPvErr.Text = "PV Error 1" : ButtonOk.Enabled = False    '1=Alarm
        If statusAlm = 002.0 Then LabelPvErr.Text = "PV Error 2" : ButtonOk.Enabled = False

        Timer1.Enabled = 1
    End Sub
End Class
