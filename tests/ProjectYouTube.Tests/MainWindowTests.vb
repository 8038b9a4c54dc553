Public Class MainWindowTests
    Public Sub New()
        ResetSettings()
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
            Assert.Equal(main.Text, about.lblName.Text)
            Assert.True(closedByOK)
        End Using
    End Sub

    <Fact>
    Public Sub Settings_show_the_file_OK_applies_edits_and_Cancel_changes_nothing()
        Using main As New frm_Main
            Dim shown As String = Nothing
            Using WhenShown("frm_Settings", Sub(f)
                                                Dim s As frm_Settings = f
                                                shown = String.Join(",", s.nudFL.Value, s.nudPL.Value, s.nudFvL.Value, s.nudFrnds.Value, s.txtdevid.Text)
                                                s.nudFL.Value = 2 : s.nudPL.Value = 1 : s.nudFvL.Value = 5 : s.nudFrnds.Value = 6 : s.txtdevid.Text = "other-id"
                                                s.Button1.PerformClick()
                                            End Sub)
                ClickLink(main.LinkLabel1)
            End Using
            Assert.Equal("4,4,3,3,local-dev-id", shown)
            Assert.Equal("2,1,5,6,other-id", String.Join(",", FL, PL, FvL, Frnds, DevId))

            Using WhenShown("frm_Settings", Sub(f)
                                                Dim s As frm_Settings = f
                                                s.nudFL.Value = 9 : s.txtdevid.Text = "cancelled"
                                                s.Button2.PerformClick()
                                            End Sub)
                ClickLink(main.LinkLabel1)
            End Using
            Assert.Equal("2,1,5,6,other-id", String.Join(",", FL, PL, FvL, Frnds, DevId))
        End Using
    End Sub
End Class
