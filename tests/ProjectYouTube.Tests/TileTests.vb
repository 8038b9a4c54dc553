''' <summary>
''' Checks what the start-up tiles of frm_Main do when used: play a video, show tags, open the
''' author's profile and list comments. The helpers find the window a click opened among
''' Application.OpenForms. Player and comment windows are read right after the click returns, so
''' they must open without blocking. The modal profile window is caught with WhenShown.
''' </summary>
Public Class TileTests
    Private ReadOnly main As New frm_Main

    Public Sub New()
        ResetSettings()
        ' Showing the window loads both lists, so each test starts with four tiles in each.
        main.Show()
    End Sub

    Private Function Featured(ByVal index As Integer) As YouTubeItem
        Return main.pnlItms.Controls(index)
    End Function

    Private Function Player() As frm_ViewMovie
        Dim shown As frm_ViewMovie = Application.OpenForms.OfType(Of frm_ViewMovie)().Last()
        ' The newest player is closed before it is returned, so players do not pile up across
        ' clicks.
        shown.Close()
        Return shown
    End Function

    <Fact>
    Public Sub Title_and_thumbnail_play_the_video()
        ClickLink(Featured(0).lnkTitle)
        Dim shown As frm_ViewMovie = Player()
        ' The player's title is the video title followed by " - Playing...".
        Assert.Equal("Puffins at dawn - Playing...", shown.Text)
        Assert.Equal("http://www.youtube.com/?v=v1", shown.ytmovie.LocationURL)
        Raise(Featured(1).PBThmbNail, "OnClick", EventArgs.Empty)
        Assert.Equal("http://www.youtube.com/?v=v2", Player().ytmovie.LocationURL)
        Dim popular As YouTubeItem_Popular = main.pnlPopular.Controls(0)
        Raise(popular.PBThmbNail, "OnClick", EventArgs.Empty)
        shown = Player()
        Assert.Equal("Bowl session - Playing...", shown.Text)
        Assert.Equal("http://www.youtube.com/?v=v7", shown.ytmovie.LocationURL)
    End Sub

    <Fact>
    Public Sub Pointer_entering_a_tile_shows_its_tags()
        Raise(Featured(0), "OnMouseEnter", EventArgs.Empty)
        ' The tooltip is attached to the tile itself once the pointer enters.
        Assert.Equal("Tags: birds puffin sea", Featured(0).ttTags.GetToolTip(Featured(0)))
    End Sub

    <Fact>
    Public Sub Author_link_opens_that_users_profile_already_loaded()
        Dim user As String = Nothing, name As String = Nothing
        Using WhenShown("frm_UserProfile", Sub(f)
                                               Dim p As frm_UserProfile = f
                                               user = p.txtuser.Text : name = p.txtFname.Text
                                           End Sub)
            ClickLink(Featured(1).lnkName)
        End Using
        ' The profile window already holds the looked-up user's data when it appears.
        Assert.Equal({"bob", "Bob"}, {user, name})
        Using WhenShown("frm_UserProfile", Sub(f) name = CType(f, frm_UserProfile).txtFname.Text)
            ClickLink(CType(main.pnlPopular.Controls(0), YouTubeItem_Popular).lnkName)
        End Using
        Assert.Equal("Dave", name)
    End Sub

    Private Function Comments(ByVal tile As YouTubeItem) As String()
        Raise(tile.Label3, "OnClick", EventArgs.Empty)
        Dim shown As frm_Comments = Application.OpenForms.OfType(Of frm_Comments)().Last()
        shown.Close()
        ' Each comment line ends in a line break, which leaves an empty last line, so blank lines
        ' are dropped.
        Return shown.txtComments.Lines.Where(Function(l) l <> "").ToArray()
    End Function

    <Fact>
    Public Sub View_Comments_lists_the_videos_comments()
        Assert.Equal({"bob (2007-03-01 10:15): Lovely light.", "dave (2007-03-02 18:40): Those birds!"}, Comments(Featured(0)))
        Dim messages As Integer = 0
        Using WhenShown("MessageBoxForm", Sub(f) messages += 1)
            ' This video has no comments, so it has no comment table. The check on that table
            ' keeps the list empty and raises no message box.
            Assert.Empty(Comments(Featured(2)))
        End Using
        Assert.Equal(0, messages)
    End Sub
End Class
