Imports System.IO

Public Class MainWindowTests
    Inherits Harness

    ''' <summary>
    ''' The title Channel Properties shows for the selected channel.
    ''' </summary>
    Private Function PropertiesTitle() As String
        ' The title is caught by the closure. The dialog is closed rather than confirmed, so
        ' nothing changes.
        Dim title As String = Nothing
        Answer(Sub(f)
                   title = Find(f, "tbTitle").Text
                   f.Close()
               End Sub)
        m.butProperties.PerformClick()
        Return title
    End Function

    <Fact>
    Public Sub NewFeedHasOneChannelAndAnArticleCanBeAdded()
        Dim shown As String = Nothing
        Answer(Sub(f)
                   Find(f, "tbTitle").Text = "Daily News"
                   CType(Find(f, "dtPubDate"), DateTimePicker).Value = New Date(2024, 3, 5, 15, 20, 30)
                   shown = Find(f, "dtPubDate").Text
                   Press(f, "butOK")
               End Sub)
        m.menuNewFeed.PerformClick()
        Pump()
        ' The date picker's text must show the time down to the seconds.
        Assert.EndsWith("15:20:30", shown)
        Assert.Equal({"Daily News"}, m.cbFeed.Items.Cast(Of String))
        ' Clearing the flag shows that adding an article marks the feed unsaved on its own.
        m.HasChanged = False
        m.menuNewItem.PerformClick()
        Pump()
        Assert.Equal(1, m.dgItems.RowCount)
        Assert.Equal("(untitled)", m.tbTitle.Text)
        Assert.Equal("Unsaved!", m.ToolStripSaved.Text)
        Assert.EndsWith("*]", m.Text)
    End Sub

    <Fact>
    Public Sub EditedFieldsAreSavedAndReadBack()
        NewFeed()
        m.butNewItem.PerformClick()
        Pump()
        m.tbTitle.Text = "First"
        m.tbDescription.Text = "Body <b>text</b>"
        m.tbLink.Text = "http://example.org/1"
        m.tbAuthor.Text = "Bob"
        m.tbCategory.Text = "News"
        m.tbGUID.Text = "id-1"
        m.dtPubDate.Value = New Date(2024, 3, 5, 15, 20, 30)
        Assert.EndsWith("15:20:30", m.dtPubDate.Text)
        ' Toggling the check box is what writes isPermaLink="true" into the saved guid.
        Click(m.checkPerma)
        ' A keystroke in a field is what marks an edit as a change, as the test of unsaved changes
        ' further down shows.
        Key(m.tbTitle)
        Dim file As String = Path.Combine(Temp, "news.xml")
        ' The feed has no file yet, so Save asks for one.
        Answer(Choose(file))
        m.butSave.PerformClick()
        Pump()
        Assert.False(m.HasChanged)
        Assert.Equal("Saved.", m.ToolStripSaved.Text)

        Dim back As New rssFeed(file)
        Dim i As rssItem = back.Channels(0).Items(0)
        Assert.Equal({"First", "Body <b>text</b>", "http://example.org/1", "Bob", "id-1"}, {i.Title, i.Description, i.Link, i.Author, i.GUID.InnerValue})
        Assert.Equal("true", i.GUID.Attributes(0).Value)
        Assert.Equal(New Date(2024, 3, 5, 15, 20, 30), i.PubDate)
        Assert.Equal("Daily News", back.Channels(0).Title)

        ' Save goes on to the same file without asking.
        m.tbTitle.Text = "First, again"
        Key(m.tbTitle)
        Pump()
        ' No answer is queued here, so a dialog opening now would block the test. Save must write
        ' to the known file without asking.
        m.menuSaveFeed.PerformClick()
        Assert.Equal("First, again", New rssFeed(file).Channels(0).Items(0).Title)
    End Sub

    <Fact>
    Public Sub AFileOpensWithItsChannelsArticlesAndUnhandledTags()
        Dim file As String = Path.Combine(Temp, "two.xml")
        ' The first channel has an unhandled language tag and an image, plus two articles with
        ' comments tags. The second channel has no articles.
        IO.File.WriteAllText(file, "<?xml version=""1.0""?><!-- news --><rss version=""2.0""><channel><title>One</title><language>en</language>" &
            "<image><url>http://i.example/a.png</url><title>Logo</title><width>88</width></image>" &
            "<item><title>A</title><description>da</description><category domain=""http://d.example"">News</category><guid isPermaLink=""false"">g</guid><pubDate>Tue, 05 Mar 2024 10:20:30 GMT</pubDate><comments>c1</comments></item>" &
            "<item><title>B</title><comments>c2</comments></item></channel>" &
            "<channel><title>Two</title></channel></rss>")
        ' The Open dialog's Browse button opens a file dialog, which Choose answers.
        Answer(Sub(f) Press(f, "butBrowse"), Choose(file))
        m.menuOpenFeed.PerformClick()
        Pump()
        Assert.Equal({"One", "Two"}, m.cbFeed.Items.Cast(Of String))
        Assert.Equal(2, m.dgItems.RowCount)
        Assert.Equal("A", m.tbTitle.Text)
        Assert.Equal({"News", "http://d.example"}, {m.tbCategory.Text, m.tbDomain.Text})
        ' Tags the program does not edit are listed as "name = value".
        Assert.Equal({"comments = c1"}, m.lbUnhandled.Items.Cast(Of String))
        m.dgItems.Rows(1).Selected = True
        ' The pump lets the selection change load the second row into the fields.
        Pump(100)
        Assert.Equal("B", m.tbTitle.Text)
        Assert.Equal({"comments = c2"}, m.lbUnhandled.Items.Cast(Of String))
        ' Opening and moving between articles leave the feed unchanged.
        Assert.False(m.HasChanged)

        ' A channel with no articles shows, takes a new one and saves.
        m.cbFeed.SelectedIndex = 1
        Pump()
        Assert.Equal(0, m.dgItems.RowCount)
        Assert.Equal("Two", PropertiesTitle())
        m.menuNewItem.PerformClick()
        ' The file is known from Open, so Save writes to it without asking.
        m.butSave.PerformClick()
        Dim back As New rssFeed(file)
        Assert.Single(back.Channels(1).Items)

        ' What Open read and nothing edited is written back as it was.
        Dim a As rssItem = back.Channels(0).Items(0)
        Assert.Equal({"News", "http://d.example"}, {a.Category, a.CategoryDomain})
        Assert.Equal({"comments", "c1"}, {a.UnhandledTags.Single.Name, a.UnhandledTags.Single.InnerValue})
        Assert.Equal({"language", "en"}, {back.Channels(0).UnhandledTags.Single.Name, back.Channels(0).UnhandledTags.Single.InnerValue})
        Assert.Equal({"http://i.example/a.png", "Logo", "88"}, {back.Channels(0).Image.URL, back.Channels(0).Image.Title, CStr(back.Channels(0).Image.Width)})
        Dim x As New Xml.XmlDocument
        x.Load(file)
        ' The guid's isPermaLink="false" is written back as it was read.
        Assert.Equal("false", x.SelectSingleNode("//item/guid/@isPermaLink").Value)
    End Sub

    <Fact>
    Public Sub AMissingFileOffersANewFeed()
        Dim missing As String = Path.Combine(Temp, "none.xml")
        ' Making an rssFeed for a missing path shows a message, then offers the new feed dialog,
        ' then shows a final message.
        Answer(Ok(), Sub(f)
                         Find(f, "tbTitle").Text = "Fresh"
                         Press(f, "butOK")
                     End Sub, Ok())
        Dim made As New rssFeed(missing)
        Assert.Equal({"Fresh"}, made.Channels.Select(Function(c) c.Title))
        ' The new feed keeps the missing path as its file name.
        Assert.Equal(missing, made.Filename)
    End Sub

    <Fact>
    Public Sub ANewChannelTakesTheTypedNameAndArticles()
        NewFeed()
        Pump()
        Answer(Sub(f)
                   Find(f, "TextBox1").Text = "Sport"
                   Press(f, "butOK")
               End Sub)
        ' This menu item opens the dialog whose text box names the new channel.
        m.ToolStripMenuItem4.PerformClick()
        Assert.Equal({"Daily News", "Sport"}, m.cbFeed.Items.Cast(Of String))
        m.cbFeed.SelectedIndex = 1
        m.butNewItem.PerformClick()
        Pump()
        Assert.Equal(1, m.dgItems.RowCount)
        ' The new article goes into the selected channel, which is the second.
        Assert.Single(Feed().Channels(1).Items)

        Assert.Equal("Sport", PropertiesTitle())
    End Sub

    <Fact>
    Public Sub DeleteArticleAsksAndRemovesTheSelectedOne()
        NewFeed()
        m.butNewItem.PerformClick()
        m.tbTitle.Text = "Keep"
        m.butNewItem.PerformClick()
        Pump()
        ' Cancel on the confirmation keeps both articles.
        Answer(Sub(f) Press(f, "Cancel"))
        m.menuDeleteItem.PerformClick()
        Assert.Equal(2, m.dgItems.RowCount)
        Answer(Ok())
        ' The toolbar button deletes just as the menu does. The second article is selected and is
        ' the one removed.
        m.butDeleteItem.PerformClick()
        Assert.Equal(1, m.dgItems.RowCount)
        Assert.Equal("Keep", Feed().Channels(0).Items.Single.Title)
    End Sub

    <Fact>
    Public Sub EveryChangeButLoadingAnArticleMarksTheFeedUnsaved()
        NewFeed()
        ' A new feed has no file yet.
        Assert.True(m.HasChanged)
        m.butNewItem.PerformClick()
        Pump()
        m.HasChanged = False
        ' Calling the handler directly stands in for loading an article, which must not mark a
        ' change.
        Handle(m, "dgItems_SelectionChanged", EventArgs.Empty)
        Assert.False(m.HasChanged)
        Key(m.tbDescription)
        Assert.True(m.HasChanged)
        m.HasChanged = False
        m.butNow.PerformClick()
        Assert.True(m.HasChanged)
        ' The Now button sets the article's date to the current time.
        Assert.InRange(Feed().Channels(0).Items(0).PubDate, Now.AddMinutes(-1), Now)
        m.HasChanged = False
        m.dtPubDate.Value = New Date(2024, 1, 2)
        Assert.True(m.HasChanged)
        m.HasChanged = False
        Focus(m.tbDescription)
        ' Even with nothing selected, inserting formatting counts as a change.
        m.BoldTextToolStripMenuItem.PerformClick()
        Assert.True(m.HasChanged)
        m.HasChanged = False
        Answer(Sub(f)
                   Find(f, "TextBox1").Text = "Sport"
                   Press(f, "butOK")
               End Sub)
        m.butAddChannel.PerformClick()
        Assert.True(m.HasChanged)
    End Sub

    <Fact>
    Public Sub ExitAsksFirst()
        ' Cancel on the exit question keeps the window open.
        Answer(Sub(f) Press(f, "Cancel"))
        m.menuExit.PerformClick()
        Assert.True(m.Visible)
        Answer(Ok())
        m.menuExit.PerformClick()
        Assert.False(m.Visible)
    End Sub

    <Fact>
    Public Sub ViewItemsToggleTheirParts()
        m.menuToolbar.PerformClick()
        m.menuStatusBar.PerformClick()
        m.menuTransferLog.PerformClick()
        ' Each item is toggled once from its default. The two word wrap items stay in step.
        m.menuWordWrapB.PerformClick()
        Assert.False(m.ToolStrip1.Visible)
        Assert.False(m.StatusStrip1.Visible)
        Assert.False(m.SplitContainer2.Panel2Collapsed)
        Assert.False(m.tbDescription.WordWrap)
        Assert.False(m.menuWordWrap.Checked)
        Answer(Ok())
        ' Preview mode shows a message and disables the editing fields.
        m.menuPreviewMode.PerformClick()
        Assert.True(m.menuPreviewModeB.Checked)
        Assert.False(m.tbTitle.Enabled)
    End Sub

End Class
