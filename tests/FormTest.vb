Imports System.Reflection
Imports Microsoft.Win32
Imports Google_Hosts_Updater

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: keeps the five user settings as the test found them, and reaches what the
''' program reaches (the Run key, the default instance of MainForm, a control's click events).
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend Shared ReadOnly Settings As Google_Hosts_Updater.My.MySettings = Google_Hosts_Updater.My.MySettings.Default
    Private ReadOnly saved As Object() = {Settings.bc, Settings.time_update, Settings.check_perhour, Settings.check_perday, Settings.IsAutoUpdate}

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings.bc = saved(0)
        Settings.time_update = saved(1)
        Settings.check_perhour = saved(2)
        Settings.check_perday = saved(3)
        Settings.IsAutoUpdate = saved(4)
        Settings.Save()
    End Sub

    Protected Shared Function RunKey() As RegistryKey
        Return Registry.LocalMachine.OpenSubKey(If(Environment.Is64BitOperatingSystem, "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Run", "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"), True)
    End Function

    Protected Shared Function RunValue() As Object
        Using key = RunKey()
            Return key.GetValue("Google Hosts Updater")
        End Using
    End Function

    Protected Shared Property DefaultMainForm As MainForm
        Get
            Return Google_Hosts_Updater.My.MyProject.Forms.MainForm
        End Get
        Set(value As MainForm)
            Google_Hosts_Updater.My.MyProject.Forms.MainForm = value
        End Set
    End Property

    ''' <summary>Raises a protected On... event method of a control, as a user's click does.</summary>
    Protected Shared Sub Raise(control As Control, method As String, args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
    End Sub

    Protected Shared Sub Click(control As Control, button As MouseButtons)
        Raise(control, "OnMouseClick", New MouseEventArgs(button, 1, 0, 0, 0))
    End Sub
End Class
