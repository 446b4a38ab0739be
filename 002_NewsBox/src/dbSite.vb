''' <summary>
''' One of My Sites: an FTP server and the feed file kept on it, as dbSites reads and writes it.
''' </summary>
Public Class dbSite
    Implements ICloneable

    Public Property Name As String = ""
    Public Property RemoteName As String = ""
    Public Property RemotePort As Integer = 21
    Public Property RemotePath As String = ""
    Public Property Description As String = ""
    Public Property User As String = ""
    Public Property Pass As String = ""
    Public Property Passive As Boolean
    Public Property IPv6 As Boolean
    Public Property FileCache As New List(Of String)
    Public Property Comments As String = ""
    Public Property FeedFile As String = ""
    Public Property WebLink As String = ""

    ''' <summary>
    ''' A copy of this site with a cache list of its own.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim c As dbSite = CType(MemberwiseClone(), dbSite)
        c.FileCache = New List(Of String)(FileCache)
        Return c
    End Function
End Class
