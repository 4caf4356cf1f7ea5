<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Setting
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Setting))
        Me.cb_boot = New System.Windows.Forms.CheckBox()
        Me.gb_setting = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cb_time = New System.Windows.Forms.ComboBox()
        Me.rad_perday = New System.Windows.Forms.RadioButton()
        Me.rad_perhour = New System.Windows.Forms.RadioButton()
        Me.btn_dev = New System.Windows.Forms.Button()
        Me.btn_close = New System.Windows.Forms.Button()
        Me.cb_auto = New System.Windows.Forms.CheckBox()
        Me.GroupBox_setting = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bc_DodgerBlue = New System.Windows.Forms.Label()
        Me.bc_Orange = New System.Windows.Forms.Label()
        Me.bc_red = New System.Windows.Forms.Label()
        Me.bc_black = New System.Windows.Forms.Label()
        Me.bc_Olive = New System.Windows.Forms.Label()
        Me.bc_green = New System.Windows.Forms.Label()
        Me.bc_DarkOrange = New System.Windows.Forms.Label()
        Me.gb_setting.SuspendLayout()
        Me.GroupBox_setting.SuspendLayout()
        Me.SuspendLayout()
        '
        'cb_boot
        '
        Me.cb_boot.AutoSize = True
        Me.cb_boot.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cb_boot.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cb_boot.Location = New System.Drawing.Point(12, 36)
        Me.cb_boot.Name = "cb_boot"
        Me.cb_boot.Size = New System.Drawing.Size(117, 22)
        Me.cb_boot.TabIndex = 1
        Me.cb_boot.Text = "开机启动本软件"
        Me.cb_boot.UseVisualStyleBackColor = True
        '
        'gb_setting
        '
        Me.gb_setting.Controls.Add(Me.Label3)
        Me.gb_setting.Controls.Add(Me.Label2)
        Me.gb_setting.Controls.Add(Me.cb_time)
        Me.gb_setting.Controls.Add(Me.rad_perday)
        Me.gb_setting.Controls.Add(Me.rad_perhour)
        Me.gb_setting.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.gb_setting.Location = New System.Drawing.Point(12, 70)
        Me.gb_setting.Name = "gb_setting"
        Me.gb_setting.Size = New System.Drawing.Size(283, 109)
        Me.gb_setting.TabIndex = 3
        Me.gb_setting.TabStop = False
        Me.gb_setting.Text = "定时更新"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(152, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "检查更新"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "在每天"
        '
        'cb_time
        '
        Me.cb_time.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "time_update", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cb_time.DropDownHeight = 80
        Me.cb_time.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_time.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cb_time.FormattingEnabled = True
        Me.cb_time.IntegralHeight = False
        Me.cb_time.Items.AddRange(New Object() {"00:00", "01:00", "02:00", "03:00", "04:00", "05:00", "06:00", "07:00", "08:00", "09:00", "10:00", "11:00", "12:00", "13:00", "14:00", "15:00", "16:00", "17:00", "18:00", "19:00", "20:00", "21:00", "22:00", "23:00"})
        Me.cb_time.Location = New System.Drawing.Point(73, 75)
        Me.cb_time.Name = "cb_time"
        Me.cb_time.Size = New System.Drawing.Size(73, 25)
        Me.cb_time.TabIndex = 2
        Me.cb_time.Text = My.MySettings.Default.time_update
        '
        'rad_perday
        '
        Me.rad_perday.AutoSize = True
        Me.rad_perday.Checked = My.MySettings.Default.check_perday
        Me.rad_perday.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "check_perday", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.rad_perday.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rad_perday.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rad_perday.Location = New System.Drawing.Point(6, 47)
        Me.rad_perday.Name = "rad_perday"
        Me.rad_perday.Size = New System.Drawing.Size(140, 22)
        Me.rad_perday.TabIndex = 1
        Me.rad_perday.Text = "在指定时间检查更新"
        Me.rad_perday.UseVisualStyleBackColor = True
        '
        'rad_perhour
        '
        Me.rad_perhour.AutoSize = True
        Me.rad_perhour.Checked = My.MySettings.Default.check_perhour
        Me.rad_perhour.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "check_perhour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.rad_perhour.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rad_perhour.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.rad_perhour.Location = New System.Drawing.Point(6, 20)
        Me.rad_perhour.Name = "rad_perhour"
        Me.rad_perhour.Size = New System.Drawing.Size(183, 22)
        Me.rad_perhour.TabIndex = 0
        Me.rad_perhour.TabStop = True
        Me.rad_perhour.Text = "每小时检查更新1次（推荐）"
        Me.rad_perhour.UseVisualStyleBackColor = True
        '
        'btn_dev
        '
        Me.btn_dev.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_dev.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btn_dev.Location = New System.Drawing.Point(210, 221)
        Me.btn_dev.Name = "btn_dev"
        Me.btn_dev.Size = New System.Drawing.Size(85, 27)
        Me.btn_dev.TabIndex = 4
        Me.btn_dev.Text = "调试模式"
        Me.btn_dev.UseVisualStyleBackColor = True
        '
        'btn_close
        '
        Me.btn_close.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_close.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btn_close.Location = New System.Drawing.Point(116, 221)
        Me.btn_close.Name = "btn_close"
        Me.btn_close.Size = New System.Drawing.Size(85, 27)
        Me.btn_close.TabIndex = 5
        Me.btn_close.Text = "关闭"
        Me.btn_close.UseVisualStyleBackColor = True
        '
        'cb_auto
        '
        Me.cb_auto.AutoSize = True
        Me.cb_auto.Checked = My.MySettings.Default.IsAutoUpdate
        Me.cb_auto.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "IsAutoUpdate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cb_auto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cb_auto.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cb_auto.Location = New System.Drawing.Point(131, 37)
        Me.cb_auto.Name = "cb_auto"
        Me.cb_auto.Size = New System.Drawing.Size(136, 22)
        Me.cb_auto.TabIndex = 2
        Me.cb_auto.Text = "开启定时更新hosts"
        Me.cb_auto.UseVisualStyleBackColor = True
        '
        'GroupBox_setting
        '
        Me.GroupBox_setting.BackColor = My.MySettings.Default.bc
        Me.GroupBox_setting.Controls.Add(Me.Label1)
        Me.GroupBox_setting.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "bc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox_setting.Location = New System.Drawing.Point(-18, -8)
        Me.GroupBox_setting.Name = "GroupBox_setting"
        Me.GroupBox_setting.Size = New System.Drawing.Size(345, 33)
        Me.GroupBox_setting.TabIndex = 0
        Me.GroupBox_setting.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "更改的设置将自动保存"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 193)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 17)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "背景颜色："
        '
        'bc_DodgerBlue
        '
        Me.bc_DodgerBlue.BackColor = System.Drawing.Color.DodgerBlue
        Me.bc_DodgerBlue.Location = New System.Drawing.Point(83, 193)
        Me.bc_DodgerBlue.Name = "bc_DodgerBlue"
        Me.bc_DodgerBlue.Size = New System.Drawing.Size(17, 17)
        Me.bc_DodgerBlue.TabIndex = 7
        '
        'bc_Orange
        '
        Me.bc_Orange.BackColor = System.Drawing.Color.Orange
        Me.bc_Orange.Location = New System.Drawing.Point(106, 193)
        Me.bc_Orange.Name = "bc_Orange"
        Me.bc_Orange.Size = New System.Drawing.Size(17, 17)
        Me.bc_Orange.TabIndex = 8
        '
        'bc_red
        '
        Me.bc_red.BackColor = System.Drawing.Color.Red
        Me.bc_red.Location = New System.Drawing.Point(129, 193)
        Me.bc_red.Name = "bc_red"
        Me.bc_red.Size = New System.Drawing.Size(17, 17)
        Me.bc_red.TabIndex = 9
        '
        'bc_black
        '
        Me.bc_black.BackColor = System.Drawing.Color.Black
        Me.bc_black.Location = New System.Drawing.Point(152, 193)
        Me.bc_black.Name = "bc_black"
        Me.bc_black.Size = New System.Drawing.Size(17, 17)
        Me.bc_black.TabIndex = 10
        '
        'bc_Olive
        '
        Me.bc_Olive.BackColor = System.Drawing.Color.Olive
        Me.bc_Olive.Location = New System.Drawing.Point(175, 193)
        Me.bc_Olive.Name = "bc_Olive"
        Me.bc_Olive.Size = New System.Drawing.Size(17, 17)
        Me.bc_Olive.TabIndex = 11
        '
        'bc_green
        '
        Me.bc_green.BackColor = System.Drawing.Color.Green
        Me.bc_green.Location = New System.Drawing.Point(198, 193)
        Me.bc_green.Name = "bc_green"
        Me.bc_green.Size = New System.Drawing.Size(17, 17)
        Me.bc_green.TabIndex = 12
        '
        'bc_DarkOrange
        '
        Me.bc_DarkOrange.BackColor = System.Drawing.Color.DarkOrange
        Me.bc_DarkOrange.Location = New System.Drawing.Point(221, 193)
        Me.bc_DarkOrange.Name = "bc_DarkOrange"
        Me.bc_DarkOrange.Size = New System.Drawing.Size(17, 17)
        Me.bc_DarkOrange.TabIndex = 13
        '
        'Form_Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 256)
        Me.Controls.Add(Me.bc_DarkOrange)
        Me.Controls.Add(Me.bc_green)
        Me.Controls.Add(Me.bc_Olive)
        Me.Controls.Add(Me.bc_black)
        Me.Controls.Add(Me.bc_red)
        Me.Controls.Add(Me.bc_Orange)
        Me.Controls.Add(Me.bc_DodgerBlue)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.btn_dev)
        Me.Controls.Add(Me.gb_setting)
        Me.Controls.Add(Me.cb_auto)
        Me.Controls.Add(Me.cb_boot)
        Me.Controls.Add(Me.GroupBox_setting)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Setting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form_Setting"
        Me.gb_setting.ResumeLayout(False)
        Me.gb_setting.PerformLayout()
        Me.GroupBox_setting.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox_setting As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cb_boot As System.Windows.Forms.CheckBox
    Friend WithEvents cb_auto As System.Windows.Forms.CheckBox
    Friend WithEvents gb_setting As System.Windows.Forms.GroupBox
    Friend WithEvents cb_time As System.Windows.Forms.ComboBox
    Friend WithEvents rad_perday As System.Windows.Forms.RadioButton
    Friend WithEvents rad_perhour As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_dev As System.Windows.Forms.Button
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bc_DodgerBlue As System.Windows.Forms.Label
    Friend WithEvents bc_Orange As System.Windows.Forms.Label
    Friend WithEvents bc_red As System.Windows.Forms.Label
    Friend WithEvents bc_black As System.Windows.Forms.Label
    Friend WithEvents bc_Olive As System.Windows.Forms.Label
    Friend WithEvents bc_green As System.Windows.Forms.Label
    Friend WithEvents bc_DarkOrange As System.Windows.Forms.Label
End Class
