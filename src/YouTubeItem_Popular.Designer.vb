Partial Class YouTubeItem_Popular
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lnkName As System.Windows.Forms.LinkLabel
    Friend WithEvents PBThmbNail As System.Windows.Forms.PictureBox
    Friend WithEvents lnkTitle As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents rtbDesc As System.Windows.Forms.RichTextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PBThmbNail = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lnkTitle = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lnkName = New System.Windows.Forms.LinkLabel
        Me.rtbDesc = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'PBThmbNail
        '
        Me.PBThmbNail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBThmbNail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PBThmbNail.Location = New System.Drawing.Point(16, 32)
        Me.PBThmbNail.Name = "PBThmbNail"
        Me.PBThmbNail.Size = New System.Drawing.Size(128, 88)
        Me.PBThmbNail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBThmbNail.TabIndex = 0
        Me.PBThmbNail.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 152)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(384, 2)
        Me.Label1.TabIndex = 1
        '
        'lnkTitle
        '
        Me.lnkTitle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkTitle.Location = New System.Drawing.Point(16, 8)
        Me.lnkTitle.Name = "lnkTitle"
        Me.lnkTitle.Size = New System.Drawing.Size(384, 23)
        Me.lnkTitle.TabIndex = 2
        Me.lnkTitle.TabStop = True
        Me.lnkTitle.Text = "Title"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(320, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Time:"
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(352, 112)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(40, 23)
        Me.lblTime.TabIndex = 5
        Me.lblTime.Text = "00:00"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "By:"
        '
        'lnkName
        '
        Me.lnkName.Location = New System.Drawing.Point(64, 136)
        Me.lnkName.Name = "lnkName"
        Me.lnkName.Size = New System.Drawing.Size(120, 16)
        Me.lnkName.TabIndex = 7
        '
        'rtbDesc
        '
        Me.rtbDesc.BackColor = System.Drawing.Color.GhostWhite
        Me.rtbDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbDesc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbDesc.Location = New System.Drawing.Point(144, 32)
        Me.rtbDesc.Name = "rtbDesc"
        Me.rtbDesc.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbDesc.Size = New System.Drawing.Size(256, 72)
        Me.rtbDesc.TabIndex = 19
        Me.rtbDesc.Text = ""
        '
        'YouTubeItem_Popular
        '
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.rtbDesc, Me.lnkName, Me.Label4, Me.lblTime, Me.Label2, Me.lnkTitle, Me.Label1, Me.PBThmbNail})
        Me.Name = "YouTubeItem_Popular"
        Me.Size = New System.Drawing.Size(408, 160)
        Me.ResumeLayout(False)

    End Sub

End Class
