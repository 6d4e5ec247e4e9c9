''' <summary>
''' FormCalibrateTpsClose for "TPS opened (100%)": EEPROM 561-562 and Form1.TpsOpen.
''' </summary>
Public Class FormCalibrateTpsOpen
    Inherits FormCalibrateTpsClose

    Public Sub New()
        tpsAddress = 561
        Text = "Calibrate TPS Open"
    End Sub

    Protected Overrides ReadOnly Property Form1Tps() As NumericUpDown
        Get
            Return Form1.TpsOpen
        End Get
    End Property
End Class
