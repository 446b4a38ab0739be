''' <summary>
''' Lets the user pick one of the saved sites and upload the current feed to it. The caller sets
''' FTPSite and Feed before showing the dialog. Load then fills the grid from modPlaces.GetMySites
''' and preselects the row whose name matches FTPSite. Grid rows are added in the same order as
''' mSites.Sites, so on publish the selected row's index picks the site directly. The dialog result
''' is OK when the upload succeeds and Abort when it fails.
''' </summary>
Public Class dlgPublish

    Private mSite As dbSite = Nothing
    Private mFeed As rssFeed = Nothing
    Public WriteOnly Property FTPSite() As dbSite
        Set(ByVal value As dbSite)
            mSite = value
        End Set
    End Property
    Public WriteOnly Property Feed() As rssFeed
        Set(ByVal value As rssFeed)
            mFeed = value
            Me.Text = "Publish Feed (" & mFeed.Title & ")"
        End Set
    End Property
    Private mSites As dbSites = modPlaces.GetMySites
    Private Sub dlgPublish_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim index As Integer = 0
        Dim selectedRow As Integer = 0
        For Each site As dbSite In mSites.Sites
            Dim Row As New DataGridViewRow
            Row.CreateCells(dgSites)

            Row.Cells(0).Value = site.Name
            Row.Cells(1).Value = site.RemoteName

            dgSites.Rows.Add(Row)
            ' If no site name matches, selectedRow stays 0 and the first row is selected instead.
            If site.Name = mSite.Name Then
                selectedRow = index
            End If
            index += 1
        Next
        If dgSites.Rows.Count > 0 Then
            dgSites.Rows(selectedRow).Selected = True
        End If
        dgSites.Select()
    End Sub

    Private Sub dgSites_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgSites.RowEnter
        Label4.Text = dgSites.Rows(e.RowIndex).Cells(0).Value

    End Sub

    Private Sub butManage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butManage.Click
        'show the manage sites dialog box
        Dim dlg As New dlgManagePlaces
        If dlg.ShowDialog Then
        End If
        dlg.Dispose()
    End Sub

    ''' <summary>
    ''' Uploads the feed's file to the chosen site, as its FeedFile in its RemotePath, says how it
    ''' went and closes.
    ''' </summary>
    Private Sub butPublish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPublish.Click
        Try
            ' Throws when no row is selected, so the Catch reports that case as a failed publish.
            Dim site As dbSite = mSites.Sites(dgSites.SelectedRows(0).Index)
            SiteClient(site).Upload(mFeed.Filename, SiteFeedPath(site))
            ' With checkAuto ticked, the chosen site also becomes the shared currentSite.
            If checkAuto.Checked Then currentSite = site
            MessageBox.Show("The feed has been published to " & site.Name & ".", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MessageBox.Show("Publishing failed! " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.DialogResult = Windows.Forms.DialogResult.Abort
        End Try
    End Sub
End Class
