''' <summary>
''' Holds one channel as a value type, so copies do not share field changes but do share the Items
''' list. The constructor starts Items empty; Image and UnhandledTags stay unset until the loader
''' fills them.
''' </summary>
Public Structure rssChannel
    Public Title As String
    Public Author As String
    Public Link As String
    Public Description As String
    Public PubDate As DateTime
    Public GUID As rssTag
    Public Items As List(Of rssItem)
    Public Image As rssImage
    Public UnhandledTags As List(Of rssTag)

    Public Sub New(ByVal iTitle As String, ByVal iAuthor As String, _
                   ByVal iLink As String, ByVal iDesc As String, _
                   ByVal iPubDate As DateTime, _
                   ByVal iGUID As rssTag)
        Title = iTitle : Author = iAuthor : Link = iLink
        Description = iDesc : PubDate = iPubDate
        GUID = iGUID
        Items = New List(Of rssItem)
    End Sub

End Structure
