''' <summary>
''' Starts Main two ways: as a separate process that must still be running after five seconds, and
''' as a shown form whose first tab strip must list the five tab titles in order.
''' </summary>
Public Class MainTests
    <Fact>
    Public Sub ProgramStartsAndKeepsRunning()
        Using program = Process.Start("mono", """" & New Uri(GetType(Global.Math.Main).Assembly.CodeBase).LocalPath & """")
            Dim exited = program.WaitForExit(5000)
            If Not exited Then program.Kill()
            Assert.False(exited, "the program stopped at its start")
        End Using
    End Sub

    <Fact>
    Public Sub OpensWithItsFiveTabs()
        Using form As New Global.Math.Main
            form.Show()
            Assert.Equal({"Proportion", "Fractions", "Percents", "Pythagorean Theorem", "Geo"},
                         form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(page) page.Text).ToArray())
        End Using
    End Sub
End Class
