' Looks up a user's profile on a REST web service by the name typed in txtuser, binds the returned
' fields to the form's text boxes, and opens dialogs that list that user's favorite videos or
' friends. Each lookup downloads XML, loads it into a DataSet through CreateSafeReader, then reads
' tables from it by name. Once the boxes are bound, ClearDataBindings must run before GetData, and
' the first link handler tracks this with lnkClicked. The friends dialog relies on GetData having
' run first, because it reads the friend count shown in txtFriends.
Imports System.IO, System.Net
Imports System.Xml
Public Class frm_UserProfile
    ''' <summary>
    ''' All three lookups share these fields. Each request replaces the previous one, and the
    ''' response is closed as soon as its XML has been read.
    ''' </summary>
    Dim wr As WebRequest
    Dim wrs As WebResponse

    ''' <summary>
    ''' Becomes True after the first profile lookup, so later lookups know the text boxes already
    ''' carry bindings.
    ''' </summary>
    Private lnkClicked As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads XML from a response stream with no resolver, so DTDs or entities that point outside
    ''' the stream are not fetched. The caller still closes the response.
    ''' </summary>
    Private Shared Function CreateSafeReader(ByVal input As Stream) As XmlReader
        Dim settings As New XmlReaderSettings
        settings.XmlResolver = Nothing
        Return XmlReader.Create(input, settings)
    End Function

    ''' <summary>
    ''' Removes every binding GetData adds. Adding a second Text binding to a box that already has
    ''' one throws, so this must run before GetData binds the same boxes again.
    ''' </summary>
    Public Sub ClearDataBindings()
        txtFname.DataBindings.Clear()
        txtLname.DataBindings.Clear()
        txtAbout.DataBindings.Clear()
        txtAge.DataBindings.Clear()
        txtUploads.DataBindings.Clear()
        txtWatch.DataBindings.Clear()
        txthomepage.DataBindings.Clear()
        txthometown.DataBindings.Clear()
        txtGender.DataBindings.Clear()
        txtOccupations.DataBindings.Clear()
        txtCompanies.DataBindings.Clear()
        txtCity.DataBindings.Clear()
        txtcountry.DataBindings.Clear()
        txtbooks.DataBindings.Clear()
        txthobbies.DataBindings.Clear()
        txtMovies.DataBindings.Clear()
        txtRelationships.DataBindings.Clear()
        txtFriends.DataBindings.Clear()
        txtFavorits.DataBindings.Clear()
    End Sub

    Public Sub GetData()
        Try

            ' The user name is appended exactly as typed. ReadXml infers tables from element
            ' names, so the profile's fields land in a table named user_profile with one column
            ' per child element.
            wr = WebRequest.Create("http://www.youtube.com/api2_rest?method=youtube.users.get_profile&dev_id=" & DevId & "&user=" & txtuser.Text)
            wrs = wr.GetResponse
            Dim wrss As Stream = wrs.GetResponseStream
            Dim ds As New DataSet
            ds.ReadXml(CreateSafeReader(wrss))
            wrs.Close()

            ' Each box shows the named column of the current row of user_profile. An error raised
            ' while binding goes to the catch, and boxes bound before it keep their bindings.
            txtFname.DataBindings.Add("TEXT", ds, "user_profile.first_name")
            txtLname.DataBindings.Add("TEXT", ds, "user_profile.last_name")
            txtAbout.DataBindings.Add("TEXT", ds, "user_profile.about_me")
            txtAge.DataBindings.Add("TEXT", ds, "user_profile.age")
            txtUploads.DataBindings.Add("TEXT", ds, "user_profile.video_upload_count")
            txtWatch.DataBindings.Add("TEXT", ds, "user_profile.video_watch_count")
            txthomepage.DataBindings.Add("TEXT", ds, "user_profile.homepage")
            txthometown.DataBindings.Add("TEXT", ds, "user_profile.hometown")
            txtGender.DataBindings.Add("TEXT", ds, "user_profile.gender")
            txtOccupations.DataBindings.Add("TEXT", ds, "user_profile.occupations")
            txtCompanies.DataBindings.Add("TEXT", ds, "user_profile.companies")
            txtCity.DataBindings.Add("TEXT", ds, "user_profile.city")
            txtcountry.DataBindings.Add("TEXT", ds, "user_profile.country")
            txtbooks.DataBindings.Add("TEXT", ds, "user_profile.books")
            txthobbies.DataBindings.Add("TEXT", ds, "user_profile.hobbies")
            txtMovies.DataBindings.Add("TEXT", ds, "user_profile.movies")
            txtRelationships.DataBindings.Add("TEXT", ds, "user_profile.relationship")
            txtFriends.DataBindings.Add("TEXT", ds, "user_profile.friend_count")
            txtFavorits.DataBindings.Add("TEXT", ds, "user_profile.favorite_video_count")

            ' currently_on is converted to Boolean on assignment. If there are several rows, the
            ' last one decides the check box.
            For Each ROW As DataRow In ds.Tables("user_profile").Rows

                chkOnline.Checked = ROW("currently_on")

            Next
        Catch ex As Exception
            ' Any failure, whether from the network, XML parsing or a missing table, ends here
            ' with a message and is not rethrown.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Public Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If lnkClicked Then
            'The link has already been cliked once This time clear the 
            'DataBindings before they bind to new datasource.
            ClearDataBindings()
            GetData()
        Else
            'first time clicking -- therefore databinding does not have to be cleared
            GetData()
            ' This is set even when GetData reported an error. On the next click, clearing boxes
            ' that have no bindings does no harm.
            lnkClicked = True
        End If
    End Sub

    Private Sub frm_UserProfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the whole label text one link. The click handler below does not read this link's
        ' data.
        lnkFav.Links.Add(0, lnkFav.Text.Length, "www.microsoft.com")
    End Sub

    Private Sub lnkFav_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFav.LinkClicked
        ' An empty name skips the lookup and shows no dialog.
        If txtuser.Text <> "" Then
            Dim f As New frm_fvVideos
            ' fvT is the top edge of the next item and starts 80 pixels down. c counts the items
            ' placed.
            Dim fvT As Integer = 80
            Dim c As Integer = 0
            Cursor = Cursors.WaitCursor
            Try

                wr = WebRequest.Create("http://www.youtube.com/api2_rest?method=youtube.users.list_favorite_videos&dev_id=" & DevId & "&user=" & txtuser.Text)
                wrs = wr.GetResponse
                Dim wrss As Stream = wrs.GetResponseStream
                Dim ds As New DataSet
                ds.ReadXml(CreateSafeReader(wrss))
                wrs.Close()
                ' Each video element becomes one row. Its columns are converted to the item's
                ' property types on assignment, so a missing column or a value that does not
                ' convert throws and ends the loop.
                For Each Row As DataRow In ds.Tables("video").Rows
                    Dim addYt As New YouTubeItem

                    addYt.Location = New Point(32, fvT)
                    addYt.MovieID = Row("id")
                    addYt.Tags = Row("tags")
                    addYt.MovieURL = Row("url")
                    addYt.JustLink = Row("url")
                    addYt.Title = Row("title")

                    ' Each video's thumbnail is fetched with its own second request, on the same
                    ' thread as the main request.
                    Dim imgT As WebRequest = WebRequest.Create(Row("thumbnail_url"))
                    Dim img As WebResponse = imgT.GetResponse
                    ' A Bitmap built from a stream needs that stream for as long as the image is
                    ' used, so it gets a copy and the response is closed.
                    Dim imgS As Stream = New MemoryStream
                    img.GetResponseStream.CopyTo(imgS)
                    img.Close()
                    imgS.Position = 0
                    addYt.SetImage = New Bitmap(imgS)

                    addYt.AuthorName = Row("author")
                    addYt.Description = Row("description")

                    ' Seconds become minutes and seconds, each padded to two digits. For example,
                    ' 125 gives 2 and 5, shown as "02:05", and 6000 gives "100:00".
                    Dim myLength As Integer = CInt(Row("length_seconds"))
                    addYt.Time = (myLength \ 60).ToString("00") & ":" & (myLength Mod 60).ToString("00")
                    Dim views As Integer = Row("view_count")
                    ' Digits are grouped: in a culture that groups with commas, 1234567 gives
                    ' "1,234,567" and 7 gives "7".
                    addYt.Views = Format(views, "#,##0") & " Views"

                    ' A whole rating fills that many stars. A rating strictly between two whole
                    ' numbers fills the lower count and adds a half star, so 3.4 gives three full,
                    ' one half and one dim. A rating of 0, and ratings above 5, get no star images.
                    Dim rating As Single = Row("rating_avg")
                    ' The star images are loaded by file name from the process's current
                    ' directory.
                    If rating > 0 And rating < 1 Then
                        addYt.Star1 = New Bitmap("half.gif")
                        addYt.Star2 = New Bitmap("dim.gif")
                        addYt.Star3 = New Bitmap("dim.gif")
                        addYt.Star4 = New Bitmap("dim.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating = 1 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("dim.gif")
                        addYt.Star3 = New Bitmap("dim.gif")
                        addYt.Star4 = New Bitmap("dim.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating > 1 And rating < 2 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("half.gif")
                        addYt.Star3 = New Bitmap("dim.gif")
                        addYt.Star4 = New Bitmap("dim.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating = 2 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("full_star.gif")
                        addYt.Star3 = New Bitmap("dim.gif")
                        addYt.Star4 = New Bitmap("dim.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating > 2 And rating < 3 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("full_star.gif")
                        addYt.Star3 = New Bitmap("half.gif")
                        addYt.Star4 = New Bitmap("dim.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating = 3 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("full_star.gif")
                        addYt.Star3 = New Bitmap("full_star.gif")
                        addYt.Star4 = New Bitmap("dim.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating > 3 And rating < 4 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("full_star.gif")
                        addYt.Star3 = New Bitmap("full_star.gif")
                        addYt.Star4 = New Bitmap("half.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating = 4 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("full_star.gif")
                        addYt.Star3 = New Bitmap("full_star.gif")
                        addYt.Star4 = New Bitmap("full_star.gif")
                        addYt.Star5 = New Bitmap("dim.gif")

                    ElseIf rating > 4 And rating < 5 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("full_star.gif")
                        addYt.Star3 = New Bitmap("full_star.gif")
                        addYt.Star4 = New Bitmap("full_star.gif")
                        addYt.Star5 = New Bitmap("half.gif")

                    ElseIf rating = 5 Then
                        addYt.Star1 = New Bitmap("full_star.gif")
                        addYt.Star2 = New Bitmap("full_star.gif")
                        addYt.Star3 = New Bitmap("full_star.gif")
                        addYt.Star4 = New Bitmap("full_star.gif")
                        addYt.Star5 = New Bitmap("full_star.gif")

                    Else
                        addYt.Star1 = Nothing
                        addYt.Star2 = Nothing
                        addYt.Star3 = Nothing
                        addYt.Star4 = Nothing
                        addYt.Star5 = Nothing
                    End If

                    Dim ratingCount As Integer = Row("rating_count")
                    ' Formatted the same way as views, so 1500 gives "1,500 Ratings" where commas
                    ' group digits.
                    addYt.Ratings = Format(ratingCount, "#,##0") & " Ratings"

                    ' Items go straight onto the dialog form rather than into a panel.
                    f.Controls.Add(addYt)

                    ' Items are 144 pixels apart: the first at 80, the second at 224, the third at
                    ' 368. c is compared after it is incremented, so it is at least 1. An FvL of 0
                    ' or less therefore never matches, and every row is added.
                    fvT = fvT + 144
                    c += 1
                    If c = FvL Then
                        Exit For
                    End If
                Next
            Catch ex As Exception
                ' Items added before an error stay on the form, and the dialog is still shown.
                MsgBox(ex.Message)
            End Try
            Cursor = Cursors.Default
            ' ShowDialog leaves the form alive after it closes, so it is disposed explicitly
            ' afterwards.
            f.ShowDialog()
            f.Dispose()
        End If

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        If txtuser.Text <> "" Then
            Dim f As New frm_friends
            ' txtFriends holds the friend count bound by GetData. Val reads its leading number, so
            ' an empty box or a count of 0 skips the request, and no dialog appears.
            If Val(txtFriends.Text) > 0 Then
                Dim c As Integer = 0
                Dim fT As Integer
                fT = 16
                Cursor = Cursors.WaitCursor
                Try

                    wr = WebRequest.Create("http://www.youtube.com/api2_rest?method=youtube.users.list_friends&dev_id=" & DevId & "&user=" & txtuser.Text)
                    wrs = wr.GetResponse
                    Dim wrss As Stream = wrs.GetResponseStream
                    Dim ds As New DataSet
                    ds.ReadXml(CreateSafeReader(wrss))
                    wrs.Close()

                    ' Each friend element becomes a row. The entries are placed in the panel 116
                    ' pixels apart, at 16, 132, 248 and so on.
                    For Each Row As DataRow In ds.Tables("friend").Rows
                        Dim frT As New Friends

                        frT.Location = New Point(16, fT)
                        frT.Buddy = Row("user")
                        frT.Uploads = Row("video_upload_count")
                        frT.Favorits = Row("favorite_count")
                        frT.FriendCount = Row("friend_count")

                        f.pnlFriends.Controls.Add(frT)

                        fT = fT + 116
                        c += 1
                        ' As with the favorites, a Frnds of 0 or less never matches, so every row
                        ' is added.
                        If c = Frnds Then
                            Exit For
                        End If
                    Next
                Catch ex As Exception
                    ' Entries added before an error stay in the panel, and the dialog still opens.
                    MsgBox(ex.Message)
                End Try
                Cursor = Cursors.Default
                f.ShowDialog()
                f.Dispose()
            End If
        End If
    End Sub
End Class
