''' <summary>
''' Checks frm_Main against the service's sample data: the start-up lists, where tiles are placed, a
''' refused developer id, and the About and Settings windows. Modal windows block the click that
''' opens them, so WhenShown is armed first and its timer handles the window from inside the modal
''' loop. Tests that skip Show call the loaders themselves.
''' </summary>
Public Class MainWindowTests
    Public Sub New()
        ' Tests below change DevId, PL and every other setting, and these globals outlive the
        ' test, so each new instance reloads settings.xml.
        ResetSettings()
    End Sub

    <Fact>
    Public Sub Start_fills_both_lists_from_the_service()
        Using main As New frm_Main
            main.Show()
            Dim featured = main.pnlItms.Controls.OfType(Of YouTubeItem)().ToList()
            Dim popular = main.pnlPopular.Controls.OfType(Of YouTubeItem_Popular)().ToList()
            ' There are four tiles in each list because FL and PL are both 4 in settings.xml.
            ' Popular tiles come in descending view count.
            Assert.Equal({"Puffins at dawn", "Sourdough in ten steps", "Kickflip practice", "Steam train at Goathland"}, featured.Select(Function(t) t.Title))
            Assert.Equal({"Bowl session", "Sourdough in ten steps", "Croissant lamination", "Steam train at Goathland"}, popular.Select(Function(t) t.Title))
            ' Counts get thousands separators, and lengths read as minutes:seconds.
            Assert.Equal({"alice", "15,320 Views", "210 Ratings", "02:30"}, {featured(0).AuthorName, featured(0).Views, featured(0).Ratings, featured(0).Time})
            ' 62:05 shows that an hour or more keeps counting minutes and adds no hours field.
            Assert.Equal({"01:05", "02:30", "01:05", "62:05"}, {featured(1).Time, popular(0).Time, popular(1).Time, popular(3).Time})
            ' Ratings 4.5, 3, 0 and 5.
            Assert.Equal({"FFFFH", "FFFDD", "-----", "FFFFF"}, featured.Select(AddressOf Stars))
            ' Featured tiles stack at x 12 from y 16 in steps of 136, and popular ones at x 16
            ' from y 8 in steps of 160.
            Assert.Equal(New Point(12, 16 + 136), featured(1).Location)
            Assert.Equal(New Point(16, 8 + 160), popular(1).Location)
        End Using
    End Sub

    <Fact>
    Public Sub A_loaded_list_and_thumbnail_leave_both_connections_free()
        Using main As New frm_Main
            ' With PL at 1, the loader makes just one list request and one thumbnail download.
            PL = 1
            main.GetPopular()
            ' Two connections to a host: this third request waits unless both responses were closed.
            Dim probe As System.Net.WebRequest = System.Net.WebRequest.Create("http://www.youtube.com/thumbs/v1.gif")
            ' A leaked connection then fails the test after 3 seconds instead of hanging it.
            probe.Timeout = 3000
            probe.GetResponse().Close()
        End Using
    End Sub

    <Fact>
    Public Sub An_empty_developer_id_is_refused_and_adds_no_tile()
        Using main As New frm_Main
            DevId = ""
            Dim messages As Integer = 0
            ' Each call gets its own WhenShown, since the timer stops after the first window. The
            ' loader returns only once the timer closes its modal message box.
            Using WhenShown("MessageBoxForm", Sub(f) messages += 1)
                main.GetFeaturedList()
            End Using
            Using WhenShown("MessageBoxForm", Sub(f) messages += 1)
                main.GetPopular()
            End Using
            Assert.Equal(2, messages)
            ' main was never shown, so any control here would have come from the refused loads.
            Assert.Empty(main.pnlItms.Controls)
            Assert.Empty(main.pnlPopular.Controls)
        End Using
    End Sub

    <Fact>
    Public Sub About_opens_centred_and_its_OK_closes_it()
        Using main As New frm_Main
            Dim about As frm_about = Nothing
            Dim closedByOK As Boolean = False
            Using WhenShown("frm_about", Sub(f)
                                             about = f
                                             AddHandler f.FormClosed, Sub() closedByOK = True
                                             about.btnOK.PerformClick()
                                         End Sub)
                ClickLink(main.LinkLabel2)
            End Using
            Assert.Equal(FormStartPosition.CenterScreen, about.StartPosition)
            ' The About box takes its name label from the main window's title.
            Assert.Equal(main.Text, about.lblName.Text)
            Assert.True(closedByOK)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_show_the_file_OK_applies_edits_and_reloads_and_Cancel_changes_nothing()
        Using main As New frm_Main
            main.Show()
            Dim shown As String = Nothing
            Using WhenShown("frm_Settings", Sub(f)
                                                Dim s As frm_Settings = f
                                                shown = String.Join(",", s.nudFL.Value, s.nudPL.Value, s.nudFvL.Value, s.nudFrnds.Value, s.txtdevid.Text)
                                                s.nudFL.Value = 2 : s.nudPL.Value = 3 : s.nudFvL.Value = 5 : s.nudFrnds.Value = 6 : s.txtdevid.Text = "other-id"
                                                s.Button1.PerformClick()
                                            End Sub)
                ClickLink(main.LinkLabel1)
            End Using
            ' The dialog opens showing the values loaded from settings.xml.
            Assert.Equal("4,4,3,3,local-dev-id", shown)
            Assert.Equal("2,3,5,6,other-id", String.Join(",", FL, PL, FvL, Frnds, DevId))
            ' Button1 applies the edits and reloads both lists, now with 2 and 3 tiles.
            Assert.Equal(2, main.pnlItms.Controls.Count)
            Assert.Equal(3, main.pnlPopular.Controls.Count)
            ' InvokeRequired is False on each tile, so the reload created them on the test's
            ' thread.
            Assert.All(main.pnlItms.Controls.Cast(Of Control).Concat(main.pnlPopular.Controls.Cast(Of Control)), Sub(t) Assert.False(t.InvokeRequired))

            Using WhenShown("frm_Settings", Sub(f)
                                                Dim s As frm_Settings = f
                                                s.nudFL.Value = 1 : s.txtdevid.Text = "cancelled"
                                                s.Button2.PerformClick()
                                            End Sub)
                ClickLink(main.LinkLabel1)
            End Using
            ' Button2 drops the edits: the globals keep the first dialog's values and the featured
            ' list still has 2 tiles.
            Assert.Equal("2,3,5,6,other-id", String.Join(",", FL, PL, FvL, Frnds, DevId))
            Assert.Equal(2, main.pnlItms.Controls.Count)
        End Using
    End Sub
End Class
