' Stand-in for the video service's old REST API (http://www.youtube.com/api2_rest), which is gone.
' It listens on 127.0.0.1 only, takes requests in proxy form (GET http://host/path?query), answers
' the API's methods from data.xml and serves thumbnails from thumbs/.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Main reads data.xml into the shared data set once, then accepts connections on the port given as
''' its first argument and passes each one to Serve on a thread-pool thread. Serve sends /api2_rest
''' requests to Answer, which builds the XML reply from the data set's tables, and treats any other
''' path as a thumbnail file name. Every reply comes from that fixed file, and any non-empty dev_id
''' is accepted, so the answers never change while it runs, unlike a live service.
''' </summary>
Public Module Program
    Private data As New DataSet
    Private folder As String = AppDomain.CurrentDomain.BaseDirectory

    Public Sub Main(ByVal args() As String)
        data.ReadXml(Path.Combine(folder, "data.xml"))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Video service stand-in on 127.0.0.1:" & args(0))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(AddressOf Serve, client)
        Loop
    End Sub

    Private Sub Serve(ByVal state As Object)
        Using client As TcpClient = CType(state, TcpClient)
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine() As String = (reader.ReadLine() & "").Split(" "c)
            If requestLine.Length < 2 Then Return
            Dim target As String = requestLine(1)
            Do While reader.ReadLine() <> ""
            Loop
            Dim uri As New Uri(New Uri("http://localhost"), target)
            Dim status As String = "200 OK"
            Dim type As String = "text/xml"
            Dim body() As Byte
            If uri.AbsolutePath.EndsWith("/api2_rest") Then
                body = Encoding.UTF8.GetBytes(Answer(ParseQuery(uri.Query)).ToString())
            Else
                Dim thumb As String = Path.Combine(folder, "thumbs", Path.GetFileName(uri.AbsolutePath))
                If File.Exists(thumb) Then
                    type = "image/gif"
                    body = File.ReadAllBytes(thumb)
                Else
                    status = "404 Not Found"
                    type = "text/plain"
                    body = Encoding.ASCII.GetBytes("Not found")
                End If
            End If
            Dim head As String = "HTTP/1.1 " & status & vbCrLf & "Content-Type: " & type & vbCrLf &
                "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
            stream.Write(Encoding.ASCII.GetBytes(head), 0, head.Length)
            stream.Write(body, 0, body.Length)
        End Using
    End Sub

    Private Function ParseQuery(ByVal query As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For Each pair As String In query.TrimStart("?"c).Split("&"c)
            Dim parts() As String = pair.Split(New Char() {"="c}, 2)
            If parts.Length = 2 Then result(parts(0)) = Uri.UnescapeDataString(parts(1).Replace("+", " "))
        Next
        Return result
    End Function

    Private Function Param(ByVal query As Dictionary(Of String, String), ByVal name As String) As String
        Return If(query.ContainsKey(name), query(name), "")
    End Function

    Private Function Rows(ByVal table As String, ByVal column As String, ByVal value As String) As List(Of DataRow)
        Return data.Tables(table).Rows.Cast(Of DataRow)().Where(Function(r) CStr(r(column)) = value).ToList()
    End Function

    Private Function Fail(ByVal code As Integer, ByVal description As String) As XElement
        Return <ut_response status="fail"><error><code><%= code %></code><description><%= description %></description></error></ut_response>
    End Function

    Private Function Ok(ByVal content As XElement) As XElement
        Return <ut_response status="ok"><%= content %></ut_response>
    End Function

    Public Function Answer(ByVal query As Dictionary(Of String, String)) As XElement
        If Param(query, "dev_id") = "" Then Return Fail(2, "No developer id given.")
        Dim method As String = Param(query, "method")
        Dim videos As IEnumerable(Of DataRow) = data.Tables("video").Rows.Cast(Of DataRow)()
        Select Case method
            Case "youtube.videos.list_featured"
                Return Ok(VideoList(videos.Where(Function(r) CStr(r("featured")) = "true")))
            Case "youtube.videos.list_popular"
                Return Ok(VideoList(videos.OrderByDescending(Function(r) CInt(r("view_count")))))
            Case "youtube.videos.get_details"
                Dim found As List(Of DataRow) = Rows("video", "id", Param(query, "video_id"))
                If found.Count = 0 Then Return Fail(4, "Unknown video.")
                Dim details As XElement = VideoElement(found(0))
                details.Name = "video_details"
                details.Add(<comment_list><%= From c In Rows("comment", "video_id", CStr(found(0)("id")))
                                              Select <comment><author><%= c("author") %></author><time><%= c("time") %></time><text><%= c("text") %></text></comment> %></comment_list>)
                Return Ok(details)
            Case "youtube.users.get_profile", "youtube.users.list_favorite_videos", "youtube.users.list_friends"
                Dim user As String = Param(query, "user")
                Dim profile As List(Of DataRow) = Rows("profile", "name", user)
                If profile.Count = 0 Then Return Fail(3, "Unknown user.")
                If method = "youtube.users.list_favorite_videos" Then
                    Return Ok(VideoList(From f In Rows("favorite", "user", user) From v In Rows("video", "id", CStr(f("video_id"))) Select v))
                ElseIf method = "youtube.users.list_friends" Then
                    Return Ok(<friend_list><%= From f In Rows("friendship", "user", user) Let name = CStr(f("friend"))
                                                Select <friend><user><%= name %></user>
                                                           <video_upload_count><%= Rows("video", "author", name).Count %></video_upload_count>
                                                           <favorite_count><%= Rows("favorite", "user", name).Count %></favorite_count>
                                                           <friend_count><%= Rows("friendship", "user", name).Count %></friend_count></friend> %></friend_list>)
                End If
                Dim element As New XElement("user_profile")
                For Each column As DataColumn In data.Tables("profile").Columns
                    If column.ColumnName <> "name" Then element.Add(New XElement(column.ColumnName, profile(0)(column)))
                Next
                element.Element("video_watch_count").AddBeforeSelf(<video_upload_count><%= Rows("video", "author", user).Count %></video_upload_count>)
                element.Element("currently_on").AddBeforeSelf(<friend_count><%= Rows("friendship", "user", user).Count %></friend_count>,
                                                              <favorite_video_count><%= Rows("favorite", "user", user).Count %></favorite_video_count>)
                Return Ok(element)
        End Select
        Return Fail(5, "Unknown method.")
    End Function

    Private Function VideoList(ByVal videos As IEnumerable(Of DataRow)) As XElement
        Return <video_list><%= From v In videos Select VideoElement(v) %></video_list>
    End Function

    Private Function VideoElement(ByVal v As DataRow) As XElement
        Return <video>
                   <id><%= v("id") %></id>
                   <author><%= v("author") %></author>
                   <title><%= v("title") %></title>
                   <description><%= v("description") %></description>
                   <tags><%= v("tags") %></tags>
                   <url><%= "http://www.youtube.com/?v=" & CStr(v("id")) %></url>
                   <thumbnail_url><%= "http://www.youtube.com/thumbs/" & CStr(v("thumbnail")) %></thumbnail_url>
                   <length_seconds><%= v("length_seconds") %></length_seconds>
                   <view_count><%= v("view_count") %></view_count>
                   <rating_avg><%= v("rating_avg") %></rating_avg>
                   <rating_count><%= v("rating_count") %></rating_count>
               </video>
    End Function
End Module
