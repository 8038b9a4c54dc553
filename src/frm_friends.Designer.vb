Partial Class frm_friends
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents pnlFriends As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnlFriends = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'pnlFriends
        '
        Me.pnlFriends.AutoScroll = True
        Me.pnlFriends.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlFriends.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlFriends.Name = "pnlFriends"
        Me.pnlFriends.TabIndex = 0
        '
        'frm_friends
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(400, 480)
        Me.Controls.Add(Me.pnlFriends)
        Me.Name = "frm_friends"
        Me.ShowInTaskbar = False
        Me.Text = "Friends"
        Me.ResumeLayout(False)

    End Sub

End Class
