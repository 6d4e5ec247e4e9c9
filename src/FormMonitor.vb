Public Class FormMonitor
    Public ExitButton As Byte

    ''' <summary>
    ''' Each tick runs one full read pass. Any failure jumps to ComFail and the whole pass restarts
    ''' from the PV error check, for up to 10 passes. After that the monitor closes and control goes
    ''' back to Form1.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim resp As String
        Dim retvalue As Decimal
        Dim checkCom As Byte = 0

        ' Both timers stay off while the USB traffic runs so no tick can start during a pass. Only
        ' a good pass turns Timer1 back on.
        Timer1.Enabled = False '  stop principal timer
        Form1.Timer1.Enabled = False ' stop timer of main form

        Do

            ' check pv error
            If LabelPvErr.Text = "" Then
            Else
                ' A shown PV error is cleared by writing 0 at address 1. The label is emptied only
                ' after the write succeeds, so a failed write retries it.
                AVR_SetAddress(1)
                If comErr = 1 Then GoTo ComFail
                AVR_WriteData(0)
                If comErr = 1 Then GoTo ComFail
                LabelPvErr.Text = ""
            End If

            'read value
            AVR_SetAddress(0) 'set the address string (MEM0=0x00 .. MEM1=0x01 ...)
            If comErr = 1 Then GoTo ComFail
            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            resp = resp & AVR_ReadData() 'read data from add BYTE LSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail

            LabelRpm.Text = Convert16StrToDec(resp) 'display value in textbox
            ' The reads after address 0 take the fields in sequence, so this order must match the
            ' unit's layout.
            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            resp = resp & AVR_ReadData() 'read data from add BYTE LSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            ' The angle comes in tenths of a degree, e.g. raw 125 / 10 = 12.5, shown as "12.5".
            retvalue = Convert16StrToDec(resp) / 10
            LabelIgnAngle.Text = Format(retvalue, "0.0") ' display value in textbox

            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            LabelPvAngle.Text = ConvertStrToDec(resp) ' display value in textbox

            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            Dim retString As String
            retString = ConvertStrToDec(resp)
            LabelTps.Text = retString & "%"

            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            retString = ConvertStrToDec(resp)
            LabelIgnMap.Text = "#" & retString

            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            retString = ConvertStrToDec(resp)
            LabelPvMap.Text = "#" & retString

            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            If Form1.DutySolenoidEnable.Checked = True Then
                AVR_SetAddress(11)
                If comErr = 1 Then GoTo ComFail
                resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
                If comErr = 1 Then GoTo ComFail
                retString = ConvertStrToDec(resp)
                LabelDutyJet2.Text = retString & "%"
            Else
                resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
                If comErr = 1 Then GoTo ComFail
                retString = ConvertStrToDec(resp)
                ' OFF
                If retString = 0 Then LabelDutyJet2.Text = "OFF"
                ' ON
                If retString = 1 Then LabelDutyJet2.Text = "ON"
            End If

            AVR_SetAddress(12)
            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            retString = ConvertStrToDec(resp)
            ' OFF
            If retString = 0 Then LabelShiftLight.Text = "OFF"
            ' ON
            If retString = 1 Then LabelShiftLight.Text = "ON"

            AVR_SetAddress(13)
            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            retString = ConvertStrToDec(resp)
            ' OFF
            If retString = 0 Then LabelRevLimit.Text = ""
            ' ON
            If retString = 1 Then LabelRevLimit.Text = "REV LIMIT"

            resp = AVR_ReadData() 'read data from add BYTE MSB from slave address (0 .. 255 decimal)
            If comErr = 1 Then GoTo ComFail
            retString = ConvertStrToDec(resp)
            ' OFF
            If retString = 0 Then LabelPvErr.Text = ""
            ' ON
            If retString = 1 Then LabelPvErr.Text = "PV Error 1"
            If retString = 2 Then LabelPvErr.Text = "PV Error 2"

            ' Exit clicked while Timer1 was off did not close the form, so this path leaves the
            ' loop for the close below.
            If ExitButton = 1 Then
                Exit Do
            End If
            Timer1.Enabled = True ' start principal timer
            Exit Sub ' return to timer
ComFail:
            ' This counts failed passes, and 10 ends the loop.
            checkCom = checkCom + 1
        Loop Until (checkCom = 10)

        Timer1.Enabled = False
        Form1.Enabled = True
        Form1.Timer1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        ExitButton = 1
        ' While a pass runs, Timer1 is off and the tick handler does the close instead.
        If Timer1.Enabled = True Then
            FT_Purge(ftHandle, FT_PURGE_.FT_PURGE_RX)
            Timer1.Enabled = False
            Form1.Enabled = True
            Form1.Timer1.Enabled = True
            Me.Close()
        End If
    End Sub

    Private Sub FormMonitor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExitButton = 0
        ' Form1 stays disabled while the monitor is open, and every close path re-enables it.
        Form1.Enabled = False
        If Form1.DutySolenoidEnable.Checked = True Then
            ' The x position moves with the text length so the label still ends beside the value
            ' box at x=145.
            LabelSolenoid.Location = New Point(30, 188)
            LabelSolenoid.Text = "Duty Solenoid:"
        Else
            LabelSolenoid.Location = New Point(59, 188)
            LabelSolenoid.Text = "Power Jet:"
        End If
    End Sub

End Class
