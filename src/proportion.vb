Public Class proportion
    Dim prpanswer As String
    ''' <summary>
    ''' "a" marks the unknown term, and the first field holding it is solved by cross-multiplying.
    ''' Val reads only a leading number, so other text counts as 0.
    ''' </summary>
    Public Function proportion(ByVal prpnumtopleft As String, ByVal prpnumtopright As String, ByVal prpnumbotleft As String, ByVal prpnumbotright As String) As String
        If prpnumbotleft = "a" Then
            ' For example, 2:3 = a:6 gives 2 * 6 / 3 = 4.
            prpanswer = (Val(prpnumtopleft) * Val(prpnumbotright)) / Val(prpnumtopright)
        ElseIf prpnumbotright = "a" Then
            prpanswer = (Val(prpnumbotleft) * Val(prpnumtopright)) / Val(prpnumtopleft)
        ElseIf prpnumtopleft = "a" Then
            prpanswer = (Val(prpnumbotleft) * Val(prpnumtopright)) / Val(prpnumbotright)
        ElseIf prpnumtopright = "a" Then
            prpanswer = (Val(prpnumtopleft) * Val(prpnumbotright)) / Val(prpnumbotleft)
        Else
            MsgBox("This program requires that all values must be filled out in order to calculate proportions", MsgBoxStyle.Information)
            prpanswer = "Answer"
        End If
        Return prpanswer
    End Function
End Class
Public Class Pythagoreantheorem
    Dim pytanswer As String
    Dim workingnum As String
    ''' <summary>
    ''' "x" marks the unknown, checked as a, b, c, then the squared fields. With no "x", the
    ''' text "Answer" is returned.
    ''' </summary>
    Public Function Pythagoras(ByVal pythvara As String, ByVal pythvarb As String, ByVal pythvarc As String, ByVal pythvara2 As String, ByVal pythvarb2 As String, ByVal pythvarc2 As String) As String
        If pythvara = "x" Then
            'Pythagorean theorem is hypotenuse² =  leg1² + leg2², the below is to find hypotenuse and leg 1 or 2
            pythvarb2 = Val(pythvarb) * Val(pythvarb)
            pythvarc2 = Val(pythvarc) * Val(pythvarc)
            'leg 1² = hypotenuse² - leg 2²
            workingnum = Val(pythvarc2) - Val(pythvarb2)
            'leg 1 = the sqrt of leg 1²
            workingnum = System.Math.Sqrt(workingnum)
            ' For example, hypotenuse 5 and leg 4 give sqrt(25 - 16) = 3.
            pytanswer = workingnum
        ElseIf pythvarb = "x" Then
            'Pythagorean theorem is hypotenuse² =  leg1² + leg2², the below is to find hypotenuse and leg 1 or 2
            pythvara2 = Val(pythvara) * Val(pythvara)
            pythvarc2 = Val(pythvarc) * Val(pythvarc)
            'leg 2² = hypotenuse² - leg 1²
            workingnum = Val(pythvarc2) - Val(pythvara2)
            'leg 2 = the sqrt of leg 2²
            workingnum = System.Math.Sqrt(workingnum)
            pytanswer = workingnum
        ElseIf pythvarc = "x" Then
            'Pythagorean theorem is hypotenuse² =  leg1² + leg2², the below is to find hypotenuse and leg 1 or 2
            'hypotenuse² = leg 1² + leg 2²
            workingnum = (Val(pythvara) * Val(pythvara)) + (Val(pythvarb) * Val(pythvarb))
            'hypotenuse = the sqrt of hypotenuse²
            workingnum = System.Math.Sqrt(workingnum)
            pytanswer = workingnum
        ElseIf pythvara2 = "x" Then
            'The below is for if any one of them when squared is unknown.
            workingnum = Val(pythvarc2) - Val(pythvarb2)
            ' This uses the squared arguments as given, so c² 25 and b² 9 give "16(or 4)".
            pytanswer = workingnum & "(or " & System.Math.Sqrt(workingnum) & ")"
        ElseIf pythvarb2 = "x" Then
            'The below is for if any one of them when squared is unknown.
            workingnum = Val(pythvarc2) - Val(pythvara2)
            pytanswer = workingnum & "(or " & System.Math.Sqrt(workingnum) & ")"
        ElseIf pythvarc2 = "x" Then
            'The below is for if any one of them when squared is unknown.
            workingnum = Val(pythvara2) + Val(pythvarb2)
            pytanswer = workingnum & "(or " & System.Math.Sqrt(workingnum) & ")"
        Else
            pytanswer = "Answer"
        End If
        Return pytanswer
    End Function
End Class
