''' <summary>
''' Checks the About form by its controls: one test reads the picture box's logo, the other clicks
''' both website links and reads the opened addresses from a log file. Browser launch is pointed at
''' a stub through environment variables, so no real browser opens.
''' </summary>
Public Class AboutPaperBookTests

    <Fact>
    Public Sub OpensWithTheLogoFromMyResources()
        Using about As New Paper_Book.About_Paper_Book()
            Dim logo As System.Drawing.Image = CType(about.Controls("PictureBox1"), PictureBox).Image
            Assert.NotNull(logo)
            Assert.Equal(630, logo.Width)
        End Using
    End Sub

    <Fact>
    Public Sub WebsiteLinksGoToTheBrowser()
        Dim log As String = Path.GetTempFileName()
        ' The stub path climbs four folders up from the test output directory.
        Environment.SetEnvironmentVariable("BROWSER", Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/browser")))
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        ' OnLinkClicked is protected, so reflection raises LinkClicked as a real click would.
        Dim onLinkClicked As MethodInfo = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using about As New Paper_Book.About_Paper_Book()
            For Each name As String In {"LinkLabel1", "LinkLabel3"}
                Dim link As LinkLabel = CType(about.Controls(name), LinkLabel)
                onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            Next
        End Using
        Dim urls As String() = {}
        Dim deadline As Date = Date.Now.AddSeconds(5)
        ' Polls every 100 ms for up to five seconds until two lines appear. On timeout, the
        ' shorter array fails the assertion.
        Do While urls.Length < 2 AndAlso Date.Now < deadline
            Threading.Thread.Sleep(100)
            urls = File.ReadAllLines(log)
        Loop
        ' Sorting means the assertion does not depend on which link's launch logs first.
        Array.Sort(urls)
        Assert.Equal({"https://www.samplecompany.example", "https://www.samplesoftworks.example"}, urls)
    End Sub

End Class
