Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The window the program opens with; closing it ends the program.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Math.Main
        End Sub
    End Class
End Namespace
