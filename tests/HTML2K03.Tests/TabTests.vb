Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading

Public Class TabTests

    <Fact>
    Sub PreviewWritesTheEditorToTheFileTheBrowserShows()
        Dim f = Start()
        ' The form's drive-letter path, joined under StartupPath as Path.Combine does when it is
        ' not rooted.
        Dim file = Path.Combine(Application.StartupPath, "c:\Program Files\Html.example\Beginners HTML\file.hdat")
        f.txthtml.Text = "<p>preview</p>"
        ' ClickTab raises the TabControl's Click, so the preview handler writes the editor to the
        ' file, points the browser at it and hides the tag panel.
        ClickTab(f.TabPage1)
        Assert.Equal(file, f.AxWebBrowser2.LocationURL)
        Assert.Equal("<p>preview</p>", IO.File.ReadAllText(file))
        Assert.False(f.TabControl2.Visible)
        ' Going back to the editing page shows the tag panel again.
        ClickTab(f.TabPage3)
        Assert.True(f.TabControl2.Visible)
        ' On an empty editor both the editor and the file get the same notice.
        f.txthtml.Text = ""
        ClickTab(f.TabPage1)
        Assert.Equal("Nothing to Preview", f.txthtml.Text)
        Assert.Equal("Nothing to Preview", IO.File.ReadAllText(file))
        IO.File.Delete(file)
        f.Close()
    End Sub

    <Fact>
    Sub GetDomainsNavigatesToTheSiteTools()
        Dim f = Start()
        ' This tab sends its browser to a fixed page and also hides the tag panel.
        ClickTab(f.TabPage7)
        Assert.Equal("http://www.sitetools.example/indexsoft.html", f.AxWebBrowser3.LocationURL)
        Assert.False(f.TabControl2.Visible)
        f.Close()
    End Sub

    <Fact>
    Sub OpenFromWebLoadsThePageOrTellsTheCause()
        ' Port 0 lets the system pick a free port, read back from LocalEndpoint when the address
        ' is built.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' Serves exactly one connection: reads the request up to the blank line, writes an
        ' HTTP/1.0 reply and closes.
        Dim server As New Thread(Sub()
                                     Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                                         Dim reader As New StreamReader(stream)
                                         ' VB compares Nothing as equal to "", so the loop also
                                         ' ends if the client closes before the blank line.
                                         Do While reader.ReadLine() <> ""
                                         Loop
                                         ' The plus sign and the accented letter, sent as UTF-8,
                                         ' check that the page text reaches the editor unchanged.
                                         Dim reply = Encoding.UTF8.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/html" & vbCrLf & vbCrLf & "<html><b>web+page é</b></html>")
                                         stream.Write(reply, 0, reply.Length)
                                     End Using
                                 End Sub)
        server.Start()
        Dim f = Start()
        f.tb1.Text = "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port & "/page.html"
        Press(f.Button19)
        Assert.Equal("<html><b>web+page é</b></html>", f.txthtml.Text)
        ' Joining first lets the reply finish before the listener stops.
        server.Join()
        ' Once stopped, the port refuses connections, so the second press must fail.
        listener.Stop()
        ' The error message box is modal, so its OK is armed before the press.
        Dim r = Answer("OK")
        Press(f.Button19)
        Assert.Equal("Could not read html page, since an error happened!", r.Message)
        ' A failed read leaves the previously loaded page in the editor.
        Assert.Equal("<html><b>web+page é</b></html>", f.txthtml.Text)
        f.Close()
    End Sub

    ''' <summary>
    ''' dup returns a new descriptor for the same open file; it is used to save standard output.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function dup(ByVal fd As Integer) As Integer
    End Function

    ''' <summary>
    ''' dup2 makes fd2 refer to what fd refers to, closing fd2's old target first.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function

    ''' <summary>
    ''' symlink makes link point at target; the return codes are not checked here.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function symlink(ByVal target As String, ByVal link As String) As Integer
    End Function

    ''' <summary>
    ''' The Explorer stand-in goes on PATH under the names Mono looks for, as stubs/start puts it;
    ''' what it prints lands in a file that stands for this process's standard output meanwhile.
    ''' </summary>
    <Fact>
    Sub ExploreStartsExplorer()
        ' A private temp folder holds the links and the captured output.
        Dim folder = Path.Combine(Path.GetTempPath(), "html2k03-" & Guid.NewGuid().ToString("N"))
        ' Climbs from the test's output folder to the repository's stubs folder, so it depends on
        ' that folder layout.
        Dim explorer = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/explorer"))
        Directory.CreateDirectory(Path.Combine(folder, "c:/windows"))
        ' One link's name keeps the backslashes as a single file name in the folder; the next one
        ' sits in the nested c:/windows folders made above.
        symlink(explorer, Path.Combine(folder, "c:\windows\explorer"))
        symlink(explorer, Path.Combine(folder, "c:/windows/explorer"))
        Dim path0 = Environment.GetEnvironmentVariable("PATH")
        ' Unix PATH entries are joined with a colon; the folder goes first so it wins the lookup.
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path0)
        Dim f = Start()
        For Each place As Object In {f.Button20, f.MenuItem126}
            Dim output = Path.Combine(folder, Guid.NewGuid().ToString("N"))
            Using capture As New FileStream(output, FileMode.Create)
                ' Descriptor 1 is saved, then pointed at the capture file, so anything written
                ' there during the press, by this process or one started then that inherits it,
                ' lands in the file.
                Dim saved = dup(1)
                dup2(capture.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
                Press(place)
                ' Restoring descriptor 1 before the Using ends keeps standard output off a closed
                ' file.
                dup2(saved, 1)
            End Using
            Dim said = ""
            ' The started process runs on its own, so the file is polled up to 50 times at 100 ms,
            ' about 5 seconds.
            For i = 1 To 50
                said = IO.File.ReadAllText(output)
                If said.Contains("Explorer stand-in started") Then Exit For
                Thread.Sleep(100)
            Next
            Assert.Contains("Explorer stand-in started", said)
        Next
        ' Puts PATH back for later tests.
        Environment.SetEnvironmentVariable("PATH", path0)
        f.Close()
    End Sub

End Class
