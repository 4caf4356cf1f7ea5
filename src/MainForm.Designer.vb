<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.GroupBox_mainform = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_setting = New System.Windows.Forms.Button()
        Me.btn_about = New System.Windows.Forms.Button()
        Me.GroupBox_mainform.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_mainform
        '
        Me.GroupBox_mainform.BackColor = My.MySettings.Default.bc
        Me.GroupBox_mainform.Controls.Add(Me.Label1)
        Me.GroupBox_mainform.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "bc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox_mainform.Location = New System.Drawing.Point(-18, -8)
        Me.GroupBox_mainform.Name = "GroupBox_mainform"
        Me.GroupBox_mainform.Size = New System.Drawing.Size(345, 41)
        Me.GroupBox_mainform.TabIndex = 0
        Me.GroupBox_mainform.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(333, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Google Hosts Updater"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_setting
        '
        Me.btn_setting.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_setting.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btn_setting.Location = New System.Drawing.Point(60, 60)
        Me.btn_setting.Name = "btn_setting"
        Me.btn_setting.Size = New System.Drawing.Size(85, 27)
        Me.btn_setting.TabIndex = 1
        Me.btn_setting.Text = "设置"
        Me.btn_setting.UseVisualStyleBackColor = True
        '
        'btn_about
        '
        Me.btn_about.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_about.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btn_about.Location = New System.Drawing.Point(162, 60)
        Me.btn_about.Name = "btn_about"
        Me.btn_about.Size = New System.Drawing.Size(85, 27)
        Me.btn_about.TabIndex = 2
        Me.btn_about.Text = "关于"
        Me.btn_about.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(307, 110)
        Me.Controls.Add(Me.btn_about)
        Me.Controls.Add(Me.btn_setting)
        Me.Controls.Add(Me.GroupBox_mainform)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Google Hosts Updater"
        Me.GroupBox_mainform.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_mainform As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_setting As System.Windows.Forms.Button
    Friend WithEvents btn_about As System.Windows.Forms.Button
End Class
