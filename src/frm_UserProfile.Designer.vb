Partial Class frm_UserProfile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFname As System.Windows.Forms.TextBox
    Friend WithEvents txtLname As System.Windows.Forms.TextBox
    Friend WithEvents txtAbout As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtWatch As System.Windows.Forms.TextBox
    Friend WithEvents txtUploads As System.Windows.Forms.TextBox
    Friend WithEvents txtAge As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtCompanies As System.Windows.Forms.TextBox
    Friend WithEvents txtOccupations As System.Windows.Forms.TextBox
    Friend WithEvents txtGender As System.Windows.Forms.TextBox
    Friend WithEvents txthometown As System.Windows.Forms.TextBox
    Friend WithEvents txthomepage As System.Windows.Forms.TextBox
    Friend WithEvents txtFriends As System.Windows.Forms.TextBox
    Friend WithEvents txtRelationships As System.Windows.Forms.TextBox
    Friend WithEvents txtMovies As System.Windows.Forms.TextBox
    Friend WithEvents txthobbies As System.Windows.Forms.TextBox
    Friend WithEvents txtbooks As System.Windows.Forms.TextBox
    Friend WithEvents txtcountry As System.Windows.Forms.TextBox
    Friend WithEvents txtFavorits As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtuser As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents chkOnline As System.Windows.Forms.CheckBox
    Friend WithEvents lnkFav As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_UserProfile))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFname = New System.Windows.Forms.TextBox
        Me.txtLname = New System.Windows.Forms.TextBox
        Me.txtAbout = New System.Windows.Forms.TextBox
        Me.txtWatch = New System.Windows.Forms.TextBox
        Me.txtUploads = New System.Windows.Forms.TextBox
        Me.txtAge = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.txtCompanies = New System.Windows.Forms.TextBox
        Me.txtOccupations = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtGender = New System.Windows.Forms.TextBox
        Me.txthometown = New System.Windows.Forms.TextBox
        Me.txthomepage = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtFriends = New System.Windows.Forms.TextBox
        Me.txtRelationships = New System.Windows.Forms.TextBox
        Me.txtMovies = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txthobbies = New System.Windows.Forms.TextBox
        Me.txtbooks = New System.Windows.Forms.TextBox
        Me.txtcountry = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtFavorits = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtuser = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.chkOnline = New System.Windows.Forms.CheckBox
        Me.lnkFav = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "First name :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Last Name :"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "About Me :"
        '
        'txtFname
        '
        Me.txtFname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFname.Location = New System.Drawing.Point(144, 104)
        Me.txtFname.Name = "txtFname"
        Me.txtFname.Size = New System.Drawing.Size(128, 20)
        Me.txtFname.TabIndex = 3
        '
        'txtLname
        '
        Me.txtLname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLname.Location = New System.Drawing.Point(144, 136)
        Me.txtLname.Name = "txtLname"
        Me.txtLname.Size = New System.Drawing.Size(128, 20)
        Me.txtLname.TabIndex = 5
        '
        'txtAbout
        '
        Me.txtAbout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAbout.Location = New System.Drawing.Point(144, 360)
        Me.txtAbout.Multiline = True
        Me.txtAbout.Name = "txtAbout"
        Me.txtAbout.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAbout.Size = New System.Drawing.Size(400, 56)
        Me.txtAbout.TabIndex = 35
        '
        'txtWatch
        '
        Me.txtWatch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWatch.Location = New System.Drawing.Point(144, 232)
        Me.txtWatch.Name = "txtWatch"
        Me.txtWatch.Size = New System.Drawing.Size(128, 20)
        Me.txtWatch.TabIndex = 11
        '
        'txtUploads
        '
        Me.txtUploads.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUploads.Location = New System.Drawing.Point(144, 200)
        Me.txtUploads.Name = "txtUploads"
        Me.txtUploads.Size = New System.Drawing.Size(128, 20)
        Me.txtUploads.TabIndex = 9
        '
        'txtAge
        '
        Me.txtAge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAge.Location = New System.Drawing.Point(144, 168)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(128, 20)
        Me.txtAge.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Videos Watch :"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Video Uploads :"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Age :"
        '
        'txtCity
        '
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.Location = New System.Drawing.Point(416, 264)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(128, 20)
        Me.txtCity.TabIndex = 29
        '
        'txtCompanies
        '
        Me.txtCompanies.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanies.Location = New System.Drawing.Point(416, 232)
        Me.txtCompanies.Name = "txtCompanies"
        Me.txtCompanies.Size = New System.Drawing.Size(128, 20)
        Me.txtCompanies.TabIndex = 27
        '
        'txtOccupations
        '
        Me.txtOccupations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOccupations.Location = New System.Drawing.Point(416, 296)
        Me.txtOccupations.Name = "txtOccupations"
        Me.txtOccupations.Size = New System.Drawing.Size(128, 20)
        Me.txtOccupations.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(288, 264)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "City :"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(288, 232)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Companies :"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(288, 296)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Occupations :"
        '
        'txtGender
        '
        Me.txtGender.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGender.Location = New System.Drawing.Point(144, 328)
        Me.txtGender.Name = "txtGender"
        Me.txtGender.Size = New System.Drawing.Size(128, 20)
        Me.txtGender.TabIndex = 17
        '
        'txthometown
        '
        Me.txthometown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthometown.Location = New System.Drawing.Point(144, 296)
        Me.txthometown.Name = "txthometown"
        Me.txthometown.Size = New System.Drawing.Size(128, 20)
        Me.txthometown.TabIndex = 15
        '
        'txthomepage
        '
        Me.txthomepage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthomepage.Location = New System.Drawing.Point(144, 264)
        Me.txthomepage.Name = "txthomepage"
        Me.txthomepage.Size = New System.Drawing.Size(128, 20)
        Me.txthomepage.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 328)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Gender :"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 296)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Home Town :"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 264)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Home Page :"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(288, 328)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Online :"
        '
        'txtFriends
        '
        Me.txtFriends.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFriends.Location = New System.Drawing.Point(416, 168)
        Me.txtFriends.Name = "txtFriends"
        Me.txtFriends.Size = New System.Drawing.Size(128, 20)
        Me.txtFriends.TabIndex = 23
        '
        'txtRelationships
        '
        Me.txtRelationships.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRelationships.Location = New System.Drawing.Point(416, 136)
        Me.txtRelationships.Name = "txtRelationships"
        Me.txtRelationships.Size = New System.Drawing.Size(128, 20)
        Me.txtRelationships.TabIndex = 21
        '
        'txtMovies
        '
        Me.txtMovies.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMovies.Location = New System.Drawing.Point(144, 552)
        Me.txtMovies.Multiline = True
        Me.txtMovies.Name = "txtMovies"
        Me.txtMovies.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMovies.Size = New System.Drawing.Size(400, 56)
        Me.txtMovies.TabIndex = 41
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(288, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 23)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Relationships :"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 560)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 23)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Movies :"
        '
        'txthobbies
        '
        Me.txthobbies.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txthobbies.Location = New System.Drawing.Point(144, 488)
        Me.txthobbies.Multiline = True
        Me.txthobbies.Name = "txthobbies"
        Me.txthobbies.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txthobbies.Size = New System.Drawing.Size(400, 56)
        Me.txthobbies.TabIndex = 39
        '
        'txtbooks
        '
        Me.txtbooks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtbooks.Location = New System.Drawing.Point(144, 424)
        Me.txtbooks.Multiline = True
        Me.txtbooks.Name = "txtbooks"
        Me.txtbooks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtbooks.Size = New System.Drawing.Size(400, 56)
        Me.txtbooks.TabIndex = 37
        '
        'txtcountry
        '
        Me.txtcountry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcountry.Location = New System.Drawing.Point(416, 104)
        Me.txtcountry.Name = "txtcountry"
        Me.txtcountry.Size = New System.Drawing.Size(128, 20)
        Me.txtcountry.TabIndex = 19
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 496)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Hobbies :"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 432)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 23)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "Books :"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(288, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 23)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Country :"
        '
        'txtFavorits
        '
        Me.txtFavorits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFavorits.Location = New System.Drawing.Point(416, 200)
        Me.txtFavorits.Name = "txtFavorits"
        Me.txtFavorits.Size = New System.Drawing.Size(128, 20)
        Me.txtFavorits.TabIndex = 25
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(288, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 23)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Username :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtuser
        '
        Me.txtuser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtuser.Location = New System.Drawing.Point(416, 56)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.Size = New System.Drawing.Size(128, 20)
        Me.txtuser.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(123, 63)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(144, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(416, 2)
        Me.Label22.TabIndex = 44
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(144, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "User Profile"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.Location = New System.Drawing.Point(472, 624)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(72, 16)
        Me.LinkLabel1.TabIndex = 46
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Get User Info"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkOnline
        '
        Me.chkOnline.Enabled = False
        Me.chkOnline.Location = New System.Drawing.Point(416, 328)
        Me.chkOnline.Name = "chkOnline"
        Me.chkOnline.Size = New System.Drawing.Size(104, 24)
        Me.chkOnline.TabIndex = 47
        '
        'lnkFav
        '
        Me.lnkFav.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lnkFav.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkFav.LinkColor = System.Drawing.Color.Red
        Me.lnkFav.Location = New System.Drawing.Point(288, 200)
        Me.lnkFav.Name = "lnkFav"
        Me.lnkFav.Size = New System.Drawing.Size(100, 23)
        Me.lnkFav.TabIndex = 48
        Me.lnkFav.TabStop = True
        Me.lnkFav.Text = "Favorit Videos :"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.Blue
        Me.LinkLabel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel2.Location = New System.Drawing.Point(288, 168)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(100, 23)
        Me.LinkLabel2.TabIndex = 49
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Friends :"
        '
        'frm_UserProfile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 654)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.lnkFav)
        Me.Controls.Add(Me.chkOnline)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtuser)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtFavorits)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtFriends)
        Me.Controls.Add(Me.txtRelationships)
        Me.Controls.Add(Me.txtMovies)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txthobbies)
        Me.Controls.Add(Me.txtbooks)
        Me.Controls.Add(Me.txtcountry)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.txtCompanies)
        Me.Controls.Add(Me.txtOccupations)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtGender)
        Me.Controls.Add(Me.txthometown)
        Me.Controls.Add(Me.txthomepage)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtWatch)
        Me.Controls.Add(Me.txtUploads)
        Me.Controls.Add(Me.txtAge)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtAbout)
        Me.Controls.Add(Me.txtLname)
        Me.Controls.Add(Me.txtFname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frm_UserProfile"
        Me.ShowInTaskbar = False
        Me.Text = "User Profile"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
