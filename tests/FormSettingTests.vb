Imports Google_Hosts_Updater

Public Class FormSettingTests
    Inherits FormTest

    <Fact>
    Public Sub LoadShowsTheStoredStateAndTheRunEntry()
        ' With an empty stored time, the time list falls back to 12:00, as asserted below.
        Settings.time_update = ""
        Settings.IsAutoUpdate = False
        Settings.check_perday = True
        Settings.check_perhour = False
        Using frm As New Form_Setting
            frm.Show()
            Assert.Equal("设置", frm.Text)
            Assert.Equal("12:00", frm.cb_time.Text)
            ' With automatic updates off, the whole group of options is disabled.
            Assert.False(frm.gb_setting.Enabled)
            Assert.False(frm.cb_boot.Checked)
        End Using

        ' Second pass: automatic updates on, hourly mode, and a Run value under the program's
        ' name.
        Settings.IsAutoUpdate = True
        Settings.check_perday = False
        Settings.check_perhour = True
        Using key = RunKey()
            ' The value points at another path, yet the boot box still shows checked, so only the
            ' value's presence is read.
            key.SetValue("Google Hosts Updater", "elsewhere")
        End Using
        Try
            Using frm As New Form_Setting
                frm.Show()
                Assert.True(frm.gb_setting.Enabled)
                ' Hourly mode leaves the time list disabled.
                Assert.False(frm.cb_time.Enabled)
                Assert.True(frm.cb_boot.Checked)
            End Using
        Finally
            Using key = RunKey()
                ' Passing False means a value that is already gone raises no error.
                key.DeleteValue("Google Hosts Updater", False)
            End Using
        End Try
    End Sub

    <Fact>
    Public Sub UpdateModeStoresOppositeFlagsAndEnablesTheTimeList()
        Using frm As New Form_Setting
            frm.Show()
            ' Setting Checked fires the radio's handler, which stores the two flags as opposites
            ' at once.
            frm.rad_perday.Checked = True
            Assert.True(Settings.check_perday)
            Assert.False(Settings.check_perhour)
            Assert.True(frm.cb_time.Enabled)

            frm.rad_perhour.Checked = True
            Assert.False(Settings.check_perday)
            Assert.True(Settings.check_perhour)
            Assert.False(frm.cb_time.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TurningTimedUpdatesOffDisablesTheGroupAndStoresIt()
        Settings.IsAutoUpdate = True
        Using frm As New Form_Setting
            frm.Show()
            ' Unchecking stores the flag immediately, before the form is closed.
            frm.cb_auto.Checked = False
            Assert.False(frm.gb_setting.Enabled)
            Assert.False(Settings.IsAutoUpdate)
        End Using
    End Sub

    <Fact>
    Public Sub StartAtBootWritesAndDeletesTheRunEntry()
        Using frm As New Form_Setting
            frm.Show()
            frm.cb_boot.Checked = True
            ' The Run entry is the executable path plus " -hide"; unchecking removes it, so
            ' GetValue returns Nothing.
            Assert.Equal(Application.ExecutablePath & " -hide", RunValue())
            frm.cb_boot.Checked = False
            Assert.Null(RunValue())
        End Using
    End Sub

    <Fact>
    Public Sub SwatchesSetTheColourAndDodgerBlueOnlyRecoloursTheHeaders()
        Settings.bc = Color.Orange
        ' Clearing the default instance makes the next read build a new MainForm, which picks up
        ' the orange colour.
        DefaultMainForm = Nothing
        Assert.Equal(Color.Orange, DefaultMainForm.GroupBox_mainform.BackColor)
        Using frm As New Form_Setting
            frm.Show()
            ' A right click on a swatch changes nothing; only left clicks apply a colour.
            Click(frm.bc_black, MouseButtons.Right)
            Assert.Equal(Color.Orange, Settings.bc)
            Click(frm.bc_DodgerBlue, MouseButtons.Left)
            ' DodgerBlue recolours both headers, the settings form's and the main form's.
            Assert.Equal(Color.DodgerBlue, frm.GroupBox_setting.BackColor)
            Assert.Equal(Color.DodgerBlue, DefaultMainForm.GroupBox_mainform.BackColor)
            ' The handler writes no setting, but the headers' two-way bindings write their new colour to bc.
            Assert.Equal(Color.DodgerBlue, Settings.bc)
            ' Other swatches store their colour in bc directly.
            Click(frm.bc_red, MouseButtons.Left)
            Assert.Equal(Color.Red, Settings.bc)
        End Using
        ' Drops the main form built above so later tests start without it.
        DefaultMainForm = Nothing
    End Sub

    <Fact>
    Public Sub ClosingSavesTheSettings()
        Settings.bc = Color.Orange
        ' Orange is saved first, so Reload would bring orange back unless closing saved green.
        Settings.Save()
        Dim frm As New Form_Setting
        frm.Show()
        Click(frm.bc_green, MouseButtons.Left)
        ' Reload then reads back what the close button saved.
        frm.btn_close.PerformClick()
        Settings.Reload()
        Assert.Equal(Color.Green, Settings.bc)
    End Sub
End Class
