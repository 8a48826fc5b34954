''' <summary>
''' Simulates ten coin tosses per click of Button1, storing each as 1 or 2 in its own field and
''' showing it in TextBox1 to TextBox10. The handler then counts the boxes showing 1 into TextBox11,
''' adds that count to the running heads total in txtprobcointotalheads, and raises the click
''' counter totaltosses, shown in TextBox12. Button2 zeroes the counter and the running total.
''' </summary>
Public Class Probcoin
    Dim randomnum1 As Integer
    Dim randomnum2 As Integer
    Dim randomnum3 As Integer
    Dim randomnum4 As Integer
    Dim randomnum5 As Integer
    Dim randomnum6 As Integer
    Dim randomnum7 As Integer
    Dim randomnum8 As Integer
    Dim randomnum9 As Integer
    Dim randomnum10 As Integer

    ''' <summary>
    ''' A single Random lives as long as the form, so every click draws from one sequence.
    ''' </summary>
    Dim randomclass As New Random
    ''' <summary>
    ''' Counts clicks, not coins: each click adds one, though it tosses ten.
    ''' </summary>
    Dim totaltosses As Integer = 0
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Cleared first so TextBox11 holds only this click's count, never a sum across clicks.
        TextBox11.Text = 0
        Try
            ' The upper bound of Next is exclusive, so each draw is 1 or 2.
            randomnum1 = randomclass.Next(1, 3)
            randomnum2 = randomclass.Next(1, 3)
            randomnum3 = randomclass.Next(1, 3)
            randomnum4 = randomclass.Next(1, 3)
            randomnum5 = randomclass.Next(1, 3)
            randomnum6 = randomclass.Next(1, 3)
            randomnum7 = randomclass.Next(1, 3)
            randomnum8 = randomclass.Next(1, 3)
            randomnum9 = randomclass.Next(1, 3)
            randomnum10 = randomclass.Next(1, 3)

        Catch

        End Try
        Try
            TextBox1.Text = randomnum1
            TextBox2.Text = randomnum2
            TextBox3.Text = randomnum3
            TextBox4.Text = randomnum4
            TextBox5.Text = randomnum5
            TextBox6.Text = randomnum6
            TextBox7.Text = randomnum7
            TextBox8.Text = randomnum8
            TextBox9.Text = randomnum9
            TextBox10.Text = randomnum10

        Catch

        End Try
        Try
            ' For draws 1,2,1,1,2,2,1,2,2,1, these ten checks leave TextBox11 at 5.
            If TextBox1.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox2.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox3.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox4.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox5.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox6.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox7.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox8.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox9.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
            If TextBox10.Text = 1 Then
                TextBox11.Text = Val(TextBox11.Text) + 1
            End If
        Catch

        End Try
        Try
            ' The running heads total lives only in this textbox, and the reset button clears it.
            txtprobcointotalheads.Text = Val(txtprobcointotalheads.Text) + Val(TextBox11.Text)
        Catch

        End Try
        Try
            ' After three clicks TextBox12 shows 3, while thirty coins have been tossed.
            totaltosses = totaltosses + 1
            TextBox12.Text = totaltosses
        Catch

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only the counter and the running total reset; the ten toss boxes and TextBox11 keep the
        ' last click's values.
        totaltosses = 0
        TextBox12.Text = totaltosses
        txtprobcointotalheads.Text = 0
    End Sub
End Class
