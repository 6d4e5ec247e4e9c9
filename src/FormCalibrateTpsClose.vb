''' <summary>
''' TPS counterpart of FormPvClose: tries a "TPS closed (0%)" value on the unit (EEPROM 559-560,
''' where ButtonProgram puts record "18:") and shows the unit's live TPS (data address 5).
''' FormCalibrateTpsOpen inherits it for "TPS opened (100%)".
''' </summary>
Public Class FormCalibrateTpsClose
    ''' <summary>
    ''' EEPROM value read at load and written back on Closing, so Cancel or closing the window
    ''' restores it; ButtonOk replaces it so the accepted value stays.
    ''' </summary>
    Dim avrTps As UInteger
    ''' <summary>
    ''' Address of the low byte, with the high byte at the next address; FormCalibrateTpsOpen sets
    ''' 561.
    ''' </summary>
    Protected tpsAddress As Integer = 559

    Protected Overridable ReadOnly Property Form1Tps() As NumericUpDown
        Get
            Return Form1.TpsClose
        End Get
    End Property

    Private Sub FormCalibrateTpsClose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Form1.Enabled = False
        Form1.Timer1.Enabled = False
        'Read tps position settings from EEPROM, low byte first
        AVR_SetAddress(tpsAddress)
        ' VB evaluates left to right, so the first read is the low byte: 44 then 1 gives 44 +
        ' 1*256 = 300.
        avrTps = Avr_ReadEeprom + Avr_ReadEeprom * 256
        TpsPosition.Value = Form1Tps.Value
        TestTps(Me.TpsPosition.Value)
    End Sub

    Private Sub FormCalibrateTpsClose_Closing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closing
        ' After a communication error TestTps has already closed the form, so no restore write is
        ' attempted.
        If comErr = 0 Then
            TestTps(avrTps)
        End If
        Timer1.Enabled = False

        Form1.Enabled = True
        Form1.Timer1.Enabled = True
    End Sub

    Private Sub ButtonTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTest.Click
        TestTps(Me.TpsPosition.Value)
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        Form1Tps.Value = TpsPosition.Value
        avrTps = TpsPosition.Value
        Me.Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub TestTps(ByVal data As Integer)
        ' Polling stops so the tick's reads cannot interleave with this address-and-write
        ' sequence.
        Timer1.Enabled = 0
        AVR_SetAddress(tpsAddress)
        If comErr = 1 Then Me.Close() : Exit Sub
        AVR_WriteEeprom(data And &HFF)
        If comErr = 1 Then Me.Close() : Exit Sub
        ' For 300 the low byte is 44 and the high byte is 1.
        AVR_WriteEeprom((data And &HFF00) >> 8)
        If comErr = 1 Then Me.Close() : Exit Sub
        AVR_ApplyNewSettings()
        If comErr = 1 Then Me.Close() : Exit Sub
        Timer1.Enabled = 1
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim temp As String

        ' It is re-enabled only after a successful read, so after an error polling stays off.
        Timer1.Enabled = 0

        AVR_SetAddress(5)          'read TPS %
        If comErr = 1 Then Me.Close() : Exit Sub
        temp = Avr_ReadData()
        If comErr = 1 Then Me.Close() : Exit Sub
        LabelTps.Text = ConvertStrToDec(temp) & "%"

        Timer1.Enabled = 1
    End Sub
End Class
