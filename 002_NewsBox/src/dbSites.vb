' Holds the list of FTP sites and reads and writes it as an XML file: a root element containing
' site elements, each with one child element per setting. The file-loading constructor fills the
' list from such a file. SaveThis writes the current list back in the same shape, using InjectTag
' for each value, so the constructor can reload a saved file. Passwords pass through dbStrEncode64
' on save and dbStrDecode64 on load, and cache entries nest as item elements.
Imports System
Imports System.Xml

Public Class dbSites
    ''' <summary>
    ''' Sites exposes this list directly, so callers can change or replace it, and SaveThis writes
    ''' whatever it holds at that moment.
    ''' </summary>
    Private mSites As New List(Of dbSite)
    ''' <summary>
    ''' Only a successful SaveThis sets this; the loading constructor leaves it empty.
    ''' </summary>
    Private mFilename As String = String.Empty

#Region "Properties"
    Property Sites() As List(Of dbSite)
        Get
            Return mSites
        End Get
        Set(ByVal value As List(Of dbSite))
            mSites = value
        End Set
    End Property

    ReadOnly Property Filename() As String
        Get
            Return mFilename
        End Get
    End Property

#End Region

    Sub New()
        mSites = New List(Of dbSite)
        mFilename = ""
    End Sub

    ''' <summary>
    ''' Any failure while loading or parsing goes to ShowError instead of being thrown, and sites
    ''' added before the failure stay in the list.
    ''' </summary>
    Sub New(ByVal iFile As String)
        Dim sXml As New XmlDocument
        Try
            sXml.Load(iFile)
            mSites.Clear()
            ' The document's first node is taken as the root; files written by SaveThis have no
            ' XML declaration, so this is the sites element.
            Dim sNode As XmlNode = sXml.FirstChild
            For Each mySite As XmlNode In sNode.ChildNodes()
                Dim mTemp As New dbSite
                ' Settings are matched by element name, so their order does not matter and unknown
                ' elements are ignored; a missing element leaves that property at its dbSite
                ' default.
                For Each mAttrib As XmlNode In mySite.ChildNodes
                    With mTemp
                        Select Case mAttrib.Name
                            Case "name"
                                .Name = mAttrib.InnerText
                            Case "server"
                                .RemoteName = mAttrib.InnerText
                            Case "port"
                                ' A non-numeric value falls back to 21, so "abc" gives 21 while
                                ' "2121" is kept.
                                .RemotePort = IIf(IsNumeric(mAttrib.InnerText), mAttrib.InnerText, 21)
                            Case "path"
                                .RemotePath = mAttrib.InnerText
                            Case "description"
                                .Description = mAttrib.InnerText
                            Case "user"
                                .User = mAttrib.InnerText
                            Case "password"
                                .Pass = dbStrDecode64(mAttrib.InnerText)
                            Case "passive"
                                ' The comparison ignores case: "Yes" or "TRUE" give True, and
                                ' anything else, such as "1", gives False.
                                .Passive = IIf(mAttrib.InnerText.ToLower = "yes" OrElse mAttrib.InnerText.ToLower = "true", True, False)
                            Case "ipv6"
                                .IPv6 = IIf(mAttrib.InnerText.ToLower = "yes" OrElse mAttrib.InnerText.ToLower = "true", True, False)
                            Case "cache"
                                .FileCache = ReadCache(mAttrib)
                            Case "comments"
                                .Comments = mAttrib.InnerText
                            Case "feed"
                                .FeedFile = mAttrib.InnerText
                            Case "link"
                                .WebLink = mAttrib.InnerText
                        End Select
                    End With
                Next
                mSites.Add(mTemp)
            Next
        Catch ex As Exception
            ShowError(ex, "LoadSites")
        End Try
    End Sub

    Private Function ReadCache(ByVal n As XmlNode) As List(Of String)
        Dim mTemp As New List(Of String)
        For Each s As XmlNode In n.ChildNodes
            mTemp.Add(s.InnerText)
        Next
        Return mTemp
    End Function

    Public Sub SaveThis(ByVal iFile As String)
        Dim sXml As New XmlDocument
        Dim sNode As XmlNode = sXml.CreateElement("sites")
        Try
            For Each s As dbSite In mSites
                Dim n As XmlNode = sXml.CreateElement("site")
                With s
                    InjectTag(sXml, n, "name", .Name)
                    InjectTag(sXml, n, "server", .RemoteName)
                    InjectTag(sXml, n, "port", .RemotePort)
                    InjectTag(sXml, n, "path", .RemotePath)
                    InjectTag(sXml, n, "description", .Description)
                    InjectTag(sXml, n, "user", .User)
                    InjectTag(sXml, n, "password", dbStrEncode64(.Pass))
                    ' Passed as a string, the Boolean becomes "True" or "False", which the
                    ' loader's lower-case check reads back.
                    InjectTag(sXml, n, "passive", .Passive)
                    InjectTag(sXml, n, "ipv6", .IPv6)
                    Dim m As XmlNode = sXml.CreateElement("cache")
                    For Each r As String In .FileCache
                        InjectTag(sXml, m, "item", r)
                    Next
                    InjectTag(sXml, n, "comments", .Comments)
                    InjectTag(sXml, n, "feed", .FeedFile)
                    InjectTag(sXml, n, "link", .WebLink)
                    n.AppendChild(m)
                End With
                sNode.AppendChild(n)
            Next
            sXml.AppendChild(sNode)
            sXml.Save(iFile)
            mFilename = iFile
        Catch ex As Exception
            ShowError(ex, "SaveSites")
        End Try
    End Sub

    Private Sub InjectTag(ByVal doc As XmlDocument, ByVal parent As XmlNode, ByVal tagName As String, ByVal tagValue As String)
        Dim m As XmlNode = doc.CreateElement(tagName)
        m.InnerText = tagValue
        parent.AppendChild(m)
    End Sub

    Public Sub NewSite(ByVal siteName As String)
        Try
            Dim mTemp As New dbSite
            mTemp.Name = siteName
            mSites.Add(mTemp)
        Catch ex As Exception
            ShowError(ex, "NewSite")
        End Try
    End Sub

End Class
