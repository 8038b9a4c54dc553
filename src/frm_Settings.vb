' Settings form that shows FL, PL, FvL, Frnds and DevId in its controls; Button1 copies the edited
' values into the first row of ds and into those variables, then closes.
Option Strict Off
Option Explicit On
Partial Public Class frm_Settings
    Inherits System.Windows.Forms.Form

    Private Sub frm_Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        readsettings()
        nudFL.Value = FL
        nudPL.Value = PL
        nudFvL.Value = FvL
        nudFrnds.Value = Frnds
        txtdevid.Text = DevId
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Columns 0 to 4 are filled in this fixed order, and ds must already hold a table with a
        ' row.
        ds.Tables(0).Rows(0).Item(0) = nudFL.Value
        ds.Tables(0).Rows(0).Item(1) = nudPL.Value
        ds.Tables(0).Rows(0).Item(2) = nudFvL.Value
        ds.Tables(0).Rows(0).Item(3) = nudFrnds.Value
        ds.Tables(0).Rows(0).Item(4) = txtdevid.Text
        FL = nudFL.Value
        PL = nudPL.Value
        FvL = nudFvL.Value
        Frnds = nudFrnds.Value
        DevId = txtdevid.Text

        FocusFromSettings = True
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes without copying any control values, so nothing is saved.
        Me.Close()
    End Sub
End Class
