' The menus of Main as the program creates it, and the forms they open.
Public Class MenuTests
    ''' <summary>
    ''' Fills the proportion tab and the cylinder volume mode, solves both, stores them with
    ''' MToolStripMenuItem and clears all. It then expects MemoryRecallToolStripMenuItem to put back
    ''' every box, the tick and the enabled solve button.
    ''' </summary>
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
            Mouse.Click(form.chbgeocylvol)
            form.btngeocylsolve.PerformClick()
            ' The snapshot is taken after solving, so recall must restore the answers as well as
            ' the inputs.
            Dim solved = {form.prptxttopleft.Text, form.prptxtbotleft.Text, form.prptxttopright.Text, form.prptxtbotright.Text,
                          form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylheight2.Text, form.txtgeocylanswer.Text}
            form.MToolStripMenuItem.PerformClick()
            form.ClearAllToolStripMenuItem.PerformClick()
            Assert.Equal({"", "Answer", "", "Answer"}, {form.prptxttopleft.Text, form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylanswer.Text})
            ' Toggles the volume box again before recall; the asserts below then expect recall to
            ' leave it ticked whatever that click did.
            Mouse.Click(form.chbgeocylvol)
            form.MemoryRecallToolStripMenuItem.PerformClick()
            Assert.Equal(solved, {form.prptxttopleft.Text, form.prptxtbotleft.Text, form.prptxttopright.Text, form.prptxtbotright.Text,
                                  form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylheight2.Text, form.txtgeocylanswer.Text})
            Assert.True(form.chbgeocylvol.Checked)
            Assert.True(form.btngeocylsolve.Enabled)
            ' After MToolStripMenuItem1, recall writes empty strings even into the answer boxes,
            ' which Clear all had set to Answer.
            form.MToolStripMenuItem1.PerformClick()
            form.MemoryRecallToolStripMenuItem.PerformClick()
            Assert.Equal({"", "", "", ""}, {form.prptxttopleft.Text, form.prptxtanswer.Text, form.txtgeocylradius2.Text, form.txtgeocylanswer.Text})
        End Using
    End Sub

    ''' <summary>
    ''' After one toss each of the ten boxes must show 1 or 2, and TextBox11 must count the 1s.
    ''' TextBox12 counts tosses, and Button2 sets it back to 0.
    ''' </summary>
    <Fact>
    Public Sub CointFlipOpensTheCoinTossThatCountsHeadsAndTosses()
        Using form As New Global.Math.Main
            form.Show()
            form.CointFlipToolStripMenuItem.PerformClick()
            ' Single fails unless exactly one Probcoin is open, so the menu click must open it and
            ' no earlier test may leave one behind.
            Using coins = Application.OpenForms.OfType(Of Global.Math.Probcoin).Single()
                coins.Button1.PerformClick()
                Dim faces = {coins.TextBox1.Text, coins.TextBox2.Text, coins.TextBox3.Text, coins.TextBox4.Text, coins.TextBox5.Text,
                             coins.TextBox6.Text, coins.TextBox7.Text, coins.TextBox8.Text, coins.TextBox9.Text, coins.TextBox10.Text}
                Assert.All(faces, Sub(face) Assert.Contains(face, {"1", "2"}))
                Assert.Equal(faces.Count(Function(face) face = "1").ToString, coins.TextBox11.Text)
                Assert.Equal("1", coins.TextBox12.Text)
                coins.Button2.PerformClick()
                Assert.Equal("0", coins.TextBox12.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub LicenseOpensTheLicenseForm()
        Using form As New Global.Math.Main
            form.Show()
            form.LicenseToolStripMenuItem.PerformClick()
            ' The form is found through OpenForms, so the menu must show it modelessly; a modal
            ' dialog would block PerformClick.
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
            ' Exit must close Main, which disposes a form that was shown without ShowDialog.
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
