''' <summary>
''' Settings window that binds the update schedule, colour choices and boot-start option to
''' My.Settings and to a registry Run entry. On load it supplies a default time, enables the
''' settings group from cb_auto, enables cb_time only for per-day updates, then reads the registry
''' through IsStartUp. The two radio handlers keep check_perhour and check_perday opposite, and
''' settings reach disk only when the form closes. Toggling cb_boot writes or deletes the Run value
''' and then re-reads it, so the checkbox ends up showing what the registry actually holds.
''' </summary>
Public Class Form_Setting

    ''' <summary>
    ''' 窗体关闭时保存设置
    ''' </summary>
    Private Sub Form_Setting_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Writes out every change the handlers below made to My.Settings; until this runs they
        ' live only in memory.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' 载入窗体
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks>窗体加载后判定各选项框的状态</remarks>
    Private Sub Form_Setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "设置"

        ' An empty time box gets 12:00, so per-day mode always has a time to show.
        If cb_time.Text = "" Then
            cb_time.Text = "12:00"
        End If

        ' Applies the same rule as cb_auto_CheckedChanged to the state the form opens with.
        If cb_auto.Checked = False Then
            gb_setting.Enabled = False
        Else
            gb_setting.Enabled = True
        End If

        ' The time picker only matters for per-day updates, so it is greyed out in per-hour mode.
        cb_time.Enabled = rad_perday.Checked

        ' Setting cb_boot.Checked inside IsStartUp raises cb_boot_CheckedChanged when the value
        ' changes, which rewrites or deletes the Run value and calls IsStartUp again.
        IsStartUp()

    End Sub

    ''' <summary>
    ''' 定时更新方式
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks>单选框状态切换事件，并使cb_time的状态相应变化</remarks>
    Private Sub rad_perhour_CheckedChanged(sender As Object, e As EventArgs) Handles rad_perhour.CheckedChanged
        ' Each radio handler writes both flags, so exactly one is True. For example, choosing
        ' per-day fires this with Checked False, giving check_perhour False and check_perday True.
        If Not rad_perhour.Checked Then
            My.Settings.check_perhour = False
            My.Settings.check_perday = True
        Else
            My.Settings.check_perhour = True
            My.Settings.check_perday = False
        End If

        ' Reads rad_perday rather than this button, so both handlers give cb_time the same state.
        cb_time.Enabled = rad_perday.Checked
    End Sub

    ''' <summary>
    ''' 定时更新方式
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks>单选框状态切换事件，并使cb_time的状态相应变化</remarks>
    Private Sub rad_perday_CheckedChanged(sender As Object, e As EventArgs) Handles rad_perday.CheckedChanged
        If Not rad_perday.Checked Then
            My.Settings.check_perday = False
            My.Settings.check_perhour = True
        Else
            My.Settings.check_perday = True
            My.Settings.check_perhour = False
        End If

        cb_time.Enabled = rad_perday.Checked
    End Sub

    ''' <summary>
    ''' 开启定时更新
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks>复选框状态更改事件 关闭定时更新 时，设置组件被设为不可用</remarks>
    Private Sub cb_auto_CheckedChanged(sender As Object, e As EventArgs) Handles cb_auto.CheckedChanged
        If Not cb_auto.Checked Then
            gb_setting.Enabled = False
        Else
            gb_setting.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 初始化程序
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks>重置设置，删除data文件夹下文件，删除开机启动的注册表，重启应用程序。</remarks>
    Private Sub btn_dev_Click(sender As Object, e As EventArgs) Handles btn_dev.Click
        ' Button2 is the default, so pressing Enter answers No.
        If MessageBox.Show("将程序初始化以调试本程序，这会丢失所有设置和数据（包括已备份的hosts文件）。应用程序将会在初始化之后重启。是否继续？", "调试模式", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            My.Settings.Reset()
            ' From here on, errors are skipped. A missing folder or registry value therefore does
            ' not stop the restart.
            On Error Resume Next
            ' Removes the data folder with all its contents, including backed-up hosts files.
            My.Computer.FileSystem.DeleteDirectory("C:\GoogleHostsUpdater", FileIO.DeleteDirectoryOption.DeleteAllContents)
            Dim regkey As Object
            ' On 64-bit Windows the Wow6432Node path is used. The same choice repeats in
            ' cb_boot_CheckedChanged and IsStartUp, so all three work on the same key.
            If Environment.Is64BitOperatingSystem = True Then
                regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", True)
            Else
                regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            End If
            regkey.DeleteValue("Google Hosts Updater")
            regkey.Close()
            ' Relaunches the application so it starts from the reset settings.
            Application.Restart()
        End If
    End Sub

    ''' <summary>
    ''' 关闭窗体
    ''' </summary>
    ''' <param name="sender">object</param>
    ''' <param name="e">EventArgs</param>
    Private Sub btn_close_Click(sender As Object, e As EventArgs) Handles btn_close.Click
        Me.Close()
    End Sub

#Region "背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色 背景颜色  背景颜色  背景颜色 背景颜色  背景颜色"

    ''' <summary>
    ''' Unlike the other swatches, this one recolours the two group boxes directly and stores
    ''' nothing in bc.
    ''' </summary>
    Private Sub bc_DodgerBlue_MouseClick(sender As Object, e As MouseEventArgs) Handles bc_DodgerBlue.MouseClick
        If (e.Button = MouseButtons.Left) Then
            GroupBox_setting.BackColor = sender.BackColor
            MainForm.GroupBox_mainform.BackColor = sender.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Each swatch stores its own BackColor in bc. It reaches disk on close, and right or middle
    ''' clicks are ignored.
    ''' </summary>
    Private Sub bc_Orange_MouseClick(sender As Object, e As MouseEventArgs) Handles bc_Orange.MouseClick
        If (e.Button = MouseButtons.Left) Then
            My.Settings.bc = sender.BackColor
        End If
    End Sub

    Private Sub bc_red_MouseClick(sender As Object, e As MouseEventArgs) Handles bc_red.MouseClick
        If (e.Button = MouseButtons.Left) Then
            My.Settings.bc = sender.BackColor
        End If
    End Sub

    Private Sub bc_black_MouseClick(sender As Object, e As MouseEventArgs) Handles bc_black.MouseClick
        If (e.Button = MouseButtons.Left) Then
            My.Settings.bc = sender.BackColor
        End If
    End Sub

    Private Sub bc_Olive_MouseClick(sender As Object, e As MouseEventArgs) Handles bc_Olive.MouseClick
        If (e.Button = MouseButtons.Left) Then
            My.Settings.bc = sender.BackColor
        End If
    End Sub

    Private Sub bc_green_MouseClick(sender As Object, e As MouseEventArgs) Handles bc_green.MouseClick
        If (e.Button = MouseButtons.Left) Then
            My.Settings.bc = sender.BackColor
        End If
    End Sub

    Private Sub bc_DarkOrange_MouseClick(sender As Object, e As MouseEventArgs) Handles bc_DarkOrange.MouseClick
        If (e.Button = MouseButtons.Left) Then
            My.Settings.bc = sender.BackColor
        End If
    End Sub



#End Region

#Region "开机自启"

    ''' <summary>
    ''' 开机启动
    ''' </summary>
    Private Sub cb_boot_CheckedChanged(sender As Object, e As EventArgs) Handles cb_boot.CheckedChanged
        ' Errors are skipped, for example when the key cannot be opened for writing or the value
        ' is already absent on delete. IsStartUp at the end reports what really happened.
        On Error Resume Next
        If cb_boot.Checked Then
            Dim regkey As Object
            If Environment.Is64BitOperatingSystem = True Then
                regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", True)
            Else
                regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            End If
            ' Stores the executable path with a -hide argument for the launch at logon.
            regkey.SetValue("Google Hosts Updater", Application.ExecutablePath & " -hide")
            regkey.Close()
        Else
            Dim regkey As Object
            If Environment.Is64BitOperatingSystem = True Then
                regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", True)
            Else
                regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            End If
            regkey.DeleteValue("Google Hosts Updater")
            regkey.Close()
        End If

        ' Re-reads the registry. If the write failed, Checked flips back to False, and this
        ' handler runs once more with only a harmless delete.
        IsStartUp()
    End Sub

    ''' <summary>
    ''' A missing Run value returns Nothing, which compares equal to "" in Visual Basic. The
    ''' checkbox is then unchecked, and any stored path checks it.
    ''' </summary>
    Private Sub IsStartUp()
        Dim regkey As Object
        If Environment.Is64BitOperatingSystem = True Then
            regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", True)
        Else
            regkey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
        End If

        If regkey.GetValue("Google Hosts Updater") = "" Then
            cb_boot.Checked = False
        Else
            cb_boot.Checked = True
        End If

        regkey.Close()
    End Sub


#End Region



End Class
