''' <summary>
''' Closes the license form from its button and opens the public-domain licence page in the default
''' browser from its link label.
''' </summary>
Public Class License

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://creativecommons.org/licenses/publicdomain/")
    End Sub


End Class
