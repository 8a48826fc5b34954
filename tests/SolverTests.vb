' The solvers' branches that the tab tests in TabTests.vb do not already take.
Public Class SolverTests
    ''' <summary>
    ''' The unknown is written as a. Read as topleft/botleft = topright/botright, the first row is
    ''' a/4 = 3/6, giving 2.
    ''' </summary>
    <Theory>
    <InlineData("a", "3", "4", "6", 2.0)>
    <InlineData("2", "3", "a", "6", 4.0)>
    <InlineData("2", "3", "4", "a", 6.0)>
    Public Sub ProportionSolvesEachUnknownPosition(topleft As String, topright As String, botleft As String, botright As String, expected As Double)
        Assert.Equal(expected, CDbl(New Global.Math.proportion().proportion(topleft, topright, botleft, botright)))
    End Sub

    ''' <summary>
    ''' The second pair is fixed at 1 and 2, and the rows fit reading that pair as the tops: 1/2 +
    ''' 2/4 = 1, and 1/2 × 2/4 = 0.25.
    ''' </summary>
    <Theory>
    <InlineData("+", "2", "4", 1.0)>
    <InlineData("-", "2", "4", 0.0)>
    <InlineData("x", "2", "4", 0.25)>
    <InlineData("/", "2", "4", 1.0)>
    Public Sub FractionsAppliesEachOperation(operation As String, botleft As String, botright As String, expected As Double)
        Assert.Equal(expected, CDbl(New Global.Math.Fractions().fraction(botleft, botright, "1", "2", operation)))
    End Sub

    ''' <summary>
    ''' x marks the unknown. The sides give its length, while the squares give the square followed
    ''' by its root in brackets.
    ''' </summary>
    <Theory>
    <InlineData("3", "x", "5", "", "", "", "4")>
    <InlineData("3", "4", "x", "", "", "", "5")>
    <InlineData("", "", "", "x", "9", "25", "16(or 4)")>
    <InlineData("", "", "", "16", "x", "25", "9(or 3)")>
    <InlineData("", "", "", "9", "16", "x", "25(or 5)")>
    Public Sub PythagorasSolvesEachUnknown(a As String, b As String, c As String, a2 As String, b2 As String, c2 As String, expected As String)
        Assert.Equal(expected, New Global.Math.Pythagoreantheorem().Pythagoras(a, b, c, a2, b2, c2))
    End Sub
End Class
