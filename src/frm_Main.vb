' Fetches two video lists from the YouTube REST API as XML, turns each video into a tile control
' and stacks the tiles in two panels: featured videos in pnlItms and popular ones in pnlPopular.
' On Load, readsettings runs first, then GetFeaturedList, then GetPopular. All of this runs on the
' UI thread, so the form waits for every list and thumbnail download. After the settings dialog
' sets FocusFromSettings, the Activated handler disposes the old tiles and runs both loaders
' again. FL and PL cap how many tiles each list shows.
Imports System.IO
Imports System.Net
Imports System.Threading

Public Class frm_Main

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Both list loaders write these shared fields; they run one after the other on the UI thread.
    ''' </summary>
    Dim wr As WebRequest
    Dim wrs As WebResponse
    ''' <summary>
    ''' The XML response is parsed into a DataSet, where each video element becomes a row of the
    ''' "video" table. Tiles are placed at x 12, starting at y 16 and moving down 136 pixels each,
    ''' so the third tile sits at y 288. Any exception ends the loop and shows a message box, and
    ''' the tiles added before it stay in the panel.
    ''' </summary>
    Public Sub GetFeaturedList()
        Try


            wr = WebRequest.Create("http://www.youtube.com/api2_rest?method=youtube.videos.list_featured&dev_id=" & DevId)
            wrs = wr.GetResponse
            Dim ioStream As Stream = wrs.GetResponseStream
            Dim ds As New DataSet
            ' ReadXml infers the schema from the data and has to finish reading the stream before
            ' wrs.Close releases it.
            ds.ReadXml(ioStream)
            wrs.Close()
            Dim y As Integer = 16
            Dim cnt As Integer = 0

            ' If the response has no video element, there is no "video" table, and the resulting
            ' exception lands in the Catch below.
            For Each row As DataRow In ds.Tables("video").Rows
                Dim Movie As New YouTubeItem
                Movie.Location = New System.Drawing.Point(12, y)
                Movie.MovieID = row.Item("id")
                Movie.Tags = row.Item("tags")
                Movie.MovieURL = row.Item("url")
                Movie.JustLink = row.Item("url")
                Movie.Title = row.Item("title")
                ' Each thumbnail is a separate, blocking request, so load time grows with the
                ' number of tiles.
                Dim req As WebRequest = WebRequest.Create(row.Item("thumbnail_url"))
                Dim rs As WebResponse = req.GetResponse
                ' The Bitmap keeps reading its stream, so it gets a copy and the response is closed.
                Dim IO As Stream = New MemoryStream
                rs.GetResponseStream.CopyTo(IO)
                rs.Close()
                ' CopyTo leaves the position at the end, and the Bitmap has to read from the
                ' start.
                IO.Position = 0
                Movie.SetImage = New System.Drawing.Bitmap(IO)
                Movie.AuthorName = row.Item("author")
                Movie.Description = row.Item("description")
                ' Whole minutes and the seconds left over, each two digits: 150 seconds gives "02:30".
                Dim myLength As Integer = CInt(row.Item("length_seconds"))
                Movie.Time = (myLength \ 60).ToString("00") & ":" & (myLength Mod 60).ToString("00")
                ' The format groups thousands using the current culture, so 1234567 becomes
                ' "1,234,567 Views" with an English separator.
                Dim views As Integer = row.Item("view_count")
                Movie.Views = Format(views, "#,##0") & " Views"
                ' CSng parses the rating text with the current culture's decimal separator.
                Dim st As Single = CSng(row.Item("rating_avg"))
                ' Whole ratings show that many full stars. A value strictly between n and n+1
                ' shows n full stars and a half. A rating of 0, and anything above 5, reach the
                ' Else branch and show no stars.
                If st > 0 And st < 1 Then
                    ' The star images are loaded from relative file names, so they resolve against
                    ' the working directory. Each branch creates new Bitmap objects for every
                    ' tile.
                    Movie.Star1 = New System.Drawing.Bitmap("half.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st = 1 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st > 1 And st < 2 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("half.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st = 2 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st > 2 And st < 3 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("half.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st = 3 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("dim.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st > 3 And st < 4 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("half.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st = 4 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("dim.gif")
                ElseIf st > 4 And st < 5 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("half.gif")
                ElseIf st = 5 Then
                    Movie.Star1 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star2 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star3 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star4 = New System.Drawing.Bitmap("full_star.gif")
                    Movie.Star5 = New System.Drawing.Bitmap("full_star.gif")
                Else
                    Movie.Star1 = Nothing
                    Movie.Star2 = Nothing
                    Movie.Star3 = Nothing
                    Movie.Star4 = Nothing
                    Movie.Star5 = Nothing
                End If
                ' Formatted like views, so 2500 becomes "2,500 Ratings".
                Dim ratingCount As Integer = row.Item("rating_count")
                Movie.Ratings = Format(ratingCount, "#,##0") & " Ratings"
                pnlItms.Controls.Add(Movie)
                y = y + 136
                cnt = cnt + 1
                ' The count is checked after it is incremented, so an FL of 3 stops after the
                ' third tile. An FL of zero or less never matches, so every row gets a tile.
                If cnt = FL Then
                    Exit For
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Works like GetFeaturedList, but uses the popular-list method and the lighter
    ''' YouTubeItem_Popular tile with no tags, views or rating. Tiles sit at x 16, starting at y 8
    ''' and stepping down 160 pixels, and PL caps how many are shown. It shares the wr and wrs
    ''' fields with GetFeaturedList.
    ''' </summary>
    Public Sub GetPopular()
        Try

            ' The time_range value is sent with its single quotes included in the query string.
            wr = WebRequest.Create("http://www.youtube.com/api2_rest?method=youtube.videos.list_popular&dev_id=" & DevId & "&time_range='day'")
            wrs = wr.GetResponse
            Dim ioStream As Stream = wrs.GetResponseStream
            Dim ds As New DataSet
            ds.ReadXml(ioStream)
            wrs.Close()
            Dim y As Integer = 8
            Dim cnt As Integer = 0

            For Each row As DataRow In ds.Tables("video").Rows
                Dim Movie As New YouTubeItem_Popular
                Movie.Location = New System.Drawing.Point(16, y)
                Movie.MovieID = row.Item("id")
                Movie.MovieURL = row.Item("url")
                Movie.JustLink = row.Item("url")
                Movie.Title = row.Item("title")
                Dim req As WebRequest = WebRequest.Create(row.Item("thumbnail_url"))
                Dim rs As WebResponse = req.GetResponse
                ' The Bitmap keeps reading its stream, so it gets a copy and the response is closed.
                Dim IO As Stream = New MemoryStream
                rs.GetResponseStream.CopyTo(IO)
                rs.Close()
                IO.Position = 0
                Movie.SetImage = New System.Drawing.Bitmap(IO)
                Movie.AuthorName = row.Item("author")
                Movie.Description = row.Item("description")
                ' Same minutes-and-seconds formatting as the featured tiles.
                Dim myLength As Integer = CInt(row.Item("length_seconds"))
                Movie.Time = (myLength \ 60).ToString("00") & ":" & (myLength Mod 60).ToString("00")

                ' Each tile goes into the popular panel, never into pnlItms.
                pnlPopular.Controls.Add(Movie)
                y = y + 160
                cnt = cnt + 1
                ' Same cap rule as the featured list: the check follows the increment, and a PL of
                ' zero or less adds every row.
                If cnt = PL Then
                    Exit For
                End If
            Next
        Catch ex As Exception
            ' Only the message text is shown, and tiles already added remain.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' readsettings runs before either loader, and the featured list is built before the popular
    ''' one.
    ''' </summary>
    Private Sub frm_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        readsettings()
        GetFeaturedList()
        GetPopular()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim frm As New frm_Settings
        ' ShowDialog blocks until the dialog closes. The Activated handler then reloads the lists
        ' after OK; it is called here too, as the form is not always activated again.
        frm.ShowDialog()
        frm_Main_Activated(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Nothing happens here unless FocusFromSettings is set, so ordinary window switching does not
    ''' reload the lists.
    ''' </summary>
    Private Sub frm_Main_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If FocusFromSettings Then
            ' The tiles are copied out first because disposing a control removes it from its
            ' parent's collection. Looping over Controls directly while disposing would skip
            ' tiles, and Clear alone would leave them undisposed.
            Dim oldTiles As New ArrayList(pnlItms.Controls)
            oldTiles.AddRange(pnlPopular.Controls)
            pnlItms.Controls.Clear()
            pnlPopular.Controls.Clear()
            For Each tile As Control In oldTiles
                tile.Dispose()
            Next
            ' On the UI thread, as in Load: tiles created on another thread neither paint nor respond.
            GetFeaturedList()
            GetPopular()
            ' The flag is cleared only after both reloads, so later activations don't repeat the
            ' work. If this line were moved above the loaders, the explicit call in
            ' LinkLabel1_LinkClicked would still behave the same.
            FocusFromSettings = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the about dialog modally, centered on the screen rather than on this form.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim frm As New frm_about
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub
End Class
