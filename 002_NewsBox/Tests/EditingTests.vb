Imports System.IO

Public Class EditingTests
    Inherits Harness

    ''' <summary>
    ''' Every test starts with a new feed holding one article, with the first editor page showing
    ''' and the description filled in and focused. The Pump after the new article lets the window's
    ''' timer catch up before fields are set.
    ''' </summary>
    Public Sub New()
        NewFeed()
        m.butNewItem.PerformClick()
        Pump()
        m.ItemEditor.SelectedIndex = 0
        m.tbDescription.Text = "Hello World, hello world"
        ' The Edit menu and the spell check act on whichever field has focus, so focus is set
        ' before each test runs.
        Focus(m.tbDescription)
    End Sub

    Private Sub SelectText(ByVal start As Integer, ByVal length As Integer)
        m.tbDescription.Select(start, length)
    End Sub

    <Fact>
    Public Sub TheEditMenuActsOnTheFocusedField()
        ' Pumping lets the window's timer update the Edit menu for the focused box before Enabled
        ' is checked.
        Pump()
        Assert.True(m.menuSelectAll.Enabled)
        m.menuSelectAll.PerformClick()
        Assert.Equal(m.tbDescription.TextLength, m.tbDescription.SelectionLength)
        SelectText(0, 6)
        m.menuDelete.PerformClick()
        Assert.Equal("World, hello world", m.tbDescription.Text)
        ' The deletion reaches the feed's own article, not just the text box.
        Assert.Equal("World, hello world", Feed().Channels(0).Items(0).Description)
        ' The category box takes the Edit menu too.
        m.ItemEditor.SelectedIndex = 2
        m.tbCategory.Text = "News"
        Focus(m.tbCategory)
        m.menuSelectAll.PerformClick()
        ' "News" has four characters, so the whole box is selected.
        Assert.Equal(4, m.tbCategory.SelectionLength)
    End Sub

    <Fact>
    Public Sub LinksAndImagesLeaveOutEmptyAttributes()
        SelectText(0, 5)
        ' The dialog's answer is queued before the menu click, because the click blocks until the
        ' modal dialog closes.
        Answer(Sub(f)
                   Find(f, "tbAddress").Text = "http://example.org"
                   Find(f, "tbTarget").Text = "_blank"
                   Press(f, "butOK")
               End Sub)
        m.HyperlinkToolStripMenuItem.PerformClick()
        ' The selected "Hello" becomes the link text, and no empty attributes appear.
        Assert.StartsWith("<a href=""http://example.org"" target=""_blank"">Hello</a> World", m.tbDescription.Text)

        SelectText(0, 0)
        Answer(Sub(f)
                   Find(f, "tbEmail").Text = "ann@example.org"
                   Find(f, "tbDesc").Text = "Ann"
                   Find(f, "tbComment").Text = "Mail"
                   Press(f, "butOK")
               End Sub)
        m.EmailLinkToolStripMenuItem.PerformClick()
        ' With nothing selected, the description field becomes the link text and the comment fills
        ' both alt and title. The new tag goes in at the caret, ahead of the earlier link, so the
        ' text goes on with "<a".
        Assert.StartsWith("<a href=""mailto:ann@example.org"" alt=""Mail"" title=""Mail"">Ann</a><a", m.tbDescription.Text)

        SelectText(0, 0)
        Answer(Sub(f)
                   Find(f, "tbAddress").Text = "pic.png"
                   ' A width of 0 is left out of the tag, while the height of 20 is kept.
                   Find(f, "tbWidth").Text = "0"
                   Find(f, "tbHeight").Text = "20"
                   Press(f, "butOK")
               End Sub)
        m.ImageToolStripMenuItem.PerformClick()
        Assert.StartsWith("<img src=""pic.png"" height=""20"" /><a", m.tbDescription.Text)
    End Sub

    <Fact>
    Public Sub FormattingWrapsTheSelection()
        SelectText(6, 5)
        m.BoldTextToolStripMenuItem.PerformClick()
        Assert.Equal("Hello <b>World</b>, hello world", m.tbDescription.Text)
        SelectText(0, 5)
        m.Heading2ToolStripMenuItem.PerformClick()
        SelectText(0, 0)
        m.AlignCentreToolStripMenuItem.PerformClick()
        m.HorizontalLineToolStripMenuItem.PerformClick()
        ' Each insertion at position 0 goes before the one made earlier. The div is empty because
        ' nothing was selected when it was made.
        Assert.Equal("<div align=""center""></div><hr /><h2>Hello</h2> <b>World</b>, hello world", m.tbDescription.Text)
        SelectText(0, 0)
        Answer(Sub(f)
                   Find(f, "TextBox1").Text = "http://example.org/v.flv"
                   Press(f, "butOK")
               End Sub)
        m.AdobeFlashVideoToolStripMenuItem.PerformClick()
        Assert.StartsWith("<embed src=""http://example.org/v.flv"" type=""application/x-shockwave-flash""></embed>", m.tbDescription.Text)
    End Sub

    <Fact>
    Public Sub EncodeAndDecodeRoundTrip()
        ' The "£" shows that encoding also uses named entities beyond <, > and &.
        m.tbDescription.Text = "<p>Fish & chips £5</p>"
        ' Encode and Decode each end with a message box that must be closed.
        Answer(Ok())
        m.HTMLEncodeToolStripMenuItem.PerformClick()
        Assert.Equal("&lt;p&gt;Fish &amp; chips &pound;5&lt;/p&gt;", m.tbDescription.Text)
        Answer(Ok())
        m.HTMLDecodeToolStripMenuItem.PerformClick()
        Assert.Equal("<p>Fish & chips £5</p>", m.tbDescription.Text)
    End Sub

    <Fact>
    Public Sub TextFromFileInsertsTheChosenPartWithItsLineBreak()
        Dim file As String = Path.Combine(Temp, "note.txt")
        IO.File.WriteAllText(file, "one two" & vbLf & "three {x}")
        SelectText(0, 0)
        Answer(Choose(file), Sub(f)
                                 ' Characters 4 through 16 of "one two\nthree {x}" are "two\nthree
                                 ' {x}", which is 13 characters including the line break. They go
                                 ' in at the caret, before "Hello".
                                 CType(Find(f, "tbSelect"), RichTextBox).Select(4, 13)
                                 Press(f, "butOK")
                             End Sub)
        m.TextFromFileToolStripMenuItem.PerformClick()
        Assert.StartsWith("two" & vbLf & "three {x}Hello", m.tbDescription.Text)
    End Sub

    <Fact>
    Public Sub FindSelectsEachHitInTurnWithAndWithoutCase()
        Dim said As New List(Of String)
        Pump()
        m.menuFind.PerformClick()
        Pump()
        ' The Find window is modeless and owned by the main form, so the test works it directly
        ' instead of through Answer.
        Dim ff As frmFind = Application.OpenForms.OfType(Of frmFind).Single
        Assert.Same(m, ff.Owner)
        Find(ff, "TextBox1").Text = "world"
        SelectText(0, 0)
        Press(ff, "butNext")
        ' In "Hello World, hello world", a search that ignores case finds "World" at 6, then
        ' "world" at 19. The next search finds nothing and shows a message, and the one after that
        ' starts again at 6.
        Assert.Equal(6, m.tbDescription.SelectionStart)
        m.FindNext()
        Assert.Equal(19, m.tbDescription.SelectionStart)
        Answer(Ok(said))
        m.FindNext()
        Assert.Contains("No more", said.Single)
        m.FindNext()
        Assert.Equal(6, m.tbDescription.SelectionStart)

        ' With case on and the caret at 1, the "Hello" at 0 lies behind the caret and "hello" at
        ' 13 has a different case. So there is no hit, and a second message is shown.
        m.SearchCasing = True
        m.SearchString = "Hello"
        SelectText(1, 0)
        Pump()
        Answer(Ok(said))
        m.menuFindNext.PerformClick()
        Assert.Equal(2, said.Count)
    End Sub

    <Fact>
    Public Sub CheckSpellingCorrectsTheFocusedField()
        m.tbDescription.Text = "my colou"
        Focus(m.tbDescription)
        Pump()
        Answer(Sub(f) Press(f, "butChange"), Ok())
        m.butCheckSpelling.PerformClick()
        Assert.Equal("my colour", m.tbDescription.Text)
        ' A correction made by the spell check marks the feed as unsaved.
        Assert.True(m.HasChanged)
    End Sub

End Class
