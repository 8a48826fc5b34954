''' <summary>
''' Computes rectangle perimeter or area, cone volume, and cylinder surface area or volume from
''' strings parsed with Val. Each result is stored in one field shared by all three functions and
''' returned as a string.
''' </summary>
Public Class geometry
    Private geoanswer As String
    Function rectangle(ByVal georecarelength As String, ByVal georecarewidth As String, ByVal georecperlength As String, ByVal georecperwidth As String, ByVal georecMode As String) As String
        ' Mode text is case-sensitive: rectangles expect Perimeter or Area, while cylinders expect
        ' lowercase area or volume.
        If georecMode = "Perimeter" Then
            geoanswer = (2 * (Val(georecperlength))) + (2 * (Val(georecperwidth)))
        ElseIf georecMode = "Area" Then
            geoanswer = (Val(georecarelength)) * (Val(georecarewidth))
        End If
        ' An unmatched mode returns whatever an earlier call stored, or Nothing on a new instance.
        Return geoanswer
    End Function
    Function cone(ByVal geocneheight As String, ByVal geocneradius As String) As String
        ' Radius 3 and height 2 give 1/3 × π × 9 × 2 = 6π ≈ 18.85.
        geoanswer = 1 / 3 * (System.Math.PI * (Val(geocneradius) * Val(geocneradius))) * Val(geocneheight)
        Return geoanswer
    End Function
    Function cylindar(ByVal geocylradius As String, ByVal geocylheight As String, ByVal geocylmode As String) As String
        If geocylmode = "area" Then
            geoanswer = (2 * System.Math.PI * (Val(geocylradius) * Val(geocylradius))) + (2 * System.Math.PI * Val(geocylradius) * Val(geocylheight))
        ElseIf geocylmode = "volume" Then
            geoanswer = (System.Math.PI * (Val(geocylradius) * Val(geocylradius))) * Val(geocylheight)
        End If
        Return geoanswer
    End Function
End Class
