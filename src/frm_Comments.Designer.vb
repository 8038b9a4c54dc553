Partial Class frm_Comments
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

    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtComments
        '
        Me.txtComments.BackColor = System.Drawing.Color.GhostWhite
        Me.txtComments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ReadOnly = True
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.TabIndex = 0
        '
        'frm_Comments
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 360)
        Me.Controls.Add(Me.txtComments)
        Me.Name = "frm_Comments"
        Me.Text = "Comments"
        Me.ResumeLayout(False)

    End Sub

End Class
