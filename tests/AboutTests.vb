''' <summary>
''' Clicking About opens FormAbout with its 200 by 105 logo and disables the main form until the
''' about window closes, which enables it again.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub AboutShowsItsLogoAndHoldsTheMainWindowUntilClosed()
        Dim form As Form1 = StartMainForm()
        form.AboutToolStripMenuItem.PerformClick()
        Dim about As FormAbout = DalveLin.My.MyProject.Forms.FormAbout
        Assert.True(about.Visible)
        Assert.Equal(New Drawing.Size(200, 105), about.PictureBox1.Image.Size)
        Assert.False(form.Enabled)
        about.Close()
        Assert.True(form.Enabled)
    End Sub
End Class
