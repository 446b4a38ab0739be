Imports System.Xml

''' <summary>
''' Holds a feed as a list of channels and carries it between an RSS 2.0 file and memory. The
''' filename constructor fills the list from the file or from the new-feed dialog, SaveFeed rebuilds
''' the whole file from the list, and each Inject method appends one part of the XML to a parent
''' node.
''' </summary>
Public Class rssFeed

    ''' <summary>
    ''' The feed-level Title, Author, Link, Description and PubDate are neither read by the loader
    ''' nor written by SaveFeed; everything in the file goes through Channels.
    ''' </summary>
    Private mTitle As String = ""
    Public Property Title() As String
        Get
            Return mTitle
        End Get
        Set(ByVal value As String)
            mTitle = value
        End Set
    End Property
    Private mAuthor As String = ""
    Public Property Author() As String
        Get
            Return mAuthor
        End Get
        Set(ByVal value As String)
            mAuthor = value
        End Set
    End Property
    Private mLink As String = ""
    Public Property Link() As String
        Get
            Return mLink
        End Get
        Set(ByVal value As String)
            mLink = value
        End Set
    End Property
    Private mDescription As String = ""
    Public Property Description() As String
        Get
            Return mDescription
        End Get
        Set(ByVal value As String)
            mDescription = value
        End Set
    End Property
    Private mPubDate As String = ""
    Public Property PubDate() As String
        Get
            Return mPubDate
        End Get
        Set(ByVal value As String)
            mPubDate = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the live list, so what callers add or remove is what SaveFeed writes. rssChannel is
    ''' a structure, so Channels(0) yields a copy: setting its Title stores nothing until the copy
    ''' is assigned back, but its Items list is shared.
    ''' </summary>
    Private mChannels As New List(Of rssChannel)
    Public ReadOnly Property Channels() As List(Of rssChannel)
        Get
            Return mChannels
        End Get
    End Property

    ''' <summary>
    ''' Empty until a file loads, the new-feed dialog is accepted, or a save succeeds; SaveFeed
    ''' falls back to it when given no name.
    ''' </summary>
    Private mFilename As String = ""
    Public ReadOnly Property Filename() As String
        Get
            Return mFilename
        End Get
    End Property

    Private Sub InitFeed()
        mTitle = ""
        mAuthor = ""
        mLink = ""
        mDescription = ""
        ' mPubDate is a String, so the current time is kept as text in the current culture's date
        ' format.
        mPubDate = Now()
        mChannels = New List(Of rssChannel)
        mFilename = ""
    End Sub

    Public Sub New()
        InitFeed()
    End Sub

    ''' <summary>
    ''' Loads the file into Channels, or, when the file is missing, offers to build a one-channel
    ''' feed from the dialog that later saves under this name. A cancelled prompt or dialog leaves
    ''' the feed empty with no filename. Errors are caught below, so construction always completes,
    ''' possibly with only the channels read before the failure.
    ''' </summary>
    Public Sub New(ByVal filename As String)
        Dim doc As New XmlDocument
        Dim parent As XmlNode
        Dim nLevel As String = ""
        Dim newChannel As dlgNewFeed
        Dim newRss As rssChannel
        Dim node As XmlNode
        Dim guid As rssTag
        Dim t As Integer = 0

        Try
            InitFeed()
            ' first check if the file exists, if not, create a new one
            If Not IO.File.Exists(filename) Then
                If MessageBox.Show("Unable to locate: " & filename & vbNewLine & _
                                "please fill out new details for this feed on the next " & _
                                "screen...", "Load Feed", MessageBoxButtons.OKCancel, _
                                MessageBoxIcon.Question) = DialogResult.Cancel Then Exit Sub

                mChannels.Clear()
                newChannel = New dlgNewFeed
                If newChannel.ShowDialog = DialogResult.OK Then
                    newRss = New rssChannel
                    With newChannel
                        newRss.Title = .tbTitle.Text
                        newRss.Author = .tbAuthor.Text
                        newRss.Description = .tbDescription.Text
                        newRss.Link = .tbLink.Text
                        newRss.PubDate = .dtPubDate.Value
                        newRss.Items = New List(Of rssItem)
                        guid = New rssTag
                        guid.Name = "guid"
                        guid.InnerValue = .tbGUID.Text
                        guid.Attributes = New List(Of rssAttribute)
                        ' CStr of a Boolean gives True or False, lowered here. The attribute name
                        ' is not kept on save: InjectGuid writes the first attribute's value under
                        ' isPermaLink.
                        guid.Attributes.Add(New rssAttribute("isPerma", _
                                                             CStr(.checkPerma.Checked).ToLower))
                        newRss.GUID = guid
                        mChannels.Add(newRss)
                    End With
                    MessageBox.Show("Your channel has been created, you can now " & _
                                    "add new news articles.", "New Feed", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                    mFilename = filename
                    Exit Sub
                End If
                ' a new feed that was cancelled is not loaded from the missing file
                Exit Sub
            End If

            ' Load throws on unreadable or malformed XML; the Catch reports it and Channels stays
            ' empty.
            doc.Load(filename)
            ' save the loc
            mFilename = filename
            ' set root & loader
            parent = doc.DocumentElement
            ' Every child of the root must be named channel; any other child, a comment node
            ' included since its name is #comment, throws and ends the load, keeping the channels
            ' already added.
            For Each node In parent.ChildNodes
                If node.Name <> "channel" Then Throw New XmlException("RSS : Invalid File")
                newRss = New rssChannel
                newRss.Items = New List(Of rssItem)
                t = 0
                For Each newNode As Xml.XmlNode In node.ChildNodes
                    Dim thisTag As New rssTag(newNode)
                    ' set the current location for debug if a wobbly occurs
                    nLevel = "tag[" & t & "]"
                    t += 1
                    Select Case newNode.Name.ToUpper

                        Case "TITLE" : newRss.Title = newNode.InnerText
                        Case "AUTHOR" : newRss.Author = newNode.InnerText
                        Case "LINK" : newRss.Link = newNode.InnerText
                        Case "DESCRIPTION" : newRss.Description = newNode.InnerText
                        ' A parse failure throws, and the whole channel is lost because it is only
                        ' added after its last child.
                        Case "PUBDATE" : newRss.PubDate = DateTime.Parse(newNode.InnerText)

                        Case "IMAGE" : newRss.Image = ReadImage(newNode)

                        Case "ITEM"
                            If IsNothing(newRss.Items) Then newRss.Items = New List(Of rssItem)
                            newRss.Items.Add(New rssItem(newNode))

                        ' A channel guid has no case here, so it lands in UnhandledTags and GUID
                        ' stays Nothing; on save InjectGuid then writes nothing and the guid
                        ' returns through InjectElements instead.
                        Case Else
                            If IsNothing(newRss.UnhandledTags) Then newRss.UnhandledTags = New List(Of rssTag)
                            newRss.UnhandledTags.Add(thisTag)
                    End Select
                Next
                mChannels.Add(newRss)
            Next

        Catch ex As Exception
            ' nLevel still holds the last child position started, so a root-level error may report
            ' a position from the previous channel, or an empty one.
            ShowError(ex, "rssFeed:Loader:" & nLevel)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the known image children case-insensitively and ignores the rest. CInt throws on width
    ''' or height text that is not a number, and that exception reaches the constructor's Catch,
    ''' ending the load.
    ''' </summary>
    Private Function ReadImage(ByVal node As Xml.XmlNode) As rssImage
        Dim newImage As New rssImage
        Dim thisTag As String
        For Each nRow As Xml.XmlNode In node.ChildNodes
            thisTag = nRow.Name.ToUpper
            ' load the image object
            If thisTag = "TITLE" Then
                newImage.Title = nRow.InnerText
            ElseIf thisTag = "DESCRIPTION" Then
                newImage.Description = nRow.InnerText
            ElseIf thisTag = "LINK" Then
                newImage.Link = nRow.InnerText
            ElseIf thisTag = "URL" Then
                newImage.URL = nRow.InnerText
            ElseIf thisTag = "WIDTH" Then
                newImage.Width = CInt(nRow.InnerText)
            ElseIf thisTag = "HEIGHT" Then
                newImage.Height = CInt(nRow.InnerText)
            End If
        Next
        Return newImage
    End Function
    ''' <summary>
    ''' Rebuilds the document on each call: declaration, an rss root with version 2.0, then one
    ''' channel element per entry in list order, each with its children in a fixed order rather than
    ''' the order they were read. Filename changes only after Save succeeds, so a failed save to a
    ''' new name keeps the old one.
    ''' </summary>
    Public Sub SaveFeed(Optional ByVal filename As String = "")
        Dim doc As New XmlDocument
        Dim dec As XmlDeclaration
        Dim node As XmlNode
        Dim att As XmlAttribute

        Try
            dec = doc.CreateXmlDeclaration("1.0", "UTF-8", String.Empty)
            doc.AppendChild(dec)
            ' set root element
            node = doc.CreateElement("rss")
            ' set version
            att = doc.CreateAttribute("version")
            att.Value = "2.0"
            node.Attributes.Append(att)
            ' recursively add each channel
            For Each r As rssChannel In mChannels
                ' for now, play safe and write back in the same order
                With r
                    Dim rNode As XmlNode
                    rNode = doc.CreateElement("channel")

                    ' add the essentials
                    InjectTag(doc, rNode, "title", r.Title)
                    InjectTag(doc, rNode, "author", r.Author)
                    InjectTag(doc, rNode, "description", r.Description)
                    InjectTag(doc, rNode, "link", r.Link)
                    InjectGuid(doc, rNode, r.GUID)
                    InjectTag(doc, rNode, "pubDate", r.PubDate.ToUniversalTime.ToString("r"))
                    InjectImage(doc, rNode, r.Image)
                    ' Kept tags follow the fixed ones, so a tag that stood before title in the
                    ' source now comes after the image.
                    InjectElements(doc, rNode, r.UnhandledTags)

                    ' wind in the items
                    For Each i As rssItem In r.Items
                        InjectItem(doc, rNode, i)
                    Next
                    node.AppendChild(rNode)
                End With
            Next

            doc.AppendChild(node)
            If filename = "" Then filename = mFilename
            doc.Save(filename)
            mFilename = filename

        Catch ex As Exception
            ShowError(ex, "Save Feed")
        End Try
    End Sub
    ''' <summary>
    ''' Writes a guid element only when a tag is given. Only the first attribute is used, whatever
    ''' its name, and isPermaLink is true only when its value equals true ignoring case: True gives
    ''' true, yes gives false.
    ''' </summary>
    Public Sub InjectGuid(ByVal doc As XmlDocument, ByVal parent As XmlNode, ByVal tag As rssTag)
        Dim node As XmlNode
        Dim newAttrib As XmlAttribute
        Dim thisAttrib As rssAttribute

        node = doc.CreateElement("guid")
        If Not IsNothing(tag) Then
            node.InnerText = tag.InnerValue
            If Not IsNothing(tag.Attributes) Then
                If tag.Attributes.Count > 0 Then
                    newAttrib = doc.CreateAttribute("isPermaLink")
                    thisAttrib = tag.Attributes(0)
                    newAttrib.Value = CStr(thisAttrib.Value.ToLower = "true").ToLower
                    node.Attributes.Append(newAttrib)
                End If
            End If

            parent.AppendChild(node)
        End If

    End Sub

    ''' <summary>
    ''' pubDate is always written, so an item read without one gets its default date. Category is
    ''' skipped when Nothing or empty, since VB compares Nothing equal to an empty string, and
    ''' carries domain only when CategoryDomain is non-empty.
    ''' </summary>
    Public Sub InjectItem(ByVal doc As XmlDocument, ByVal parent As XmlNode, ByVal item As rssItem)
        Dim node As XmlNode
        ' create the new item
        node = doc.CreateElement("item")
        ' inject the inner tags
        InjectTag(doc, node, "title", item.Title)
        InjectTag(doc, node, "author", item.Author)
        InjectTag(doc, node, "description", item.Description)
        InjectTag(doc, node, "link", item.Link)
        InjectGuid(doc, node, item.GUID)
        InjectTag(doc, node, "pubDate", item.PubDate.ToUniversalTime.ToString("r"))
        If item.Category <> "" Then
            Dim category As New rssTag With {.Name = "category", .InnerValue = item.Category, .Attributes = New List(Of rssAttribute)}
            If item.CategoryDomain <> "" Then category.Attributes.Add(New rssAttribute("domain", item.CategoryDomain))
            InjectElement(doc, node, category)
        End If
        InjectElements(doc, node, item.UnhandledTags)

        ' bind the node
        parent.AppendChild(node)
    End Sub
    ''' <summary>
    ''' Writes back the channel's image, if it has one, with the parts it was read with.
    ''' </summary>
    Private Sub InjectImage(ByVal doc As XmlDocument, ByVal parent As XmlNode, ByVal image As rssImage)
        ' Everything hinges on URL: without it no image element is written, even if other parts
        ' are set.
        If IsNothing(image.URL) Then Exit Sub
        Dim node As XmlNode = doc.CreateElement("image")
        InjectTag(doc, node, "url", image.URL)
        If Not IsNothing(image.Title) Then InjectTag(doc, node, "title", image.Title)
        If Not IsNothing(image.Link) Then InjectTag(doc, node, "link", image.Link)
        ' The integer is converted to text for InjectTag, so a width of 88 is written as 88; zero
        ' or less leaves the tag out.
        If image.Width > 0 Then InjectTag(doc, node, "width", image.Width)
        If image.Height > 0 Then InjectTag(doc, node, "height", image.Height)
        If Not IsNothing(image.Description) Then InjectTag(doc, node, "description", image.Description)
        parent.AppendChild(node)
    End Sub
    ''' <summary>
    ''' Always appends, so an empty value still yields an empty element, such as an empty author on
    ''' an item that has none.
    ''' </summary>
    Public Sub InjectTag(ByVal doc As XmlDocument, _
                       ByVal parent As XmlNode, _
                       ByVal tagName As String, _
                       ByVal tagVal As String)
        Dim node As XmlNode
        node = doc.CreateElement(tagName)
        node.InnerText = tagVal
        parent.AppendChild(node)
    End Sub
    ''' <summary>
    ''' Attributes must be a list; tags from rssTag's XmlNode constructor always have one. Nested
    ''' children come back only as plain text, since InnerValue holds the node's InnerText.
    ''' </summary>
    Public Sub InjectElement(ByVal doc As XmlDocument, _
                             ByVal parent As XmlNode, _
                             ByVal tag As rssTag)
        Dim node As XmlNode
        Dim attr As rssAttribute

        node = doc.CreateElement(tag.Name)
        node.InnerText = tag.InnerValue

        For Each attr In tag.Attributes
            InjectAttribute(doc, node, attr)
        Next

        parent.AppendChild(node)

    End Sub

    ''' <summary>
    ''' Writes back the tags the loader kept without handling them, if there are any.
    ''' </summary>
    Private Sub InjectElements(ByVal doc As XmlDocument, ByVal parent As XmlNode, ByVal tags As List(Of rssTag))
        If IsNothing(tags) Then Exit Sub
        For Each tag As rssTag In tags
            InjectElement(doc, parent, tag)
        Next
    End Sub

    ''' <summary>
    ''' Appending an attribute whose name is already on the element replaces the existing one rather
    ''' than adding a second.
    ''' </summary>
    Public Sub InjectAttribute(ByVal doc As XmlDocument, _
                                ByVal parent As XmlNode, _
                                ByVal attribute As rssAttribute)
        Dim node As XmlAttribute
        node = doc.CreateAttribute(attribute.Name)
        node.Value = attribute.Value
        parent.Attributes.Append(node)
    End Sub
End Class
