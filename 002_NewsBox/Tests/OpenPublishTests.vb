Imports System.IO

Public Class OpenPublishTests
    Inherits Harness

    ''' <summary>
    ''' Each test instance gets its own servers and folder. Dispose removes the local feed copy and
    ''' stops the servers before the base class cleans up.
    ''' </summary>
    Private ReadOnly srv As New Servers
    ''' <summary>
    ''' {0} is the channel title, so each write of the remote file can be told apart.
    ''' </summary>
    Private Const Rss As String = "<?xml version=""1.0""?><rss version=""2.0""><channel><title>{0}</title><item><title>A</title><pubDate>Tue, 05 Mar 2024 10:20:30 GMT</pubDate></item></channel></rss>"

    Public Overrides Sub Dispose()
        File.Delete(Path.Combine(App_Path(), "feed.xml"))
        srv.Dispose()
        MyBase.Dispose()
    End Sub

    Public Sub New()
        ' Any feed.xml left beside the program is deleted, so DownloadIfMissing first finds no
        ' local copy.
        File.Delete(Path.Combine(App_Path(), "feed.xml"))
    End Sub

    Private Sub Remote(ByVal title As String)
        Directory.CreateDirectory(Path.Combine(srv.Root, "pub"))
        File.WriteAllText(Path.Combine(srv.Root, "pub", "feed.xml"), String.Format(Rss, title))
    End Sub

    <Fact>
    Public Sub OpenBySiteFollowsEachUpdateTypeAndMakesItCurrent()
        srv.SaveSite("Local")
        Remote("First")
        Dim local As String = EnsureFileAccess("site://Local", dbUpdateType.DownloadIfMissing)
        Assert.Equal("First", New rssFeed(local).Channels(0).Title)
        Assert.Equal("Local", currentSite.Name)
        Remote("Second")
        ' The server now holds "Second". DownloadIfMissing and LocalCopy keep the local "First",
        ' and only DownloadAndOverwrite fetches "Second".
        Assert.Equal("First", New rssFeed(EnsureFileAccess("site://Local", dbUpdateType.DownloadIfMissing)).Channels(0).Title)
        Assert.Equal("First", New rssFeed(EnsureFileAccess("site://Local", dbUpdateType.LocalCopy)).Channels(0).Title)
        Assert.Equal("Second", New rssFeed(EnsureFileAccess("site://Local", dbUpdateType.DownloadAndOverwrite)).Channels(0).Title)
    End Sub

    <Fact>
    Public Sub OpenByWebAddressThroughTheDialog()
        Remote("Web")
        ' A non-null site is set first, to show that opening by web address clears it.
        currentSite = New dbSite
        Answer(Sub(f)
                   CType(Find(f, "tbURL"), ComboBox).Text = "http://127.0.0.1:" & srv.WebPort & "/pub/feed.xml"
                   CType(Find(f, "RadioButton1"), RadioButton).Checked = True
                   Press(f, "butOK")
               End Sub)
        m.menuOpenFeed.PerformClick()
        Pump()
        Assert.Equal({"Web"}, m.cbFeed.Items.Cast(Of String))
        Assert.Equal("A", m.tbTitle.Text)
        Assert.Null(currentSite)
        Assert.Equal("[no site]", m.tsSite.Text)
    End Sub

    <Fact>
    Public Sub AFeedMissingOnTheServerGivesNoCopyAndSaysWhy()
        srv.SaveSite("Local", "none.xml")
        Dim said As New List(Of String)
        Answer(Ok(said))
        ' The site points at none.xml, which the server lacks. The result is an empty path and a
        ' message, and the current site is cleared.
        Assert.Equal("", EnsureFileAccess("site://Local", dbUpdateType.DownloadAndOverwrite))
        Assert.StartsWith("Open Feed: Unable to open site://Local", said.Single)
        Assert.Null(currentSite)
    End Sub

    <Fact>
    Public Sub PublishUploadsTheEditedFeedToTheChosenSite()
        srv.SaveSite("Local")
        Remote("Old")
        Answer(Sub(f)
                   ' The dialog's answers pick the site choice and the first saved site, then set
                   ' the combo box to its third entry.
                   CType(Find(f, "RadioButton2"), RadioButton).Checked = True
                   Dim tv As TreeView = CType(Find(f, "tvSites"), TreeView)
                   tv.SelectedNode = tv.Nodes(0)
                   CType(Find(f, "ComboBox1"), ComboBox).SelectedIndex = 2
                   Press(f, "butOK")
               End Sub)
        m.menuOpenFeed.PerformClick()
        Pump()
        Assert.Equal("[Local]", m.tsSite.Text)
        Assert.True(m.PreviewInBrowserToolStripMenuItem.Enabled)
        m.tbTitle.Text = "Edited"
        Key(m.tbTitle)
        Pump()
        Dim said As New List(Of String)
        ' Publish opens a dialog whose own butPublish is pressed, and then a message reports the
        ' result.
        Answer(Sub(f) Press(f, "butPublish"), Ok(said))
        m.butPublish.PerformClick()
        Assert.StartsWith("Publish Feed", said.Single)
        Assert.Contains("published to Local", said.Single)
        ' The upload lands in Root/pub through FTP.
        Assert.Equal("Edited", New rssFeed(Path.Combine(srv.Root, "pub", "feed.xml")).Channels(0).Items(0).Title)
        ' Publishing clears the unsaved flag.
        Assert.False(m.HasChanged)
    End Sub

End Class

Public Class SettingsTests
    Inherits Harness

    <Fact>
    Public Sub TipsShowAtStartWhileTheSettingIsOnAndOptionsKeepsIt()
        Dim shown As New List(Of String)
        Answer(Sub(f)
                   shown.Add(f.Name)
                   ' Unchecking the tip dialog's box turns the start-up setting off.
                   CType(Find(f, "CheckBox1"), CheckBox).Checked = False
                   Press(f, "butClose")
               End Sub)
        ' The Harness turned tips off, so the setting is turned back on here just for this second
        ' window.
        SetMySetting("ShowTipsOnStartup", True)
        ' Using disposes the second window. The Harness's own window stays for the options part of
        ' the test.
        Using w As New frmMain
            w.Show()
            Pump()
        End Using
        Assert.Equal({"dlgTip"}, shown)
        Assert.False(CBool(GetMySetting("ShowTipsOnStartup", True)))

        Answer(Sub(f)
                   CType(Find(f, "checkTipsOnStartup"), CheckBox).Checked = True
                   ' The Options form's private timer handler runs before Save, so whatever it
                   ' works out from the check box is in place.
                   Handle(f, "Timer1_Tick", EventArgs.Empty)
                   Press(f, "butSave")
                   Press(f, "butClose")
               End Sub)
        m.OptionsToolStripMenuItem.PerformClick()
        Assert.True(CBool(GetMySetting("ShowTipsOnStartup", False)))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsInformation()
        Dim texts As New List(Of String)
        Answer(Sub(f)
                   texts.AddRange({f.Text, Find(f, "LabelProductName").Text, Find(f, "LabelVersion").Text})
                   f.Close()
               End Sub)
        m.menuAbout.PerformClick()
        ' These are the program's title, name and version as the About box shows them.
        Assert.Equal({"About NewsBox", "NewsBox", "Version 1.0.0.0"}, texts)
    End Sub
End Class
