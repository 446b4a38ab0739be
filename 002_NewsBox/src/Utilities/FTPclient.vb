Imports System.IO
Imports System.Net
Imports System.Text.RegularExpressions

Namespace Utilities.FTP

    ''' <summary>
    ''' A small FTP client over System.Net's FtpWebRequest: folder listings, new folders, and the
    ''' download and upload of one file. Server errors reach the caller as WebException.
    ''' </summary>
    Public Class FTPclient
        Private mHostname As String
        Private mPort As Integer

        Public Property Username As String = ""
        Public Property Password As String = ""

        Sub New(ByVal hostname As String, Optional ByVal port As Integer = 21)
            mHostname = hostname
            mPort = port
        End Sub

        Private Function GetRequest(ByVal path As String, ByVal method As String) As FtpWebRequest
            If Not path.StartsWith("/") Then path = "/" & path
            Dim r As FtpWebRequest = CType(WebRequest.Create("ftp://" & mHostname & ":" & mPort & path), FtpWebRequest)
            r.Credentials = New NetworkCredential(Username, Password)
            r.Method = method
            r.KeepAlive = False
            Return r
        End Function

        Private Function GetLines(ByVal path As String, ByVal method As String) As List(Of String)
            Dim lines As New List(Of String)
            Using resp As WebResponse = GetRequest(path, method).GetResponse()
                Using sr As New StreamReader(resp.GetResponseStream())
                    Do While sr.Peek >= 0
                        Dim line As String = sr.ReadLine()
                        If line.Trim <> "" Then lines.Add(line)
                    Loop
                End Using
            End Using
            Return lines
        End Function

        ''' <summary>
        ''' The names in a folder (NLST).
        ''' </summary>
        Public Function ListDirectory(ByVal path As String) As List(Of String)
            Return GetLines(path, WebRequestMethods.Ftp.ListDirectory)
        End Function

        ''' <summary>
        ''' The entries of a folder (LIST), in Unix or MS-DOS layout.
        ''' </summary>
        Public Function ListDirectoryDetail(ByVal path As String) As FTPdirectory
            Dim dir As New FTPdirectory
            For Each line As String In GetLines(path, WebRequestMethods.Ftp.ListDirectoryDetails)
                dir.Add(New FTPfileInfo(line))
            Next
            Return dir
        End Function

        Public Function FtpCreateDirectory(ByVal path As String) As Boolean
            GetRequest(path, WebRequestMethods.Ftp.MakeDirectory).GetResponse().Close()
            Return True
        End Function

        ''' <summary>
        ''' Fetches the remote file whole before the local one is written, so a failed transfer
        ''' leaves no partial file.
        ''' </summary>
        Public Sub Download(ByVal remotePath As String, ByVal localFile As String)
            Using resp As WebResponse = GetRequest(remotePath, WebRequestMethods.Ftp.DownloadFile).GetResponse()
                Using ms As New MemoryStream
                    resp.GetResponseStream().CopyTo(ms)
                    File.WriteAllBytes(localFile, ms.ToArray())
                End Using
            End Using
        End Sub

        Public Sub Upload(ByVal localFile As String, ByVal remotePath As String)
            Dim r As FtpWebRequest = GetRequest(remotePath, WebRequestMethods.Ftp.UploadFile)
            Dim data() As Byte = File.ReadAllBytes(localFile)
            r.ContentLength = data.Length
            Using s As Stream = r.GetRequestStream()
                s.Write(data, 0, data.Length)
            End Using
            r.GetResponse().Close()
        End Sub
    End Class

    ''' <summary>
    ''' The entries of one folder listing.
    ''' </summary>
    Public Class FTPdirectory
        Inherits List(Of FTPfileInfo)
    End Class

    ''' <summary>
    ''' One line of a folder listing.
    ''' </summary>
    Public Class FTPfileInfo
        Private Shared ReadOnly UnixLine As New Regex("^[\-dlcbps][rwxsStT\-]{9}\S*\s+\d+\s+\S+\s+\S+\s+\d+\s+\w{3}\s+\d+\s+[\d:]+\s(.+)$")
        Private Shared ReadOnly DosLine As New Regex("^\d{2}-\d{2}-\d{2,4}\s+\d{2}:\d{2}(AM|PM)?\s+(<DIR>|\d+)\s+(.+)$")

        Public ReadOnly Property Filename As String

        Sub New(ByVal line As String)
            Dim m As Match = UnixLine.Match(line)
            If m.Success Then
                Filename = m.Groups(1).Value
            Else
                m = DosLine.Match(line)
                Filename = If(m.Success, m.Groups(3).Value, line.Trim)
            End If
        End Sub
    End Class

End Namespace
