''' <summary>
''' One entry of the friends list: the friend's user name and counts, each shown in a label.
''' </summary>
Public Class Friends
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property Buddy() As String
        Get
            Return Me.lblBuddy.Text
        End Get

        Set(ByVal Value As String)
            lblBuddy.Text = Value
        End Set
    End Property

    Public Property Uploads() As String
        Get
            Return Me.lblUploads.Text
        End Get

        Set(ByVal Value As String)
            lblUploads.Text = Value
        End Set
    End Property

    Public Property Favorits() As String
        Get
            Return Me.lblFavorits.Text
        End Get

        Set(ByVal Value As String)
            lblFavorits.Text = Value
        End Set
    End Property

    Public Property FriendCount() As String
        Get
            Return Me.lblFriends.Text
        End Get

        Set(ByVal Value As String)
            lblFriends.Text = Value
        End Set
    End Property
End Class
