''' <summary>
''' Computes either what percent the first number is of the second (selector 1) or a given percent
''' of a number (selector 2); any other selector, or any thrown error, shows a message box and
''' returns "Answer".
''' </summary>
Public Class Percent
    Dim prcanswer As String
   
    Function percent(ByVal prcmethonenumbone As String, ByVal prcmethonenumbetwo As String, ByVal prcmethtwonumbone As String, ByVal prcmethtwonumbtwo As String, ByVal prcmeth As Integer)
        Try
            If prcmeth = 1 Then
                ' For example, 25 and 200 give 12.5.
                prcanswer = (prcmethonenumbone / Val(prcmethonenumbetwo)) * 100
            ElseIf prcmeth = 2 Then
                prcanswer = (Val(prcmethtwonumbone)) / 100 * Val(prcmethtwonumbtwo)
            ElseIf Not prcmeth = 1 And Not prcmeth = 2 Then
                MsgBox("Sorry,(chr(13)) there was an unhandled exception.", MsgBoxStyle.Information)
                prcanswer = "Answer"
            End If
            Return prcanswer
        Catch

            MsgBox("sorry, there has been an unhandled exception.")
            Return "Answer"
        End Try


    End Function
End Class
