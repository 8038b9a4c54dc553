Public Class frm_ViewMovie
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run here: callers use ytmovie right after constructing the form.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

End Class
