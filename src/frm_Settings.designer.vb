<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Settings
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Settings))
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.nudFL = New System.Windows.Forms.NumericUpDown
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.nudPL = New System.Windows.Forms.NumericUpDown
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.nudFvL = New System.Windows.Forms.NumericUpDown
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.nudFrnds = New System.Windows.Forms.NumericUpDown
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.txtdevid = New System.Windows.Forms.TextBox
		Me.GroupBox1.SuspendLayout()
		CType(Me.nudFL, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox2.SuspendLayout()
		CType(Me.nudPL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox3.SuspendLayout()
		CType(Me.nudFvL, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox4.SuspendLayout()
		CType(Me.nudFrnds, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox5.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.nudFL)
		Me.GroupBox1.Location = New System.Drawing.Point(16, 168)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(352, 64)
		Me.GroupBox1.TabIndex = 0
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Featured Items"
		'
		'nudFL
		'
		Me.nudFL.Location = New System.Drawing.Point(24, 24)
		Me.nudFL.Name = "nudFL"
		Me.nudFL.Size = New System.Drawing.Size(304, 20)
		Me.nudFL.TabIndex = 0
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.nudPL)
		Me.GroupBox2.Location = New System.Drawing.Point(16, 248)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(352, 64)
		Me.GroupBox2.TabIndex = 0
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Popular Items"
		'
		'nudPL
		'
		Me.nudPL.Location = New System.Drawing.Point(24, 24)
		Me.nudPL.Name = "nudPL"
		Me.nudPL.Size = New System.Drawing.Size(304, 20)
		Me.nudPL.TabIndex = 0
		'
		'Button1
		'
		Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Button1.Location = New System.Drawing.Point(200, 488)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(75, 23)
		Me.Button1.TabIndex = 1
		Me.Button1.Text = "&OK"
		'
		'Button2
		'
		Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.Button2.Location = New System.Drawing.Point(288, 488)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(75, 23)
		Me.Button2.TabIndex = 2
		Me.Button2.Text = "&Cancel"
		'
		'Label23
		'
		Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.Location = New System.Drawing.Point(128, 24)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(100, 16)
		Me.Label23.TabIndex = 51
		Me.Label23.Text = "Settings"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label22
		'
		Me.Label22.BackColor = System.Drawing.Color.Black
		Me.Label22.Location = New System.Drawing.Point(128, 16)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(440, 2)
		Me.Label22.TabIndex = 50
		'
		'PictureBox1
		'
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(123, 63)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBox1.TabIndex = 49
		Me.PictureBox1.TabStop = False
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.nudFvL)
		Me.GroupBox3.Location = New System.Drawing.Point(16, 328)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(352, 64)
		Me.GroupBox3.TabIndex = 52
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "List Favorite Videos"
		'
		'nudFvL
		'
		Me.nudFvL.Location = New System.Drawing.Point(24, 24)
		Me.nudFvL.Name = "nudFvL"
		Me.nudFvL.Size = New System.Drawing.Size(304, 20)
		Me.nudFvL.TabIndex = 0
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.nudFrnds)
		Me.GroupBox4.Location = New System.Drawing.Point(16, 408)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(352, 64)
		Me.GroupBox4.TabIndex = 53
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "List Friends"
		'
		'nudFrnds
		'
		Me.nudFrnds.Location = New System.Drawing.Point(24, 24)
		Me.nudFrnds.Name = "nudFrnds"
		Me.nudFrnds.Size = New System.Drawing.Size(304, 20)
		Me.nudFrnds.TabIndex = 0
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.txtdevid)
		Me.GroupBox5.Location = New System.Drawing.Point(16, 88)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(352, 64)
		Me.GroupBox5.TabIndex = 1
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "Developer ID"
		'
		'txtdevid
		'
		Me.txtdevid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtdevid.Location = New System.Drawing.Point(24, 24)
		Me.txtdevid.Name = "txtdevid"
		Me.txtdevid.Size = New System.Drawing.Size(304, 20)
		Me.txtdevid.TabIndex = 0
		'
		'frm_Settings
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(384, 528)
		Me.Controls.Add(Me.GroupBox4)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.Label23)
		Me.Controls.Add(Me.Label22)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox5)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Name = "frm_Settings"
		Me.ShowInTaskbar = False
		Me.Text = "Settings"
		Me.GroupBox1.ResumeLayout(False)
		CType(Me.nudFL, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox2.ResumeLayout(False)
		CType(Me.nudPL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox3.ResumeLayout(False)
		CType(Me.nudFvL, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox4.ResumeLayout(False)
		CType(Me.nudFrnds, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents nudFL As System.Windows.Forms.NumericUpDown
	Friend WithEvents nudPL As System.Windows.Forms.NumericUpDown
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents nudFvL As System.Windows.Forms.NumericUpDown
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents nudFrnds As System.Windows.Forms.NumericUpDown
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Friend WithEvents txtdevid As System.Windows.Forms.TextBox
#End Region
End Class
