''' <summary>
''' Sets the about window's title and version label on load, and offers mail and web links to the
''' author.
''' </summary>
Public Class Form_About
    Private Sub Form_About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "关于"
        lbl_APPVERSION.Text = "Google Hosts Updater  V" & Application.ProductVersion
    End Sub

    Private Sub btn_support_Click(sender As Object, e As EventArgs) Handles btn_support.Click
        Try
            Process.Start("mailto:author@mail.example")
        Catch ex As Exception
            ' When starting a mail handler fails, the address is copied to the clipboard instead.
            My.Computer.Clipboard.SetText("author@mail.example")
            MessageBox.Show("已复制邮箱 ！", "发信", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Only left clicks open the page.
        If e.Button = MouseButtons.Left Then
            Process.Start("iexplore.exe", "http://www.author.example")
        End If
    End Sub
End Class
