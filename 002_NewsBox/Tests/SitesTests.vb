' The tests work Manage Sites through Driver's queued answers, and they check FTPclient,
' FTPfileInfo and dbSites directly against the local server in srv. Each UI test queues its
' answers first and then clicks the menu item. The click does not return until the modal dialog
' closes, so those answers are what act inside it. Each answer goes to the next newly topmost
' modal form in turn: first the dialog, then the message boxes and prompts it opens.
Imports System.IO
Imports NewsBox.Utilities.FTP

Public Class SitesTests
    Inherits Harness

    ''' <summary>
    ''' A server per test class instance, disposed before the base class.
    ''' </summary>
    Private ReadOnly srv As New Servers

    Public Overrides Sub Dispose()
        srv.Dispose()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Setting Text alone raises no KeyPress, so OnKeyPress is invoked by reflection to run the
    ''' box's key handlers as typing would.
    ''' </summary>
    Private Shared Sub Type(ByVal tb As TextBox, ByVal text As String)
        tb.Text = text
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tb, {New KeyPressEventArgs("x"c)})
    End Sub

    ''' <summary>
    ''' Opens Manage Sites from the File menu and runs act on it.
    ''' </summary>
    Private Sub Manage(ByVal act As Action(Of dlgManagePlaces), ByVal ParamArray more() As Action(Of Form))
        ' The dialog is the first modal form to appear, so act goes first and more answers the
        ' forms it opens after it.
        Answer(New Action(Of Form)() {Sub(f As Form) act(CType(f, dlgManagePlaces))}.Concat(more).ToArray)
        m.ManageToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub ASiteSetUpInManageSitesIsSavedAndReloads()
        Manage(Sub(d)
                   d.butNew.PerformClick()
                   d.butNew.PerformClick()
                   ' Timer1_Tick is raised by hand after each change of selection instead of
                   ' waiting for the dialog's own timer.
                   d.lstPlaces.Items(1).Selected = True
                   Handle(d, "Timer1_Tick", EventArgs.Empty)
                   Type(d.tbRemoteName, "127.0.0.1")
                   Type(d.tbRemotePort, CStr(srv.FtpPort))
                   Type(d.tbUser, "user")
                   Type(d.tbPassword, "pass")
                   Type(d.tbPath, "/pub")
                   Type(d.tbFile, "feed.xml")
                   Type(d.tbWebAddress, "http://127.0.0.1/feed.xml")
                   Type(d.tbComments, "mine")
                   ' Deleting the first blank site raises a message box, answered by Ok(); Close
                   ' then offers to save, answered with Yes.
                   d.lstPlaces.Items(1).Selected = False
                   d.lstPlaces.Items(0).Selected = True
                   d.butDelete.PerformClick()
                   d.butClose.PerformClick()
               End Sub, Ok(), Sub(f) Press(f, "Yes"))
        ' The port was typed as text and must read back as the same integer.
        Dim sites = GetMySites().Sites
        Assert.Equal({"(Untitled)"}, sites.Select(Function(s) s.Name))
        For Each s As dbSite In sites
            Assert.Equal({"127.0.0.1", "user", "pass", "/pub", "feed.xml", "mine"}, {s.RemoteName, s.User, s.Pass, s.RemotePath, s.FeedFile, s.Comments})
            Assert.Equal(srv.FtpPort, s.RemotePort)
        Next
        ' A renamed site keeps its new name.
        Manage(Sub(d)
                   ' No further answer is queued, so after Save Changes the Close must not prompt,
                   ' or the test would hang.
                   Handle(d, "lstPlaces_AfterLabelEdit", New LabelEditEventArgs(0, "Home"))
                   d.butSaveChanges.PerformClick()
                   d.butClose.PerformClick()
               End Sub)
        Assert.Equal("Home", GetMySites().Sites(0).Name)
        ' A new site is a change that Close offers to save.
        Manage(Sub(d)
                   d.butNew.PerformClick()
                   d.butClose.PerformClick()
               End Sub, Sub(f) Press(f, "Yes"))
        ' Yes on the prompt saves the new site, taking the count from one to two.
        Assert.Equal(2, GetMySites().Sites.Count)
    End Sub

    <Fact>
    Public Sub TestConnectionTellsGoodFromWrongCredentials()
        srv.SaveSite("Local")
        Dim said As New List(Of String)
        Manage(Sub(d)
                   d.lstPlaces.Items(0).Selected = True
                   Handle(d, "Timer1_Tick", EventArgs.Empty)
                   ' Each Test Connection opens a message box, and Ok(said) records it as title
                   ' and text. The second answer receives the message box as f, so it finds the
                   ' dialog through OpenForms before retrying with a wrong password.
                   d.butTestConnection.PerformClick()
               End Sub, Sub(f)
                            Ok(said)(f)
                            Dim d As dlgManagePlaces = Application.OpenForms.OfType(Of dlgManagePlaces).Single
                            d.tbPassword.Text = "wrong"
                            d.butTestConnection.PerformClick()
                        End Sub, Sub(f)
                                     Ok(said)(f)
                                     Application.OpenForms.OfType(Of dlgManagePlaces).Single.Close()
                                 End Sub)
        Assert.Equal("Test Connection: Success!", said(0))
        Assert.StartsWith("Test Connection: Failed! ", said(1))
    End Sub

    <Fact>
    Public Sub BrowseListsOpensMakesFoldersAndUsesAPathOrFile()
        srv.SaveSite("Local")
        Directory.CreateDirectory(Path.Combine(srv.Root, "pub", "old"))
        File.WriteAllText(Path.Combine(srv.Root, "pub", "old", "news.xml"), "<rss/>")
        Dim seen As New List(Of String)
        ' The names are sorted, so the server's listing order cannot affect the results.
        Dim names = Function(d As dlgManagePlaces) String.Join(",", d.tbBrowser.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).OrderBy(Function(n) n))
        Manage(Sub(d)
                   d.lstPlaces.Items(0).Selected = True
                   Handle(d, "Timer1_Tick", EventArgs.Empty)
                   d.tbFileBrowse.PerformClick()
                   seen.Add(d.lbBrowsePath.Text & ":" & names(d))
                   ' Create Folder opens a prompt, and the next answer types "new" into it and
                   ' confirms.
                   d.butCreateFolder.PerformClick()
               End Sub,
               Sub(f)
                   Find(f, "TextBox1").Text = "new"
                   Press(f, "butOK")
               End Sub,
               Sub(f)
                   Dim d As dlgManagePlaces = CType(f, dlgManagePlaces)
                   seen.Add(names(d))
                   Dim old As TreeNode = d.tbBrowser.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "old")
                   ' Double-clicking old opens it, so the path becomes /pub/old and news.xml is
                   ' listed.
                   Handle(d, "tbBrowser_NodeMouseDoubleClick", New TreeNodeMouseClickEventArgs(old, MouseButtons.Left, 2, 0, 0))
                   seen.Add(d.lbBrowsePath.Text & ":" & names(d))
                   ' news.xml is the only node, so Use File takes /pub/old as the path and
                   ' news.xml as the file.
                   d.tbBrowser.SelectedNode = d.tbBrowser.Nodes(0)
                   Handle(d, "Timer1_Tick", EventArgs.Empty)
                   d.butUseFile.PerformClick()
                   seen.Add(d.tbPath.Text & "|" & d.tbFile.Text)
                   d.TabControl1.SelectTab(2)
                   ' Going up twice from /pub/old gives /pub and then /, which Use This Path
                   ' copies into tbPath.
                   d.butFolderUp.PerformClick()
                   d.butFolderUp.PerformClick()
                   d.butUseThisPath.PerformClick()
                   seen.Add(d.tbPath.Text)
                   ' A typed path with no slash has no folder above it.
                   d.TabControl1.SelectTab(2)
                   d.lbBrowsePath.Text = "old"
                   ' The up click shows a message box, recorded by Ok(seen) with an empty title.
                   ' The later Close prompts to save, and the answer is Yes.
                   d.butFolderUp.PerformClick()
                   d.Close()
               End Sub, Ok(seen), Sub(f) Press(f, "Yes"))
        Assert.Equal({"/pub:old", "new,old", "/pub/old:news.xml", "/pub/old|news.xml", "/", ": Cant go any higher!"}, seen)
        Assert.True(Directory.Exists(Path.Combine(srv.Root, "pub", "new")))
        ' The path and file chosen here reach sites.xml when Close saves.
        Assert.Equal({"/", "news.xml"}, {GetMySites().Sites(0).RemotePath, GetMySites().Sites(0).FeedFile})
    End Sub

    <Fact>
    Public Sub TheClientListsMakesFoldersAndMovesFiles()
        Dim c As New FTPclient("127.0.0.1", srv.FtpPort) With {.Username = "user", .Password = "pass"}
        File.WriteAllText(Path.Combine(Temp, "up.xml"), "<rss/>")
        Assert.True(c.FtpCreateDirectory("/pub"))
        c.Upload(Path.Combine(Temp, "up.xml"), "/pub/feed.xml")
        Assert.Equal({"pub"}, c.ListDirectoryDetail("/").Select(Function(i) i.Filename))
        ' GetFileName drops any folder part that NLST may put in front of the name.
        Assert.Equal({"feed.xml"}, c.ListDirectory("/pub").Select(Function(n) Path.GetFileName(n)))
        c.Download("/pub/feed.xml", Path.Combine(Temp, "down.xml"))
        Assert.Equal("<rss/>", File.ReadAllText(Path.Combine(Temp, "down.xml")))
    End Sub

    <Fact>
    Public Sub TheSiteListRoundTripsAndReadsLooseValues()
        Dim file As String = Path.Combine(Temp, "sites.xml")
        Dim sites As New dbSites
        ' The password holds a non-ASCII letter and a colon, and it is stored Base64-encoded
        ' through dbStrEncode64. Site B keeps NewSite's defaults: an empty password, not passive,
        ' port 21 and an empty cache.
        sites.Sites.Add(New dbSite With {.Name = "A", .Pass = "pä:ss", .Passive = True, .RemotePort = 2121, .FileCache = New List(Of String) From {"a.xml", "b.xml"}})
        sites.NewSite("B")
        sites.SaveThis(file)
        Assert.Contains("<password>" & dbStrEncode64("pä:ss") & "</password>", IO.File.ReadAllText(file))
        Dim back = New dbSites(file).Sites
        Assert.Equal({"pä:ss", ""}, back.Select(Function(s) s.Pass))
        Assert.Equal({True, False}, back.Select(Function(s) s.Passive))
        Assert.Equal({2121, 21}, back.Select(Function(s) s.RemotePort))
        Assert.Equal({"a.xml", "b.xml"}, back(0).FileCache)
        Assert.Empty(back(1).FileCache)

        ' For loose values, a port that is not a number reads back as 21, "YES" reads as true and
        ' "no" reads as false.
        IO.File.WriteAllText(file, "<sites><site><name>C</name><port>x</port><passive>YES</passive><ipv6>no</ipv6></site></sites>")
        Dim c As dbSite = New dbSites(file).Sites.Single
        Assert.Equal(21, c.RemotePort)
        Assert.True(c.Passive)
        Assert.False(c.IPv6)
        ' Clone gives the copy its own FileCache, so adding to it leaves the original empty.
        Dim copy As dbSite = CType(c.Clone, dbSite)
        copy.FileCache.Add("x")
        Assert.Empty(c.FileCache)
    End Sub

    <Fact>
    Public Sub ListingsGiveFileNamesInUnixAndDosLayout()
        ' UnixLine takes everything after the time, or after the year as on the next line, so
        ' spaces in a name are kept.
        Assert.Equal("my file.xml", New FTPfileInfo("-rw-r--r--   1 user  group   1234 Mar  5 10:20 my file.xml").Filename)
        Assert.Equal("pub", New FTPfileInfo("drwxr-xr-x   2 root     root         4096 Dec 15  2025 pub").Filename)
        ' DosLine takes the name after either <DIR> or a size.
        Assert.Equal("docs", New FTPfileInfo("03-05-24  10:20AM       <DIR>          docs").Filename)
        Assert.Equal("a b.txt", New FTPfileInfo("03-05-24  10:20AM             1234 a b.txt").Filename)
    End Sub

    <Fact>
    Public Sub AServerErrorReachesTheCaller()
        Dim c As New FTPclient("127.0.0.1", srv.FtpPort) With {.Username = "user", .Password = "pass"}
        ' Download buffers the whole reply before writing, so a failed transfer leaves no local
        ' file.
        Assert.Throws(Of Net.WebException)(Sub() c.Download("/missing.xml", Path.Combine(Temp, "x.xml")))
        Assert.False(File.Exists(Path.Combine(Temp, "x.xml")))
        c.Password = "bad"
        ' Wrong credentials also reach the caller as a WebException.
        Assert.Throws(Of Net.WebException)(Sub() c.ListDirectory("/"))
    End Sub

End Class
