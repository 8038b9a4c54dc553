Imports System.IO
Imports System.Net

Public Class frm_Comments

    ''' <summary>
    ''' The video whose comments are listed. The caller sets it before calling frm_Comments_Load.
    ''' </summary>
    Public id As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Downloads the video's details and lists each comment as author, time and text, one per
    ''' line. The caller runs this by hand before Show, so it handles no event.
    ''' </summary>
    Public Sub frm_Comments_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim wr As WebRequest = WebRequest.Create("http://www.youtube.com/api2_rest?method=youtube.videos.get_details&dev_id=" & DevId & "&video_id=" & id)
            Dim wrs As WebResponse = wr.GetResponse
            Dim ioStream As Stream = wrs.GetResponseStream
            Dim ds As New DataSet
            ds.ReadXml(ioStream)
            wrs.Close()
            txtComments.Clear()
            ' A video without comments answers with an empty comment_list and so has no comment table.
            If ds.Tables.Contains("comment") Then
                For Each row As DataRow In ds.Tables("comment").Rows
                    txtComments.AppendText(row.Item("author") & " (" & row.Item("time") & "): " & row.Item("text") & vbCrLf)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
