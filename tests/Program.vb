<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts DalveLin as My.Application does and drives it the way its user does.
''' </summary>
Friend Module Program

    Private Class StartedApplication
        Inherits DalveLin.My.MyApplication

        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>The main form that the program's start creates, shown, with no unit left connected.</summary>
    Friend Function StartMainForm() As Form1
        For Each earlier As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If TypeOf earlier Is Form1 Then CType(earlier, Form1).Timer1.Enabled = False
            earlier.Dispose()
        Next
        DalveLin.My.MyProject.Forms.Form1 = Nothing
        ftConnectStatus = 0
        avrConnectStatus = 0
        comErr = 0
        Dim form As Form1 = New StartedApplication().CreatedMainForm()
        form.Show()
        form.Timer1.Enabled = False
        Return form
    End Function

    ''' <summary>The main form, connected to a PDCI-VJ23 board by its own timer tick.</summary>
    Friend Function ConnectedMainForm() As Form1
        PlugBoard(404)
        Dim form As Form1 = StartMainForm()
        Tick(form.Timer1)
        Return form
    End Function

    ''' <summary>
    ''' A board file for the FTD2XX stand-in (stubs/ftd2xx.c): identity block with this device code and
    ''' software version 1.2.3.4, then data memory and EEPROM, all zero.
    ''' </summary>
    Friend Function PlugBoard(ByVal deviceCode As Integer) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "dalvelin-board.bin")
        Dim bytes(1288) As Byte
        bytes(0) = deviceCode And &HFF
        bytes(1) = deviceCode >> 8
        bytes(3) = 1 : bytes(4) = 2 : bytes(5) = 3 : bytes(6) = 4
        IO.File.WriteAllBytes(path, bytes)
        Environment.SetEnvironmentVariable("FTD2XX_BOARD", path)
        Return path
    End Function

    Friend Sub UnplugBoard()
        Environment.SetEnvironmentVariable("FTD2XX_BOARD", Nothing)
    End Sub

    Friend Function BoardBytes(ByVal offset As Integer, ByVal count As Integer) As Byte()
        Return IO.File.ReadAllBytes(Environment.GetEnvironmentVariable("FTD2XX_BOARD")).Skip(offset).Take(count).ToArray()
    End Function

    ''' <summary>Writes bytes into the board file's data memory (offset 9), as the running unit would.</summary>
    Friend Sub SetUnitData(ByVal address As Integer, ParamArray values() As Byte)
        Using file As IO.FileStream = IO.File.OpenWrite(Environment.GetEnvironmentVariable("FTD2XX_BOARD"))
            file.Position = 9 + address
            file.Write(values, 0, values.Length)
        End Using
    End Sub

    ''' <summary>One tick of a form's timer, through the handler it is joined to.</summary>
    Friend Sub Tick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(timer, New Object() {EventArgs.Empty})
    End Sub
End Module
