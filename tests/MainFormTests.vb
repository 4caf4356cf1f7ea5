Imports Google_Hosts_Updater

Public Class MainFormTests
    Inherits FormTest

    <Fact>
    Public Sub HeaderShowsTheColourAndTheButtonsOpenTheDialogs()
        Settings.bc = Color.Olive
        ' Resetting the default instance makes the next read create a MainForm that applies the
        ' olive colour.
        DefaultMainForm = Nothing
        Dim main = DefaultMainForm
        main.Show()
        Assert.Equal(Color.Olive, main.GroupBox_mainform.BackColor)

        ' ShowDialog blocks, so the dialog is captured and closed by a timer.
        Assert.IsType(Of Form_Setting)(DialogOpenedBy(main.btn_setting))
        Assert.IsType(Of Form_About)(DialogOpenedBy(main.btn_about))
        DefaultMainForm = Nothing
    End Sub

    ''' <summary>Clicks the button and closes, from a timer, the dialog that it shows.</summary>
    Private Shared Function DialogOpenedBy(button As Button) As Form
        Dim shown As Form = Nothing
        ' The Windows Forms timer ticks on the UI thread inside ShowDialog's modal loop, so it can
        ' find and close the dialog.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           ' Only the modal form is taken, because the main form
                                           ' is in OpenForms too.
                                           If open.Modal Then
                                               shown = open
                                               open.Close()
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            button.PerformClick()
        End Using
        ' Returns Nothing if no modal form appeared before the click returned.
        Return shown
    End Function
End Class
