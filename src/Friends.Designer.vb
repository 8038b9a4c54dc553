Partial Class Friends
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblBuddy As System.Windows.Forms.Label
    Friend WithEvents lblUploads As System.Windows.Forms.Label
    Friend WithEvents lblFavorits As System.Windows.Forms.Label
    Friend WithEvents lblFriends As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblBuddy = New System.Windows.Forms.Label
        Me.lblUploads = New System.Windows.Forms.Label
        Me.lblFavorits = New System.Windows.Forms.Label
        Me.lblFriends = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.Text = "User:"
        '
        'lblBuddy
        '
        Me.lblBuddy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuddy.Location = New System.Drawing.Point(128, 8)
        Me.lblBuddy.Name = "lblBuddy"
        Me.lblBuddy.Size = New System.Drawing.Size(200, 16)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.Text = "Video Uploads:"
        '
        'lblUploads
        '
        Me.lblUploads.Location = New System.Drawing.Point(128, 32)
        Me.lblUploads.Name = "lblUploads"
        Me.lblUploads.Size = New System.Drawing.Size(200, 16)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.Text = "Favorite Videos:"
        '
        'lblFavorits
        '
        Me.lblFavorits.Location = New System.Drawing.Point(128, 56)
        Me.lblFavorits.Name = "lblFavorits"
        Me.lblFavorits.Size = New System.Drawing.Size(200, 16)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.Text = "Friends:"
        '
        'lblFriends
        '
        Me.lblFriends.Location = New System.Drawing.Point(128, 80)
        Me.lblFriends.Name = "lblFriends"
        Me.lblFriends.Size = New System.Drawing.Size(200, 16)
        '
        'Friends
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFriends, Me.Label4, Me.lblFavorits, Me.Label3, Me.lblUploads, Me.Label2, Me.lblBuddy, Me.Label1})
        Me.Name = "Friends"
        Me.Size = New System.Drawing.Size(344, 108)
        Me.ResumeLayout(False)

    End Sub

End Class
