Imports System
Imports System.Text

Public Module modPlaces
    Public currentSite As dbSite = Nothing

#Region "Base64 Encode Decode"
    Public Function dbStrEncode64(ByVal str As String) As String
        Dim encode() As Byte = UTF8Encoding.UTF8.GetBytes(str)
        Return Convert.ToBase64String(encode)
    End Function

    ''' <summary>
    ''' This is the inverse of dbStrEncode64. Input that is not Base64 throws a FormatException.
    ''' </summary>
    Public Function dbStrDecode64(ByVal str As String) As String
        Dim decode() As Byte = Convert.FromBase64String(str)
        Return UTF8Encoding.UTF8.GetString(decode, 0, decode.Length)
    End Function
#End Region

    Public Function GetMySites() As dbSites
        Dim mTemp As New dbSites
        ' The Replace collapses the doubled backslash when AppPath already ends with one.
        Dim xFile As String = (App_Path() & "\sites.xml").Replace("\\", "\")
        ' With no file, this returns an empty list with an empty Filename.
        If IO.File.Exists(xFile) Then mTemp = New dbSites(xFile)
        Return mTemp
    End Function

    ''' <summary>
    ''' The feed file's path on a site's server: its FeedFile in its RemotePath.
    ''' </summary>
    Public Function SiteFeedPath(ByVal site As dbSite) As String
        Return ("/" & site.RemotePath & "/" & site.FeedFile).Replace("//", "/").Replace("//", "/")
    End Function

    ''' <summary>
    ''' An FTP client for a site's server, logged in as the site's user.
    ''' </summary>
    Public Function SiteClient(ByVal site As dbSite) As Utilities.FTP.FTPclient
        Dim client As New Utilities.FTP.FTPclient(site.RemoteName, site.RemotePort)
        client.Username = site.User
        client.Password = site.Pass
        Return client
    End Function

    ''' <summary>
    ''' Returns the path of a local copy of the feed at location (a web address, or "site://name"
    ''' for one of My Sites), kept beside the program, or "" when none could be had. The update
    ''' type says whether an existing copy is used or fetched again; a local copy that is asked
    ''' for and missing is left to rssFeed, which offers a new feed. Opening from a site makes it
    ''' the current site.
    ''' </summary>
    Public Function EnsureFileAccess(ByVal location As String, ByVal updateType As dbUpdateType) As String
        Dim site As dbSite = Nothing
        Try
            Dim localFile As String
            If location.ToLower.StartsWith("site://") Then
                Dim siteName As String = location.Substring(7)
                site = GetMySites().Sites.Find(Function(s) s.Name = siteName)
                If IsNothing(site) Then Throw New ArgumentException("There is no site named """ & siteName & """.")
                localFile = IO.Path.Combine(App_Path(), site.FeedFile)
            Else
                localFile = IO.Path.Combine(App_Path(), IO.Path.GetFileName(New Uri(location).LocalPath))
            End If
            If updateType = dbUpdateType.DownloadAndOverwrite OrElse _
               (updateType = dbUpdateType.DownloadIfMissing AndAlso Not IO.File.Exists(localFile)) Then
                If IsNothing(site) Then
                    Using w As New Net.WebClient
                        IO.File.WriteAllBytes(localFile, w.DownloadData(location))
                    End Using
                Else
                    SiteClient(site).Download(SiteFeedPath(site), localFile)
                End If
            End If
            currentSite = site
            Return localFile
        Catch ex As Exception
            MessageBox.Show("Unable to open " & location & vbNewLine & ex.Message, "Open Feed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return ""
        End Try
    End Function

End Module
