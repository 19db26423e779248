''' <summary>
''' Two link-click handlers each pass a fixed web address to one helper, which opens it by a launch
''' route chosen by the platform the program runs on.
''' </summary>
Public Class About_Paper_Book

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The URL goes to the default browser: through the shell, or through xdg-open on Unix.
        OpenUrl("https://www.samplesoftworks.example")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        OpenUrl("https://www.samplecompany.example")
    End Sub

    Private Sub OpenUrl(ByVal url As String)
        ' Platform is checked on every call, so Unix launches go through xdg-open with the URL as
        ' its argument.
        If System.Environment.OSVersion.Platform = System.PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", url)
        Else
            System.Diagnostics.Process.Start(url)
        End If
    End Sub

End Class
