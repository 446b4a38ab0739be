''' <summary>
''' Holds one item's fields behind properties over public fields. The XmlNode constructor walks the
''' element's children, matching names case-insensitively: title, author, link, description,
''' pubDate, guid and category fill their fields, with category's text going to Category and the
''' value of its first attribute, whatever its name, to CategoryDomain; every other child is kept as
''' an rssTag in UnhandledTags. That list is created only when the first such child appears, and the
''' other constructor never sets it. Date.Parse throws on pubDate text it cannot read. SaveFeed
''' writes items back through InjectItem.
''' </summary>
Public Class rssItem

    Public mTitle As String
    Public mAuthor As String
    Public mLink As String
    Public mDescription As String
    Public mPubDate As DateTime
    Public mGUID As rssTag
    Public mCategory As String
    Public mCategoryDomain As String
    Public mUnhandledTags As List(Of rssTag)


    Public Sub New(ByVal iTitle As String, ByVal iAuthor As String, _
               ByVal iLink As String, ByVal iDesc As String, _
               ByVal iPubDate As DateTime, _
               ByVal iGUID As rssTag)
        Title = iTitle : Author = iAuthor : Link = iLink
        Description = iDesc : PubDate = iPubDate
        GUID = iGUID
    End Sub

    Public Property Title() As String
        Get
            Return mTitle
        End Get
        Set(ByVal value As String)
            mTitle = value
        End Set
    End Property

    Public Property Author() As String
        Get
            Return mAuthor
        End Get
        Set(ByVal value As String)
            mAuthor = value
        End Set
    End Property
    Public Property Link() As String
        Get
            Return mLink
        End Get
        Set(ByVal value As String)
            mLink = value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return mDescription
        End Get
        Set(ByVal value As String)
            mDescription = value
        End Set
    End Property
    Public Property PubDate() As DateTime
        Get
            Return mPubDate
        End Get
        Set(ByVal value As DateTime)
            mPubDate = value
        End Set
    End Property
    Public Property GUID() As rssTag
        Get
            Return mGUID
        End Get
        Set(ByVal value As rssTag)
            mGUID = value
        End Set
    End Property
    Public Property Category() As String
        Get
            Return mCategory
        End Get
        Set(ByVal value As String)
            mCategory = value
        End Set
    End Property
    Public Property CategoryDomain() As String
        Get
            Return mCategoryDomain
        End Get
        Set(ByVal value As String)
            mCategoryDomain = value
        End Set
    End Property
    Public ReadOnly Property UnhandledTags() As List(Of rssTag)
        Get
            Return mUnhandledTags
        End Get
    End Property

    Public Sub New(ByVal iNode As Xml.XmlNode)
        Dim t As rssTag

        For Each newNode As Xml.XmlNode In iNode.ChildNodes
            t = New rssTag(newNode)

            Select Case (newNode.Name.ToUpper)

                Case "TITLE" : Title = newNode.InnerText
                Case "AUTHOR" : Author = newNode.InnerText
                Case "LINK" : mLink = newNode.InnerText
                Case "DESCRIPTION" : mDescription = newNode.InnerText
                Case "PUBDATE" : mPubDate = Date.Parse(newNode.InnerText)
                Case "GUID" : mGUID = New rssTag(newNode)
                Case "CATEGORY"
                    mCategory = newNode.InnerText
                    If Not IsNothing(newNode.Attributes) And newNode.Attributes.Count > 0 Then
                        mCategoryDomain = newNode.Attributes(0).Value
                    End If
                Case Else
                    If IsNothing(mUnhandledTags) Then mUnhandledTags = New List(Of rssTag)
                    mUnhandledTags.Add(t)
            End Select
        Next
    End Sub

End Class
