''' <summary>
''' Checks frm_UserProfile against the service's users. A lookup fills the profile boxes, and two
''' links open the favourites and friends windows. The form is never shown. LookUp types a name and
''' calls the lookup handler directly, while the links go through ClickLink with WhenShown armed to
''' inspect and close the window that opens.
''' </summary>
Public Class ProfileTests
    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test gets a fresh form.
    ''' </summary>
    Private ReadOnly profile As New frm_UserProfile

    Public Sub New()
        ResetSettings()
    End Sub

    ''' <summary>
    ''' The nineteen boxes are listed in the order of the expected values in the first test.
    ''' </summary>
    Private Function Boxes() As TextBox()
        With profile
            Return { .txtFname, .txtLname, .txtAbout, .txtAge, .txtUploads, .txtWatch, .txthomepage, .txthometown, .txtGender, .txtOccupations,
                     .txtCompanies, .txtCity, .txtcountry, .txtbooks, .txthobbies, .txtMovies, .txtRelationships, .txtFriends, .txtFavorits}
        End With
    End Function

    Private Sub LookUp(ByVal user As String)
        profile.txtuser.Text = user
        ' The handler gets Nothing as its event arguments, so this works only while it does not
        ' read them.
        profile.LinkLabel1_LinkClicked(profile.LinkLabel1, Nothing)
    End Sub

    <Fact>
    Public Sub Get_User_Info_binds_every_box_and_a_second_lookup_rebinds()
        Dim messages As Integer = 0
        ' An unknown user gets a fail answer: exactly one message box, and every box stays blank.
        Using WhenShown("MessageBoxForm", Sub(f) messages += 1)
            LookUp("nobody")
        End Using
        Assert.Equal(1, messages)
        Assert.All(Boxes(), Sub(b) Assert.Equal("", b.Text))

        LookUp("alice")
        ' Uploads, friends and favourites (3, 3 and 4 here) are not profile columns. The service
        ' counts them from the video, friendship and favourite tables.
        Assert.Equal({"Alice", "Archer", "Films birds and trains.", "29", "3", "412", "http://alice.example.org", "Leeds", "f", "Photographer",
                      "Archer Pictures", "York", "GB", "Birds of Britain", "Birdwatching", "Winged Migration", "single", "3", "4"}, Boxes().Select(Function(b) b.Text))
        Assert.True(profile.chkOnline.Checked)

        LookUp("bob")
        ' bob has no homepage, so the lookup must blank a box that alice's lookup filled.
        Assert.Equal({"Bob", "Baker", "", "Lyon", "2", "1"}, {profile.txtFname.Text, profile.txtLname.Text, profile.txthomepage.Text, profile.txthometown.Text, profile.txtUploads.Text, profile.txtFriends.Text})
        Assert.False(profile.chkOnline.Checked)
        ' Three lookups still leave one binding per box, so each lookup replaces the earlier
        ' binding rather than adding to it.
        Assert.All(Boxes(), Sub(b) Assert.Equal(1, b.DataBindings.Count))
    End Sub

    <Fact>
    Public Sub Favorite_Videos_lists_at_most_FvL_of_the_users_favourites_and_plays_them()
        Dim titles As String() = Nothing, tops As Integer() = Nothing, played As String = Nothing
        profile.txtuser.Text = "alice"
        Using WhenShown("frm_fvVideos", Sub(f)
                                            Dim tiles = f.Controls.OfType(Of YouTubeItem)().ToList()
                                            titles = tiles.Select(Function(t) t.Title).ToArray()
                                            tops = tiles.Select(Function(t) t.Top).ToArray()
                                            Raise(tiles(0).PBThmbNail, "OnClick", EventArgs.Empty)
                                            Dim player As frm_ViewMovie = Application.OpenForms.OfType(Of frm_ViewMovie)().Last()
                                            played = player.ytmovie.LocationURL
                                            player.Close()
                                        End Sub)
            ClickLink(profile.lnkFav)
        End Using
        ' alice has four favourites but FvL is 3, so only the first three become tiles.
        Assert.Equal({"Sourdough in ten steps", "Bowl session", "Croissant lamination"}, titles)
        ' The tiles stack from y 80 in steps of 144.
        Assert.Equal({80, 224, 368}, tops)
        Assert.Equal("http://www.youtube.com/?v=v2", played)

        Dim opened As Boolean = False
        ' With no user name, the link must open no window.
        profile.txtuser.Text = ""
        Using WhenShown("frm_fvVideos", Sub(f) opened = True)
            ClickLink(profile.lnkFav)
        End Using
        Assert.False(opened)

        ' Ratings 0.5 and 0; the rating counts 3 and 0 show no padding zeros.
        Dim shown As String()() = Nothing, messages As Integer = 0
        profile.txtuser.Text = "carol"
        Using WhenShown("MessageBoxForm", Sub(f) messages += 1)
            Using WhenShown("frm_fvVideos", Sub(f) shown = f.Controls.OfType(Of YouTubeItem)().Select(Function(t) {Stars(t), t.Views, t.Ratings}).ToArray())
                ClickLink(profile.lnkFav)
            End Using
        End Using
        ' A 0 rating and a 0 rating count load without any error message.
        Assert.Equal(0, messages)
        Assert.Equal({New String() {"HDDDD", "120 Views", "3 Ratings"}, New String() {"-----", "4,410 Views", "0 Ratings"}}, shown)
    End Sub

    <Fact>
    Public Sub Friends_lists_at_most_Frnds_entries_with_their_counts_and_nothing_for_none()
        ' This caps the list at 2 of alice's three friends.
        Frnds = 2
        LookUp("alice")
        Dim entries As String() = Nothing
        Using WhenShown("frm_friends", Sub(f)
                                           entries = CType(f, frm_friends).pnlFriends.Controls.OfType(Of Friends)().
                                               Select(Function(e) String.Join(" ", e.Buddy, e.Uploads, e.Favorits, e.FriendCount, e.Top)).ToArray()
                                       End Sub)
            ClickLink(profile.LinkLabel2)
        End Using
        ' Each entry joins name, uploads, favourites, friend count and Top. Entries stack from y
        ' 16 in steps of 116.
        Assert.Equal({"bob 2 1 1 16", "dave 2 1 2 132"}, entries)

        LookUp("carol")
        Dim opened As Boolean = False
        Using WhenShown("frm_friends", Sub(f) opened = True)
            ' carol has no friends, so no window opens, not even an empty one.
            ClickLink(profile.LinkLabel2)
        End Using
        Assert.False(opened)
    End Sub
End Class
