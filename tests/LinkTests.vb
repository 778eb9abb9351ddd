' Tests Form1's two link labels. Each test runs in a temporary directory that it makes the working
' directory and deletes afterwards. A click is simulated by calling LinkLabel's protected
' OnLinkClicked through reflection with the label's first link.
Imports System.IO
Imports System.Reflection
Imports System.Threading

Public Class LinkTests
    Implements IDisposable

    ''' <summary>
    ''' Saved so that Dispose can put back the process-wide working directory that the constructor
    ''' changes.
    ''' </summary>
    Private ReadOnly oldDirectory As String = Environment.CurrentDirectory
    Private ReadOnly runDirectory As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(runDirectory)
        Environment.CurrentDirectory = runDirectory
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = oldDirectory
        Directory.Delete(runDirectory, True)
    End Sub

    Private Shared Sub Click(form As UNIVERSAL_DNS_FIXER.Form1, name As String)
        Dim link = CType(form.Controls(name), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    <Theory>
    <InlineData("LinkLabel1", "https://social.example/officialpage")>
    <InlineData("LinkLabel2", "https://video.example/user/channel2013")>
    Public Sub LinkOpensItsOwnPage(name As String, address As String)
        ' Copies of browser are placed at paths shaped like the link addresses, with one slash
        ' after the scheme.
        For Each page In {"https:/social.example/officialpage", "https:/video.example/user/channel2013"}
            Directory.CreateDirectory(Path.GetDirectoryName(page))
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "browser"), page)
        Next
        Using form As New UNIVERSAL_DNS_FIXER.Form1()
            Click(form, name)
        End Using
        ' Waits up to 10 seconds for browser.log to appear, then 300 ms more, and expects exactly
        ' one line ending with the address.
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Not File.Exists("browser.log") AndAlso DateTime.Now < deadline
            Thread.Sleep(100)
        End While
        Thread.Sleep(300)
        Dim record = File.ReadAllLines("browser.log")
        Assert.Single(record)
        Assert.EndsWith(address, record(0))
    End Sub

    <Fact>
    Public Sub ClickWithoutBrowserDoesNothing()
        Using form As New UNIVERSAL_DNS_FIXER.Form1()
            form.Show()
            ' Nothing is placed in the run directory here, so the click must leave the form shown.
            ' An exception from the handler would surface through Invoke and fail the test.
            Click(form, "LinkLabel1")
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
