''' <summary>
''' Each button builds a new settings or about form and shows it modally, blocking until it closes.
''' </summary>
Public Class MainForm
    Private Sub btn_setting_Click(sender As Object, e As EventArgs) Handles btn_setting.Click
        Dim frm As New Form_Setting
        frm.ShowDialog()
    End Sub

    Private Sub btn_about_Click(sender As Object, e As EventArgs) Handles btn_about.Click
        Dim frm As New Form_About
        frm.ShowDialog()
    End Sub
End Class
