Public Class About_Paper_Book

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' A URL passed to Process.Start goes to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.samplesoftworks.example")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("https://www.samplecompany.example")
    End Sub

End Class
