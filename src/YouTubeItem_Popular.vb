''' <summary>
''' A user control that shows one video entry, with an author link, a title link, a description box,
''' a time label and a thumbnail. Each visible property reads and writes its child control directly.
''' Three more string properties keep links and an id in private fields without showing them.
''' Clicking the author opens a modal profile dialog for that name. Clicking the title or the
''' thumbnail opens a separate movie window that navigates to one of the stored links.
''' </summary>
Public Class YouTubeItem_Popular
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent must run first because every property below reads or writes a control it
    ''' creates.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property AuthorName() As String
        Get
            Return lnkName.text
        End Get
        Set(ByVal newString As String)
            lnkName.text = newString
        End Set
    End Property

    Public Property Description() As String
        Get
            Return rtbDesc.text
        End Get
        Set(ByVal newString As String)
            rtbDesc.text = newString
        End Set
    End Property

    Public Property Title() As String
        Get
            Return lnkTitle.text
        End Get
        Set(ByVal newString As String)
            lnkTitle.text = newString
        End Set
    End Property

    Public Property SetImage() As Image
        Get
            Return PBThmbNail.Image
        End Get
        Set(ByVal newImage As Image)
            PBThmbNail.Image = newImage
        End Set
    End Property

    Public Property Time() As String
        Get
            Return lblTime.text
        End Get
        Set(ByVal newString As String)
            lblTime.text = newString
        End Set
    End Property

    ''' <summary>
    ''' This property and the two after it only store strings in the fields declared below, so
    ''' setting them changes nothing on screen.
    ''' </summary>
    Public Property MovieURL() As String
        Get
            Return plink
        End Get
        Set(ByVal newlink As String)
            plink = newlink
        End Set
    End Property


    Public Property JustLink() As String
        Get
            Return pJustLink
        End Get
        Set(ByVal newstr As String)
            pJustLink = newstr
        End Set
    End Property

    Public Property MovieID() As String
        Get
            Return pid
        End Get
        Set(ByVal newid As String)
            pid = newid
        End Set
    End Property

    Dim plink As String
    Dim pJustLink As String
    Dim pid As String

    Private Sub lnkName_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkName.LinkClicked
        ' The profile form's user box is filled and its link handler is called directly, so the
        ' profile loads before the modal dialog opens; the form is disposed once the dialog
        ' closes.
        Dim Profile As New frm_UserProfile
        Profile.txtuser.Text = AuthorName
        Profile.LinkLabel1_LinkClicked(sender, e)
        Profile.ShowDialog()
        Profile.Dispose()
    End Sub

    Private Sub PBThmbNail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBThmbNail.Click
        ' Show is non-modal, so the movie window stays open on its own; a title of "Intro" gives
        ' the caption "Intro - Playing...".
        Dim ViewMovieFrm As New frm_ViewMovie
        ViewMovieFrm.Text = Title & " - Playing..."
        ' The thumbnail opens JustLink (pJustLink), while the title opens MovieURL (plink), so both
        ' must be set for both clicks to play.
        ViewMovieFrm.ytmovie.Navigate(pJustLink)
        ViewMovieFrm.Show()
    End Sub

    Private Sub lnkTitle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTitle.LinkClicked
        ' Same as the thumbnail click, except that it navigates to MovieURL.
        Dim ViewMovieFrm As New frm_ViewMovie
        ViewMovieFrm.Text = Title & " - Playing..."
        ViewMovieFrm.ytmovie.Navigate(plink)
        ViewMovieFrm.Show()
    End Sub

End Class
