' The menus of Main as the program creates it, and the forms they open.
Public Class MenuTests
    <Fact>
    Public Sub MemoryAddAndRecallBringSolvedValuesBackAfterClearAll()
        Using form As New Global.Math.Main
            form.Show()
            form.prptxttopleft.Text = "2"
            form.prptxtbotleft.Text = "a"
            form.prptxttopright.Text = "3"
            form.prptxtbotright.Text = "6"
            form.prpbtnsolve.PerformClick()
            form.TabControl1.SelectedTab = form.TabPage5
            form.TabControl2.SelectedTab = form.TabPage12
            form.txtgeocylradius2.Text = "1"
            form.txtgeocylheight2.Text = "2"
            form.chbgeocylvol.Checked = True
            form.btngeocylsolve.PerformClick()
            Dim solved = {form.prptxttopleft.Text, form.prptxtbotleft.Text, form.prptxttopright.Text, form.prptxtbotright.Text,
                          form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylheight2.Text, form.txtgeocylanswer.Text}
            form.MToolStripMenuItem.PerformClick()
            form.ClearAllToolStripMenuItem.PerformClick()
            Assert.Equal({"", "Answer", "", "Answer"}, {form.prptxttopleft.Text, form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylanswer.Text})
            form.chbgeocylvol.Checked = False
            form.MemoryRecallToolStripMenuItem.PerformClick()
            Assert.Equal(solved, {form.prptxttopleft.Text, form.prptxtbotleft.Text, form.prptxttopright.Text, form.prptxtbotright.Text,
                                  form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylheight2.Text, form.txtgeocylanswer.Text})
            Assert.True(form.chbgeocylvol.Checked)
            form.MToolStripMenuItem1.PerformClick()
            form.MemoryRecallToolStripMenuItem.PerformClick()
            Assert.Equal({"", "", "", ""}, {form.prptxttopleft.Text, form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylanswer.Text})
        End Using
    End Sub

    <Fact>
    Public Sub CointFlipOpensTheCoinTossThatCountsHeadsAndTosses()
        Using form As New Global.Math.Main
            form.Show()
            form.CointFlipToolStripMenuItem.PerformClick()
            Using coins = Application.OpenForms.OfType(Of Global.Math.Probcoin).Single()
                Dim flip = coins.Controls.Find("Button1", False)(0)
                DirectCast(flip, Button).PerformClick()
                Dim faces = Enumerable.Range(1, 10).Select(Function(i) coins.Controls.Find("TextBox" & i, False)(0).Text).ToArray()
                Assert.All(faces, Sub(face) Assert.Contains(face, {"1", "2"}))
                Assert.Equal(faces.Count(Function(face) face = "1").ToString, coins.Controls.Find("TextBox11", False)(0).Text)
                Assert.Equal("1", coins.Controls.Find("TextBox12", False)(0).Text)
                DirectCast(coins.Controls.Find("Button2", False)(0), Button).PerformClick()
                Assert.Equal("0", coins.Controls.Find("TextBox12", False)(0).Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub LicenseOpensTheLicenseForm()
        Using form As New Global.Math.Main
            form.Show()
            form.LicenseToolStripMenuItem.PerformClick()
            Using license = Application.OpenForms.OfType(Of Global.Math.License).Single()
                Assert.True(license.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesMain()
        Using form As New Global.Math.Main
            form.Show()
            form.ExitToolStripMenuItem.PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
