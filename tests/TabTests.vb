' Each tab's job through Main as the program creates it: boxes filled, buttons clicked, answer read.
Public Class TabTests
    ''' <summary>
    ''' prpbtnvartopright marks the top right as the unknown a, so 2/3 = a/5 gives 10/3. Emptying
    ''' the bottom left must then give positive infinity rather than an error, before
    ''' ToolStripButton1 clears every box and resets the answer to Answer.
    ''' </summary>
    <Fact>
    Public Sub ProportionMarksTheUnknownSolvesAndClears()
        Using form As New Global.Math.Main
            form.Show()
            form.prptxttopleft.Text = "2"
            form.prptxtbotleft.Text = "3"
            form.prpbtnvartopright.PerformClick()
            form.prptxtbotright.Text = "5"
            form.prpbtnsolve.PerformClick()
            Assert.Equal("a", form.prptxttopright.Text)
            ' Compared to six decimal places because 10/3 has no exact decimal form.
            Assert.Equal(10 / 3, CDbl(form.prptxtanswer.Text), 6)
            form.prptxtbotleft.Text = ""
            form.prpbtnsolve.PerformClick()
            ' Double.ToString of infinity depends on culture, so the expected text is built the
            ' same way instead of being written out.
            Assert.Equal(Double.PositiveInfinity.ToString, form.prptxtanswer.Text)
            form.ToolStripButton1.PerformClick()
            Assert.Equal({"", "", "", "", "Answer"}, {form.prptxttopleft.Text, form.prptxttopright.Text,
                         form.prptxtbotleft.Text, form.prptxtbotright.Text, form.prptxtanswer.Text})
        End Using
    End Sub

    ''' <summary>
    ''' frcbtnadd must set the operation box to +, and 1/4 + 2/4 gives 0.75. ToolStripButton2 clears
    ''' this tab as ToolStripButton1 clears the proportion tab.
    ''' </summary>
    <Fact>
    Public Sub FractionsTakesTheOperationFromTheToolbarSolvesAndClears()
        Using form As New Global.Math.Main
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage1
            form.frctxttopleft.Text = "1"
            form.frctxtbotleft.Text = "4"
            form.frctxttopright.Text = "2"
            form.frctxtbotright.Text = "4"
            form.frcbtnadd.PerformClick()
            form.frcbtnsolve.PerformClick()
            Assert.Equal("+", form.frccmbobxop.Text)
            Assert.Equal(0.75, CDbl(form.frctxtanswer.Text))
            form.ToolStripButton2.PerformClick()
            Assert.Equal({"", "", "", "", "Answer"}, {form.frctxttopleft.Text, form.frctxttopright.Text,
                         form.frctxtbotleft.Text, form.frctxtbotright.Text, form.frctxtanswer.Text})
        End Using
    End Sub

    ''' <summary>
    ''' Both methods write to the one answer box: method one gives 25 ÷ 200 × 100 = 12.5, and method
    ''' two gives 10% of 50 = 5. prcbtnclear empties all four inputs.
    ''' </summary>
    <Fact>
    Public Sub PercentsSolvesEachMethodAndClears()
        Using form As New Global.Math.Main
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage3
            form.prctxtmethonenumbone.Text = "25"
            form.prctxtmethonebumbtwo.Text = "200"
            form.prcbtnsolveone.PerformClick()
            Assert.Equal(12.5, CDbl(form.prctxtanswer.Text))
            form.prctxtmethtwonumbone.Text = "10"
            form.prctxtmethtwonumbtwo.Text = "50"
            form.prcbtnsolvetwo.PerformClick()
            Assert.Equal(5.0, CDbl(form.prctxtanswer.Text))
            form.prcbtnclear.PerformClick()
            Assert.Equal({"", "", "", "", "Answer"}, {form.prctxtmethonenumbone.Text, form.prctxtmethonebumbtwo.Text,
                         form.prctxtmethtwonumbone.Text, form.prctxtmethtwonumbtwo.Text, form.prctxtanswer.Text})
        End Using
    End Sub

    ''' <summary>
    ''' With x as a and sides 4 and 5, the answer is √(25 − 16) = 3.
    ''' </summary>
    <Fact>
    Public Sub PythagoreanTheoremSolvesAndClears()
        Using form As New Global.Math.Main
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage4
            form.pyttxta.Text = "x"
            form.pyttxtb.Text = "4"
            form.pyttxtc.Text = "5"
            form.ptybtnsolve.PerformClick()
            Assert.Equal(3.0, CDbl(form.pyttxtanswer.Text))
            form.pytbtnclear.PerformClick()
            Assert.Equal({"", "", "", "Answer"}, {form.pyttxta.Text, form.pyttxtb.Text, form.pyttxtc.Text, form.pyttxtanswer.Text})
        End Using
    End Sub

    ''' <summary>
    ''' π × 3² × 4 ÷ 3 = 12π ≈ 37.699, compared to three decimal places.
    ''' </summary>
    <Fact>
    Public Sub GeoSolvesTheCone()
        Using form As New Global.Math.Main
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage5
            form.txtgeocneheight.Text = "4"
            form.txtgeocneradius.Text = "3"
            form.btngeocnesolve.PerformClick()
            Assert.Equal(37.699, CDbl(form.txtgeocneanswer.Text), 3)
        End Using
    End Sub

    ''' <summary>
    ''' Area reads only the first pair of boxes and volume only the second: radius 1 and height 1
    ''' give 2π·1² + 2π·1·1 = 4π, and radius 2 and height 3 give π·2²·3 = 12π. Ticking one mode
    ''' unticks the other, and unticking the last one disables the solve button.
    ''' </summary>
    <Fact>
    Public Sub GeoCylinderSolvesTheTickedModeFromItsOwnBoxes()
        Using form As New Global.Math.Main
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage5
            form.TabControl2.SelectedTab = form.TabPage12
            form.txtgeocylradius.Text = "1"
            form.txtgeocylheight.Text = "1"
            form.txtgeocylradius2.Text = "2"
            form.txtgeocylheight2.Text = "3"
            Mouse.Click(form.chbgeocylare)
            form.btngeocylsolve.PerformClick()
            Assert.Equal(4 * System.Math.PI, CDbl(form.txtgeocylanswer.Text), 6)
            Mouse.Click(form.chbgeocylvol)
            Assert.False(form.chbgeocylare.Checked)
            form.btngeocylsolve.PerformClick()
            Assert.Equal(12 * System.Math.PI, CDbl(form.txtgeocylanswer.Text), 6)
            Mouse.Click(form.chbgeocylvol)
            Assert.False(form.btngeocylsolve.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' The solve button stays disabled until a mode is ticked. Perimeter uses its own boxes, 2 × (5
    ''' + 6) = 22, and area its own, 3 × 4 = 12, with both answers shown as whole numbers.
    ''' </summary>
    <Fact>
    Public Sub GeoRectangleSolvesTheTickedMode()
        Using form As New Global.Math.Main
            form.Show()
            form.TabControl1.SelectedTab = form.TabPage5
            form.TabControl2.SelectedTab = form.TabPage13
            Assert.False(form.btngeorecsolve.Enabled)
            form.txtgeorecarelength.Text = "3"
            form.txtgeorecarewidth.Text = "4"
            form.txtgeorecperlength.Text = "5"
            form.txtgeorecperwidth.Text = "6"
            Mouse.Click(form.chbgeorecper)
            form.btngeorecsolve.PerformClick()
            Assert.Equal("22", form.txtgeorecanswer.Text)
            Mouse.Click(form.chbgeorecare)
            Assert.False(form.chbgeorecper.Checked)
            form.btngeorecsolve.PerformClick()
            Assert.Equal("12", form.txtgeorecanswer.Text)
        End Using
    End Sub
End Class

' A mouse click on a check box: its protected OnClick turns Checked over and raises Click.
Module Mouse
    ''' <summary>
    ''' Reflection is needed because OnClick is protected and CheckBox has no PerformClick; setting
    ''' Checked directly would raise CheckedChanged but not Click.
    ''' </summary>
    Sub Click(box As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub
End Module
