Public Class TileTests
    Private Function Player() As frm_ViewMovie
        Dim shown As frm_ViewMovie = Application.OpenForms.OfType(Of frm_ViewMovie)().Last()
        shown.Close()
        Return shown
    End Function

    <Fact>
    Public Sub Title_click_plays_the_MovieURL()
        Using tile As New YouTubeItem With {.Title = "Puffins", .MovieURL = "http://www.youtube.com/?v=v1"}
            ClickLink(tile.lnkTitle)
            Dim shown As frm_ViewMovie = Player()
            Assert.Equal("Puffins - Playing...", shown.Text)
            Assert.Equal("http://www.youtube.com/?v=v1", shown.ytmovie.LocationURL)
        End Using
    End Sub
End Class
