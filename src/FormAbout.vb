''' <summary>
''' Disables the default Form1 instance on Load and re-enables it on Closing.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Form1.Enabled = False
    End Sub

    Private Sub FormAbout_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Closing
        Form1.Enabled = True
    End Sub
End Class
