Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Threading
Imports Google_Hosts_Updater

Public Class FormAboutTests
    Inherits FormTest

    ''' <summary>
    ''' Imported from the C library so the test can copy and replace file descriptor 1, the
    ''' process's standard output.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function dup(fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function dup2(oldfd As Integer, newfd As Integer) As Integer
    End Function

    <Fact>
    Public Sub ShowsTheVersionAndTheLinkOpensTheSiteOnALeftClick()
        Using frm As New Form_About
            frm.Show()
            Assert.Equal("关于", frm.Text)
            ' The version comes from the assembly that holds the form, so the label must match
            ' whatever that build stamped.
            Dim version = GetType(Form_About).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion
            Assert.Equal("Google Hosts Updater  V" & version, frm.lbl_APPVERSION.Text)
            ' The version must have no '+' suffix, so the label shows it with nothing appended.
            Assert.DoesNotContain("+", version)

            ' The browser inherits this process's standard output: send it to a file while the link is clicked.
            Dim printed = Path.GetTempFileName()
            ' Keeps a duplicate of the original stdout descriptor so the Finally block can put it
            ' back with dup2.
            Dim stdout = dup(1)
            Using stream As New FileStream(printed, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
                ' Points descriptor 1 at the temp file; closing the FileStream afterwards leaves
                ' that in place, because dup2 holds its own reference to the file.
                dup2(stream.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
            End Using
            Try
                Dim link = frm.LinkLabel1.Links(0)
                ' A right click must not open the site: after a one-second wait the file is still
                ' empty.
                Raise(frm.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link, MouseButtons.Right))
                Thread.Sleep(1000)
                Assert.Equal("", File.ReadAllText(printed))
                Raise(frm.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link, MouseButtons.Left))
                ' Polls up to 50 times, 100 ms apart, giving the browser about five seconds to
                ' print.
                For i = 1 To 50
                    If File.ReadAllText(printed) <> "" Then Exit For
                    Thread.Sleep(100)
                Next
                ' The browser's output, with whitespace trimmed, must be exactly the site's
                ' address.
                Assert.Equal("http://www.author.example", File.ReadAllText(printed).Trim())
            Finally
                ' Restores the real stdout before deleting the file, even when an assertion has
                ' failed.
                dup2(stdout, 1)
                File.Delete(printed)
            End Try
        End Using
    End Sub
End Class
