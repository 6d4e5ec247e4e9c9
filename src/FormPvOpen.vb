''' <summary>
''' Same flow as FormPvClose, but for the PV open position at EEPROM address 593's neighbour,
''' address 595. In addition, Load writes &amp;H64 to address 0 after the test write, and Closing
''' writes 0 there after restoring the saved position. Timer1 polls alarm register 14 and disables
''' OK while alarm 1 or 2 is set. ButtonOk stores the new position both in the main form and in
''' avrPVopen, so Closing writes it back instead of the original.
''' </summary>
Public Class FormPvOpen
    ''' <summary>
    ''' Holds the EEPROM value read at load and is written back by Closing. ButtonOk overwrites it,
    ''' so Cancel restores the original.
    ''' </summary>
    Dim avrPVopen As UInteger
    
    Private Sub FormPvOpen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.Enabled = False
        Form1.Timer1.Enabled = False

        'Read pv openposition from EEPROM
        AVR_SetAddress(595)

        ' The low byte comes first; for example, bytes 88 and 2 give 88 + 2 * 256 = 600.
        avrPVopen = Avr_ReadEeprom + Avr_ReadEeprom * 256
        OpenPosition.Value = DalveLin.Form1.PvOpenPosition.Value
        TestPvOpen(Me.OpenPosition.Value) 'Test pv open
        ' This runs only after TestPvOpen succeeded, since a failure there closes the form and
        ' exits here.
        AVR_SetAddress(0)
        If comErr = 1 Then Me.Close() : Exit Sub
        AVR_WriteData(&H64)
        If comErr = 1 Then Me.Close() : Exit Sub
    End Sub

    Private Sub FormPvOpen_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closing
        If comErr = 0 Then
            TestPvOpen(avrPVopen)
            ' Address 0 is reset to 0 only after the restore, and only if that restore left comErr
            ' at 0.
            AVR_SetAddress(0)
            If comErr = 0 Then
                AVR_WriteData(&H0)
            End If
        End If

        Timer1.Enabled = False

        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        ' A previous alarm is cleared at address 1 so the next poll reflects only the new test.
        If LabelPvErr.Text <> "" Then
            AVR_SetAddress(1)
            If comErr = 1 Then Me.Close() : Exit Sub
            AVR_WriteData(&H0)
            If comErr = 1 Then Me.Close() : Exit Sub
            LabelPvErr.Text = ""
        End If
        TestPvOpen(Me.OpenPosition.Value)
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        
        Form1.PvOpenPosition.Value = OpenPosition.Value
        ' Setting this makes Closing write the accepted value rather than the one saved at load.
        avrPVopen = OpenPosition.Value
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub TestPvOpen(ByVal data As Integer)

        ' Polling is paused during the EEPROM write sequence; Timer1 is restarted only when all
        ' four steps succeed.
        Timer1.Enabled = 0
        AVR_SetAddress(595)
        If comErr = 1 Then Me.Close() : Exit Sub
        AVR_WriteEeprom(data And &HFF)
        If comErr = 1 Then Me.Close() : Exit Sub
        ' For 600 (&H258), this writes &H58 and then 2. Higher bits are masked away.
        AVR_WriteEeprom((data And &HFF00) >> 8)
        If comErr = 1 Then Me.Close() : Exit Sub
        AVR_ApplyNewSettings()
        If comErr = 1 Then Me.Close() : Exit Sub
        Timer1.Enabled = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim temp As String
        Dim statusAlm As String

        ' The tick disables itself so that a slow serial exchange cannot overlap the next tick.
        Timer1.Enabled = 0

        If LabelPvErr.Text <> "" Then
            AVR_SetAddress(1)
            If comErr = 1 Then Me.Close() : Exit Sub
            AVR_WriteData(&H0)
            If comErr = 1 Then Me.Close() : Exit Sub
            LabelPvErr.Text = ""
        End If

        AVR_SetAddress(0)
        If comErr = 1 Then Me.Close() : Exit Sub
        temp = Avr_ReadData()
        If comErr = 1 Then Me.Close() : Exit Sub

        AVR_SetAddress(14)         'reed ALM data
        If comErr = 1 Then Me.Close() : Exit Sub
        temp = Avr_ReadData()
        If comErr = 1 Then Me.Close() : Exit Sub

        statusAlm = ConvertStrToDec(temp)

        'Alarm ?
        If statusAlm = 0 Then LabelPvErr.Text = ""
        ' OK is enabled again first, so it stays disabled only while the alarm reads 1 or 2.
        ButtonOk.Enabled = True
        If statusAlm = 001.0 Then LabelPvErr.Text = "PV Error 1" : ButtonOk.Enabled = False    '1=Alarm
        If statusAlm = 002.0 Then LabelPvErr.Text = "PV Error 2" : ButtonOk.Enabled = False

        Timer1.Enabled = 1
    End Sub
End Class
