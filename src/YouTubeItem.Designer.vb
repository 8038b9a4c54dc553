Partial Class YouTubeItem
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblviews As System.Windows.Forms.Label
    Friend WithEvents lnkName As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PBThmbNail As System.Windows.Forms.PictureBox
    Friend WithEvents lnkTitle As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents picS1 As System.Windows.Forms.PictureBox
    Friend WithEvents picS2 As System.Windows.Forms.PictureBox
    Friend WithEvents picS3 As System.Windows.Forms.PictureBox
    Friend WithEvents picS4 As System.Windows.Forms.PictureBox
    Friend WithEvents picS5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblratings As System.Windows.Forms.Label
    Friend WithEvents rtbDesc As System.Windows.Forms.RichTextBox
    Friend WithEvents ttTags As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(YouTubeItem))
        Me.PBThmbNail = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lnkTitle = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblTime = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lnkName = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblviews = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.picS1 = New System.Windows.Forms.PictureBox
        Me.picS2 = New System.Windows.Forms.PictureBox
        Me.picS3 = New System.Windows.Forms.PictureBox
        Me.picS4 = New System.Windows.Forms.PictureBox
        Me.picS5 = New System.Windows.Forms.PictureBox
        Me.lblratings = New System.Windows.Forms.Label
        Me.rtbDesc = New System.Windows.Forms.RichTextBox
        Me.ttTags = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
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
        Me.Label1.Location = New System.Drawing.Point(16, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(504, 2)
        Me.Label1.TabIndex = 1
        '
        'lnkTitle
        '
        Me.lnkTitle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkTitle.Location = New System.Drawing.Point(16, 8)
        Me.lnkTitle.Name = "lnkTitle"
        Me.lnkTitle.Size = New System.Drawing.Size(504, 23)
        Me.lnkTitle.TabIndex = 2
        Me.lnkTitle.TabStop = True
        Me.lnkTitle.Text = "Title"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(144, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Time:"
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(176, 112)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(40, 23)
        Me.lblTime.TabIndex = 5
        Me.lblTime.Text = "00:00"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(352, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "From:"
        '
        'lnkName
        '
        Me.lnkName.Location = New System.Drawing.Point(400, 32)
        Me.lnkName.Name = "lnkName"
        Me.lnkName.Size = New System.Drawing.Size(120, 16)
        Me.lnkName.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(352, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Views:"
        '
        'lblviews
        '
        Me.lblviews.Location = New System.Drawing.Point(400, 56)
        Me.lblviews.Name = "lblviews"
        Me.lblviews.Size = New System.Drawing.Size(120, 16)
        Me.lblviews.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(352, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Ratings :"
        '
        'picS1
        '
        Me.picS1.Image = CType(resources.GetObject("picS1.Image"), System.Drawing.Image)
        Me.picS1.Location = New System.Drawing.Point(400, 80)
        Me.picS1.Name = "picS1"
        Me.picS1.Size = New System.Drawing.Size(16, 16)
        Me.picS1.TabIndex = 13
        Me.picS1.TabStop = False
        '
        'picS2
        '
        Me.picS2.Image = CType(resources.GetObject("picS2.Image"), System.Drawing.Image)
        Me.picS2.Location = New System.Drawing.Point(416, 80)
        Me.picS2.Name = "picS2"
        Me.picS2.Size = New System.Drawing.Size(16, 16)
        Me.picS2.TabIndex = 14
        Me.picS2.TabStop = False
        '
        'picS3
        '
        Me.picS3.Image = CType(resources.GetObject("picS3.Image"), System.Drawing.Image)
        Me.picS3.Location = New System.Drawing.Point(432, 80)
        Me.picS3.Name = "picS3"
        Me.picS3.Size = New System.Drawing.Size(16, 16)
        Me.picS3.TabIndex = 15
        Me.picS3.TabStop = False
        '
        'picS4
        '
        Me.picS4.Image = CType(resources.GetObject("picS4.Image"), System.Drawing.Image)
        Me.picS4.Location = New System.Drawing.Point(448, 80)
        Me.picS4.Name = "picS4"
        Me.picS4.Size = New System.Drawing.Size(16, 16)
        Me.picS4.TabIndex = 16
        Me.picS4.TabStop = False
        '
        'picS5
        '
        Me.picS5.Image = CType(resources.GetObject("picS5.Image"), System.Drawing.Image)
        Me.picS5.Location = New System.Drawing.Point(464, 80)
        Me.picS5.Name = "picS5"
        Me.picS5.Size = New System.Drawing.Size(16, 16)
        Me.picS5.TabIndex = 17
        Me.picS5.TabStop = False
        '
        'lblratings
        '
        Me.lblratings.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblratings.Location = New System.Drawing.Point(400, 96)
        Me.lblratings.Name = "lblratings"
        Me.lblratings.Size = New System.Drawing.Size(120, 16)
        Me.lblratings.TabIndex = 18
        '
        'rtbDesc
        '
        Me.rtbDesc.BackColor = System.Drawing.Color.GhostWhite
        Me.rtbDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbDesc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbDesc.Location = New System.Drawing.Point(144, 32)
        Me.rtbDesc.Name = "rtbDesc"
        Me.rtbDesc.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbDesc.Size = New System.Drawing.Size(200, 72)
        Me.rtbDesc.TabIndex = 19
        Me.rtbDesc.Text = ""

        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(432, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "View Comments"
        '
        'YouTubeItem
        '
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.rtbDesc, Me.lblratings, Me.picS5, Me.picS4, Me.picS3, Me.picS2, Me.picS1, Me.Label7, Me.lblviews, Me.Label5, Me.lnkName, Me.Label4, Me.lblTime, Me.Label2, Me.lnkTitle, Me.Label1, Me.PBThmbNail})
        Me.Name = "YouTubeItem"
        Me.Size = New System.Drawing.Size(528, 144)
        Me.ResumeLayout(False)

    End Sub

End Class
