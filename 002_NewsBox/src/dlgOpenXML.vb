''' <summary>
''' Lets the user choose an RSS feed as a local file, a typed address, or a site from the list
''' returned by modPlaces.GetMySites, and turns that choice into a file name through
''' EnsureFileAccess. Load fills the site tree, then the Browse or OK button sets mFilename and the
''' dialog result, and callers read Filename once the dialog returns.
''' </summary>
Public Class dlgOpenXML

  Private mFilename As String
  ''' <summary>
  ''' The site list is read once, when the dialog is created, and Load builds the tree from that
  ''' snapshot.
  ''' </summary>
  Private mysites As dbSites = modPlaces.GetMySites
  Private mSite As dbSite = Nothing

  Public Property Filename() As String
    Get
      Return mFilename
    End Get
    Set(ByVal value As String)
      mFilename = value
    End Set
  End Property

  ReadOnly Property ftpSite() As dbSite
    Get
      Return mSite
    End Get
  End Property

  Private Sub butBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butBrowse.Click
    Dim dlgOpen As New OpenFileDialog
    dlgOpen.Filter = "RSS File(s) [*.xml]|*.xml*"
    dlgOpen.Title = "Open RSS Feed..."

    If dlgOpen.ShowDialog = Windows.Forms.DialogResult.OK Then
      mFilename = dlgOpen.FileName
      currentSite = Nothing
      ' Choosing a file closes the dialog straight away.
      Me.DialogResult = Windows.Forms.DialogResult.OK
    End If

  End Sub

  Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click

    ' RadioButton1 means the address typed in tbURL is used and fetched only if missing; otherwise
    ' the tag of the selected tree node is resolved.
    If RadioButton1.Checked Then
      mFilename = EnsureFileAccess(tbURL.Text, dbUpdateType.DownloadIfMissing)
    Else
      If Not IsNothing(tvSites.SelectedNode) Then
        ' The combo box index is passed straight through as the update type, so reordering its
        ' items changes which update is requested.
        mFilename = EnsureFileAccess(tvSites.SelectedNode.Tag, ComboBox1.SelectedIndex)
      Else
        MessageBox.Show("Please select a site first!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Me.DialogResult = System.Windows.Forms.DialogResult.None
        Exit Sub
      End If
    End If

    ' An empty result keeps the dialog open instead of closing with OK.
    If Not mFilename = "" Then
      Me.DialogResult = Windows.Forms.DialogResult.OK
    Else
      Me.DialogResult = Windows.Forms.DialogResult.None
    End If

  End Sub

  Private Sub dlgOpenXML_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    tvSites.Nodes.Clear()
    ' The combo starts on the same update type that the typed-address branch uses.
    ComboBox1.SelectedIndex = dbUpdateType.DownloadIfMissing

    For Each ftpSite As dbSite In mysites.Sites
      Dim t As New TreeNode(ftpSite.Name)
      t.ImageIndex = 0
      t.SelectedImageIndex = 0
      t.Tag = "site://" & ftpSite.Name
      tvSites.Nodes.Add(t)
    Next

  End Sub

  Private Sub tbURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbURL.Click
    ' Clicking either input checks its radio button, so butOK takes the matching branch.
    RadioButton1.Checked = True
  End Sub

  Private Sub tvSites_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvSites.NodeMouseClick
    RadioButton2.Checked = True
  End Sub
End Class
