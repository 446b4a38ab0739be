Imports System.IO
Imports System.Net
Imports System.Net.Sockets

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' frmMain as the program makes it, shown under Xvfb, with the tips turned off for the run.
''' </summary>
Public Class Harness
    Implements IDisposable

    ''' <summary>
    ''' The main window under test. It is made anew for each test and disposed in Dispose.
    ''' </summary>
    Protected m As frmMain
    ''' <summary>
    ''' A separate temp folder for each test instance, so files from different tests never clash.
    ''' </summary>
    Protected ReadOnly Temp As String = Path.Combine(Path.GetTempPath(), "nbtest-" & Guid.NewGuid.ToString("N"))
    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the user's setting before
    ''' the constructor turns it off. Dispose puts it back.
    ''' </summary>
    Private ReadOnly tips As Object = modSetting.GetMySetting("ShowTipsOnStartup", True)

    Public Sub New()
        Directory.CreateDirectory(Temp)
        ' With tips off, no tip dialog opens at start and blocks a test that has no answer queued
        ' for it.
        modSetting.SetMySetting("ShowTipsOnStartup", False)
        ' The current site is shared state, and sites.xml lives beside the program. Clearing both
        ' stops sites left by an earlier test from leaking into this one.
        modPlaces.currentSite = Nothing
        File.Delete(Path.Combine(App_Path(), "sites.xml"))
        m = New frmMain
        m.Show()
        Pump()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        m.Dispose()
        modSetting.SetMySetting("ShowTipsOnStartup", tips)
        File.Delete(Path.Combine(App_Path(), "sites.xml"))
        Directory.Delete(Temp, True)
    End Sub

    ''' <summary>
    ''' Lets the window's own Timer run.
    ''' </summary>
    Public Shared Sub Pump(Optional ByVal ms As Integer = 450)
        ' Sleeping alone would process no messages. The window's timers and the Driver's queued
        ' actions run only while DoEvents pumps. The 10 ms sleep keeps the loop from spinning.
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Answers a file dialog with a path.
    ''' </summary>
    Public Shared Function Choose(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   ' The file name box is the combo box that can be typed into, as opposed to a
                   ' DropDownList. The confirm button is whichever of Save or Open the dialog
                   ' shows.
                   f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = path
                   f.Controls.OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' A keystroke in a field, as the user gives it.
    ''' </summary>
    Public Shared Sub Key(ByVal c As Control, Optional ByVal k As Keys = Keys.A)
        ' Calls the protected OnKeyDown through reflection, so KeyDown handlers run as they would
        ' for a real key.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New KeyEventArgs(k)})
    End Sub

    ''' <summary>
    ''' Calls one of a form's own handlers.
    ''' </summary>
    Public Shared Sub Handle(ByVal target As Object, ByVal name As String, ByVal e As EventArgs)
        ' Runs a private handler with the target itself as sender.
        target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {target, e})
    End Sub

    Public Shared Sub Click(ByVal c As Control)
        ' Raises Click through the protected OnClick, which a check box then handles as a user
        ' click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' File > New with a channel named title.
    ''' </summary>
    Protected Sub NewFeed(Optional ByVal title As String = "Daily News")
        ' The answer is queued first because File > New opens a modal dialog.
        Answer(Sub(f)
                   Find(f, "tbTitle").Text = title
                   Find(f, "tbAuthor").Text = "Ann"
                   Press(f, "butOK")
               End Sub)
        m.menuNewFeed.PerformClick()
        Pump()
    End Sub

    Protected Function Feed() As rssFeed
        ' Reads frmMain's private feed field, so tests can check the data model and not only the
        ' controls.
        Return CType(GetType(frmMain).GetField("feed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m), rssFeed)
    End Function

    Protected Sub Focus(ByVal tb As TextBox)
        tb.Focus()
        ' The short pump lets the focus change be handled before the test goes on.
        Pump(100)
    End Sub

    Public Shared Function FreePort() As Integer
        ' Port 0 lets the system choose a free port. The listener is stopped so the server process
        ' can bind that port. Another process could still take it in between.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p As Integer = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function
End Class

''' <summary>
''' A local FTP server (Debian's python3-pyftpdlib, user "user", password "pass") and a web
''' server on 127.0.0.1, both serving the folder Root.
''' </summary>
Public Class Servers
    Implements IDisposable

    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "nbsrv-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly FtpPort As Integer = Harness.FreePort()
    Public ReadOnly WebPort As Integer = Harness.FreePort()
    Private ReadOnly procs As New List(Of Process)

    Public Sub New()
        Directory.CreateDirectory(Root)
        ' -w gives the FTP user write access, so Publish can upload.
        Start("-m pyftpdlib -i 127.0.0.1 -p " & FtpPort & " -w -d " & Root & " -u user -P pass", FtpPort)
        Start("-m http.server --bind 127.0.0.1 " & WebPort & " --directory " & Root, WebPort)
    End Sub

    Private Sub Start(ByVal args As String, ByVal port As Integer)
        ' Both output streams are redirected and read asynchronously, so the server never stalls
        ' on a full pipe.
        Dim p As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", args) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        p.BeginErrorReadLine()
        p.BeginOutputReadLine()
        procs.Add(p)
        ' Tries to connect up to 100 times, 100 ms apart, which gives about ten seconds for the
        ' server to start accepting.
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                    Return
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New Exception("server on port " & port & " did not start")
    End Sub

    ''' <summary>
    ''' A site on the local FTP server, saved in sites.xml beside the program.
    ''' </summary>
    Public Function SaveSite(ByVal name As String, Optional ByVal feedFile As String = "feed.xml", Optional ByVal pass As String = "pass") As dbSite
        Dim sites As dbSites = GetMySites()
        ' The FTP path /pub and the web link /pub/ both point at Root/pub, so a file uploaded by
        ' FTP can be fetched over HTTP.
        Dim s As New dbSite With {.Name = name, .RemoteName = "127.0.0.1", .RemotePort = FtpPort, .User = "user", .Pass = pass, .RemotePath = "/pub", .FeedFile = feedFile, .WebLink = "http://127.0.0.1:" & WebPort & "/pub/" & feedFile}
        sites.Sites.Add(s)
        ' The site is added to the saved list and written to sites.xml, where the program looks
        ' sites up by name.
        sites.SaveThis(Path.Combine(App_Path(), "sites.xml"))
        Directory.CreateDirectory(Path.Combine(Root, "pub"))
        Return s
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p As Process In procs
            ' Waiting after Kill makes sure the process has ended before Root is deleted.
            If Not p.HasExited Then p.Kill()
            p.WaitForExit()
        Next
        Directory.Delete(Root, True)
    End Sub
End Class
