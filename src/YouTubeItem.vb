' Shows one video result as a user control whose display properties read and write its labels,
' link labels, rich text box and picture boxes directly, while MovieURL, JustLink, MovieID and
' Tags only sit in private fields. Those fields are read at click or hover time: the title link
' opens frm_ViewMovie at MovieURL, the thumbnail opens it at JustLink, Label3 opens frm_Comments
' for MovieID, and hovering shows Tags as a tooltip. The author link opens frm_UserProfile modally
' for the shown author name. Callers therefore set the fields before the user can interact, and
' later changes take effect on the next click.
Imports System
Public Class YouTubeItem
    Inherits System.Windows.Forms.UserControl
    Dim plink As String
    Dim pJustLink As String
    Dim p_id As String
    Dim pTag As String
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Properties"
    ''' <summary>
    ''' The shown link text is the only store of the name, so lnkName_LinkClicked hands the profile
    ''' form whatever is currently displayed.
    ''' </summary>
    Public Property AuthorName() As String
        Get
            Return Me.lnkName.Text
        End Get

        Set(ByVal Value As String)
            lnkName.Text = Value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return Me.rtbDesc.Text
        End Get

        Set(ByVal Value As String)
            rtbDesc.Text = Value
        End Set
    End Property


    Public Property Views() As String
        Get
            Return Me.lblviews.Text
        End Get

        Set(ByVal Value As String)
            lblviews.Text = Value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return Me.lnkTitle.Text
        End Get

        Set(ByVal Value As String)
            lnkTitle.Text = Value
        End Set
    End Property


    ''' <summary>
    ''' Unlike the star setters, this keeps the caller's Image object itself, without copying it or
    ''' disposing the one shown before.
    ''' </summary>
    Public Property SetImage() As Image
        Get
            Return PBThmbNail.Image
        End Get

        Set(ByVal Value As Image)
            PBThmbNail.Image = Value
        End Set
    End Property


    Public Property Time() As String
        Get
            Return Me.lblTime.Text
        End Get

        Set(ByVal Value As String)
            lblTime.Text = Value
        End Set
    End Property

    Public Property Star1() As Image
        Get
            Return picS1.Image
        End Get

        Set(ByVal Value As Image)
            ' New Bitmap copies the image, so the caller may dispose its own. Nothing clears the
            ' star. The image shown before is disposed.
            If picS1.Image IsNot Nothing Then picS1.Image.Dispose()
            picS1.Image = If(Value Is Nothing, Nothing, New Bitmap(Value))
        End Set
    End Property

    ''' <summary>
    ''' Same copy-and-dispose handling as Star1, applied to the second star picture box.
    ''' </summary>
    Public Property Star2() As Image
        Get
            Return picS2.Image
        End Get

        Set(ByVal Value As Image)
            If picS2.Image IsNot Nothing Then picS2.Image.Dispose()
            picS2.Image = If(Value Is Nothing, Nothing, New Bitmap(Value))
        End Set
    End Property

    Public Property Star3() As Image
        Get
            Return picS3.Image
        End Get

        Set(ByVal Value As Image)
            If picS3.Image IsNot Nothing Then picS3.Image.Dispose()
            picS3.Image = If(Value Is Nothing, Nothing, New Bitmap(Value))
        End Set
    End Property

    Public Property Star4() As Image
        Get
            Return picS4.Image
        End Get

        Set(ByVal Value As Image)
            If picS4.Image IsNot Nothing Then picS4.Image.Dispose()
            picS4.Image = If(Value Is Nothing, Nothing, New Bitmap(Value))
        End Set
    End Property

    Public Property Star5() As Image
        Get
            Return picS5.Image
        End Get

        Set(ByVal Value As Image)
            If picS5.Image IsNot Nothing Then picS5.Image.Dispose()
            picS5.Image = If(Value Is Nothing, Nothing, New Bitmap(Value))
        End Set
    End Property


    Public Property Ratings() As String
        Get
            Return Me.lblratings.Text
        End Get

        Set(ByVal Value As String)
            lblratings.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept only in plink; lnkTitle_LinkClicked navigates the viewer to it, whereas the thumbnail
    ''' uses JustLink.
    ''' </summary>
    Public Property MovieURL() As String
        Get
            Return (Me.plink)
        End Get

        Set(ByVal Value As String)
            plink = Value
        End Set
    End Property

    Public Property JustLink() As String
        Get
            Return (Me.pJustLink)
        End Get

        Set(ByVal Value As String)
            pJustLink = Value
        End Set
    End Property

    Public Property MovieID() As String
        Get
            Return (Me.p_id)
        End Get

        Set(ByVal Value As String)
            p_id = Value
        End Set
    End Property

    Public Property Tags() As String
        Get
            Return (Me.pTag)
        End Get

        Set(ByVal Value As String)
            pTag = Value
        End Set
    End Property
#End Region

    Private Sub lnkName_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkName.LinkClicked
        Dim objfrm_uprofile As New frm_UserProfile
        objfrm_uprofile.txtuser.Text = AuthorName
        ' Runs the profile form's own link handler directly after txtuser is filled, so it sees
        ' the author name before the dialog appears.
        objfrm_uprofile.LinkLabel1_LinkClicked(sender, e)
        ' ShowDialog blocks until the profile form closes; a form shown modally is not disposed on
        ' close, hence the explicit Dispose afterwards.
        objfrm_uprofile.ShowDialog()
        objfrm_uprofile.Dispose()
    End Sub

    Private Sub PBThmbNail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PBThmbNail.Click
        Dim objfrm As New frm_ViewMovie
        ' Caption is the title plus a suffix, e.g. Title "Cats" gives "Cats - Playing...".
        objfrm.Text = Title + " - " + "Playing..."
        objfrm.ytmovie.Navigate(pJustLink)
        ' Shown modelessly, so several viewers can be open at once; each is disposed by the
        ' framework when its window is closed.
        objfrm.Show()
    End Sub

    Private Sub lnkTitle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTitle.LinkClicked

        Dim objfrm As New frm_ViewMovie
        objfrm.Text = Title + " - " + "Playing..."
        objfrm.ytmovie.Navigate(plink)
        objfrm.Show()
    End Sub

    Private Sub YouTubeItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        ' Rebuilt on every mouse enter so the tooltip follows the current Tags value; with Tags
        ' unset, VB string concatenation yields just "Tags: ".
        ttTags.SetToolTip(Me, "Tags: " + pTag)
    End Sub

    Private Sub lnkViewDetails_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        Dim objcomments As New frm_Comments
        objcomments.id = MovieID
    End Sub


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Dim objfrm_comments As New frm_Comments
        ' id has to be assigned first, because the load routine below is called explicitly with it
        ' already in place before Show.
        objfrm_comments.id = MovieID
        objfrm_comments.frm_Comments_Load(sender, e)
        objfrm_comments.Show()

    End Sub
End Class
