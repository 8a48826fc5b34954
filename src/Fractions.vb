''' <summary>
''' Turns two fractions, given as numerator and denominator strings, into one decimal result chosen
''' by an operator string of +, -, x or /. Any other operator shows a message and returns the text
''' Answer.
''' </summary>
Public Class Fractions
    Private frcanswer As String
    Function fraction(ByVal frcnumbotleft As String, ByVal frcnumbotright As String, ByVal frcnumtopleft As String, ByVal frcnumtopright As String, ByVal frcoperation As String) As String
        If frcoperation = "+" Then
            If frcnumbotleft = frcnumbotright Then
                ' Denominators are compared as text, so 1/4 + 2/4 gives (1+2)/4 = 0.75.
                frcanswer = (Val(frcnumtopleft) + Val(frcnumtopright)) / Val(frcnumbotright)
            Else
                ' Unequal denominator text, such as 4 and 04, lands here and gives the same value.
                frcanswer = (Val(frcnumtopleft) / Val(frcnumbotleft)) + (Val(frcnumtopright) / Val(frcnumbotright))
            End If
        ElseIf frcoperation = "/" Then
            frcanswer = (Val(frcnumtopleft) / Val(frcnumbotleft)) / (Val(frcnumtopright) / Val(frcnumbotright))
        ElseIf frcoperation = "x" Then
            frcanswer = (Val(frcnumtopleft) * Val(frcnumtopright)) / (Val(frcnumbotleft) * Val(frcnumbotright))
        ElseIf frcoperation = "-" Then
            frcanswer = (Val(frcnumtopleft) / Val(frcnumbotleft)) - (Val(frcnumtopright) / Val(frcnumbotright))
        Else
            MsgBox("Please enter an operation.", MsgBoxStyle.Information)
            frcanswer = "Answer"
        End If
        ' Val reads non-numeric input as 0, so a zero denominator yields a non-finite Double, not
        ' an error.
        Return frcanswer
    End Function
End Class
