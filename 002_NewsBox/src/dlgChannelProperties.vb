' Fills the dialog's controls from one channel of a feed and keeps that channel for the Channel
' property, which stays Nothing until LoadChannel runs. LoadChannel copies text fields, GUID,
' publish date and image details, then downloads the image for a preview and lists the channel's
' unhandled tags.
Imports System.IO
Imports System.IO.Path
Imports System.Net

Public Class dlgChannelProperties
    Private mChannel As rssChannel

    Public ReadOnly Property Channel() As rssChannel
        Get
            Return mChannel
        End Get
    End Property

    Public Sub LoadChannel(ByVal feed As rssFeed, ByVal channelIndex As Integer)
        mChannel = feed.Channels(channelIndex)

        ' title
        tbTitle.Text = mChannel.Title
        ' author
        tbAuthor.Text = mChannel.Author
        ' description
        tbDescription.Text = mChannel.Description

        ' GUID
        If Not IsNothing(mChannel.GUID) Then
            tbGUID.Text = mChannel.GUID.InnerValue
            If Not IsNothing(mChannel.GUID.Attributes) Then
                ' Only the first attribute is read, and the box is ticked only when its value is
                ' exactly "true".
                checkPerma.Checked = mChannel.GUID.Attributes(0).Value = "true"
            End If
        End If

        ' link
        tbLink.Text = mChannel.Link

        ' pub date
        If mChannel.PubDate >= dtPubDate.MinDate Then dtPubDate.Value = mChannel.PubDate

        ' image
        tbImageTitle.Text = mChannel.Image.Title
        tbImageDesc.Text = mChannel.Image.Description
        tbImageLink.Text = mChannel.Image.Link
        tbImageURL.Text = mChannel.Image.URL
        tbImageWidth.Text = CStr(mChannel.Image.Width)
        tbImageHeight.Text = CStr(mChannel.Image.Height)

        'try to load a channel image
        Try
            ' A blank URL skips the download, and any download or decoding failure is swallowed by
            ' the empty Catch, leaving the preview as it was.
            If mChannel.Image.URL.Trim <> "" Then
                Using w As New WebClient
                    pbImagePreview.Image = New Bitmap(New MemoryStream(w.DownloadData(mChannel.Image.URL)))
                End Using
            End If
        Catch
        End Try

        ' unhandled
        lbUnhandled.Items.Clear()
        If Not IsNothing(mChannel.UnhandledTags) Then
            For Each t As rssTag In mChannel.UnhandledTags
                ' Each tag shows as name, then value, so a tag ttl holding 60 appears as "ttl =
                ' 60".
                lbUnhandled.Items.Add(t.Name & " = " & t.InnerValue)
            Next
        End If
    End Sub

    Private Sub butClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClose.Click
        Close()
    End Sub

    Private Sub butNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNow.Click
        dtPubDate.Value = Now
    End Sub
End Class
