Imports System
Imports System.Text

Public Module modPlaces
    Public currentSite As dbSite = Nothing

#Region "Base64 Encode Decode"
    Public Function dbStrEncode64(ByVal str As String) As String
        Dim encode() As Byte = UTF8Encoding.UTF8.GetBytes(str)
        Dim encodedstring As String = Convert.ToBase64String(encode)
        Return encodedstring
    End Function

    ''' <summary>
    ''' This is the inverse of dbStrEncode64. Input that is not Base64 throws a FormatException.
    ''' </summary>
    Public Function dbStrDecode64(ByVal str As String) As String
        Dim decode() As Byte = Convert.FromBase64String(str)
        Dim decodedstring As String = UTF8Encoding.UTF8.GetString(decode, 0, decode.Length)
        Return decodedstring
    End Function
#End Region

    Public Function GetMySites() As dbSites
        Dim mTemp As New dbSites
        ' The Replace collapses the doubled backslash when AppPath already ends with one.
        Dim xFile As String = (AppPath() & "\sites.xml").Replace("\\", "\")
        ' With no file, this returns an empty list with an empty Filename.
        If IO.File.Exists(xFile) Then mTemp = New dbSites(xFile)
        Return mTemp
    End Function

End Module
