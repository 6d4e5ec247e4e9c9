''' <summary>
''' Checks that the main form starts visible with three named tabs, a 200 by 105 logo image, an icon
''' and more than one menu item.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainFormOpensWithMenuTabsLogoAndIcon()
        Dim form As Form1 = StartMainForm()

        Assert.True(form.Visible)
        Assert.Equal(New String() {"Ignition Maps", "PV Parameters", "Misc"}, form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
        Assert.Equal(New Drawing.Size(200, 105), form.PictureBox1.Image.Size)
        Assert.NotNull(form.Icon)
        Assert.True(form.MenuStrip1.Items.Count > 1)
    End Sub
End Class
