Partial Class frm_ViewMovie
#Region " Windows Form Designer generated code "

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ytmovie As AxSHDocVw.AxWebBrowser
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_ViewMovie))
        Me.ytmovie = New AxSHDocVw.AxWebBrowser
        CType(Me.ytmovie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ytmovie
        '
        Me.ytmovie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ytmovie.Enabled = True
        Me.ytmovie.Location = New System.Drawing.Point(0, 0)
        Me.ytmovie.OcxState = CType(resources.GetObject("ytmovie.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ytmovie.Size = New System.Drawing.Size(482, 488)
        Me.ytmovie.TabIndex = 0
        '
        'frm_ViewMovie
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(482, 488)
        Me.Controls.Add(Me.ytmovie)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frm_ViewMovie"
        Me.ShowInTaskbar = False
        Me.Text = "Playing..."
        CType(Me.ytmovie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
