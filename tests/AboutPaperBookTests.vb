Imports System.Windows.Forms
Imports Xunit

Public Class AboutPaperBookTests

    <Fact>
    Public Sub OpensWithTheLogoFromMyResources()
        Using about As New Paper_Book.About_Paper_Book()
            Dim logo As System.Drawing.Image = CType(about.Controls("PictureBox1"), PictureBox).Image
            Assert.NotNull(logo)
            Assert.Equal(630, logo.Width)
        End Using
    End Sub

End Class
