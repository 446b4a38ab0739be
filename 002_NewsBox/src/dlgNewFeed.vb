''' <summary>
''' Dialog for entering a new feed's title and publication date, returning OK only once a non-blank
''' title is given; the Now button sets the date to the current time.
''' </summary>
Public Class dlgNewFeed
    Dim mysites As dbSites = GetMySites()
    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' A title of only spaces also counts as blank, so the dialog stays open.
        If tbTitle.Text.Trim = "" Then
            System.Windows.Forms.MessageBox.Show("Please enter a title for this feed!")
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub butNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNow.Click
        dtPubDate.Value = Now
    End Sub

    Private Sub dlgNewFeed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
