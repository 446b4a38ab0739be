' Lets the user edit the stored list of FTP sites and browse a site's remote folders. mySites is
' loaded on Load, and lstPlaces is rebuilt from it so that list index i matches mySites.Sites(i).
' Selecting a row copies that site into the edit boxes, and each box's TextChanged writes back
' into the selected site. hasChanged is raised by keystrokes and list edits, polled by a timer to
' enable saving, checked on close, and cleared once the list is written to sites.xml. The browser
' tab keeps its folder in browserPath, and Button1_Click relists it through FTPclient using the
' host, user and password from the boxes.
Imports NewsBox.Utilities.FTP

Public Class dlgManagePlaces

    ''' <summary>
    ''' Gives the first selected list index, or -1 when nothing is selected. Since the list mirrors
    ''' mySites.Sites, this is also the index of the site being edited.
    ''' </summary>
    Function CurrentRow() As Integer
        If lstPlaces.SelectedItems.Count > 0 Then
            Return (lstPlaces.SelectedIndices(0))
        Else
            Return (-1)
        End If
    End Function


    ''' <summary>
    ''' Assigned on Load and used by every later handler, so nothing may touch it before Load runs.
    ''' </summary>
    Private mySites As dbSites
    ''' <summary>
    ''' Set by keystrokes, rename, new, clone, delete and path picks, and cleared only by a save.
    ''' Timer1 reads it to enable Save, and FormClosing reads it to decide whether to prompt.
    ''' </summary>
    Private hasChanged As Boolean
    ''' <summary>
    ''' Remote folder the browser tab lists, joined with "/" and reset to "/" for the root.
    ''' </summary>
    Dim browserPath As String = "/"

    Private Sub butRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRefresh.Click
        RefreshSites()
    End Sub

    ''' <summary>
    ''' Rebuilds the list in Sites order, using each Name as both key and text with image 0. Every
    ''' add or remove calls this afterwards so that the indices line up again.
    ''' </summary>
    Sub RefreshSites()
        lstPlaces.Items.Clear()
        Try
            For Each place As dbSite In mySites.Sites
                lstPlaces.Items.Add(place.Name, place.Name, 0)
            Next
        Catch ex As Exception
            ShowError(ex, "refreshSites")
        End Try
    End Sub

    Private Sub butNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNew.Click
        ' The refresh is what makes the new site appear in the list.
        mySites.NewSite("(Untitled)")
        RefreshSites()
        hasChanged = True
    End Sub

    Private Sub LoadForm(ByVal index As Integer)
        ' ClearForm's blank boxes reach the selected site through formChanged, so its values are
        ' taken first and written back by the boxes below.
        Dim s As dbSite = CType(mySites.Sites(index).Clone, dbSite)
        ClearForm()

        tbRemoteName.Text = s.RemoteName
        tbRemotePort.Text = s.RemotePort
        tbDescription.Text = s.Description
        tbPath.Text = s.RemotePath
        tbUser.Text = s.User
        tbPassword.Text = s.Pass
        ' The two check boxes are not in formChanged's handler list, so Passive and IPv6 are only
        ' shown here and are never written back by this dialog.
        checkPassiveFTP.Checked = s.Passive
        checkIPv6.Checked = s.IPv6
        tbComments.Text = s.Comments
        tbFile.Text = s.FeedFile
        tbWebAddress.Text = s.WebLink
    End Sub

    ''' <summary>
    ''' Clearing checkShowPassword fires its CheckedChanged, which masks the password box again.
    ''' </summary>
    Private Sub ClearForm()
        tbBrowser.Nodes.Clear()
        tbDescription.Text = ""
        tbPassword.Text = ""
        tbPath.Text = ""
        tbRemoteName.Text = ""
        tbRemotePort.Text = ""
        tbUser.Text = ""
        checkPassiveFTP.Checked = False
        checkIPv6.Checked = False
        checkShowPassword.Checked = False
        tbComments.Text = ""
        tbFile.Text = ""
        tbWebAddress.Text = ""
    End Sub


    ''' <summary>
    ''' Routes each box's new text to the matching field of the selected site. With no selection,
    ''' CurrentRow is -1 and nothing is written, so the blank boxes from ClearForm leave the sites
    ''' alone.
    ''' </summary>
    Private Sub formChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDescription.TextChanged, tbPassword.TextChanged, tbPath.TextChanged, tbRemoteName.TextChanged, tbRemotePort.TextChanged, tbUser.TextChanged, tbFile.TextChanged, tbWebAddress.TextChanged, tbComments.TextChanged
        If CurrentRow() >= 0 Then
            Try
                Dim s As dbSite = mySites.Sites(CurrentRow)
                Select Case CType(sender, TextBox).Name
                    Case tbDescription.Name
                        s.Description = tbDescription.Text
                    Case tbPassword.Name
                        s.Pass = tbPassword.Text
                    Case tbPath.Name
                        s.RemotePath = tbPath.Text
                    Case tbRemoteName.Name
                        s.RemoteName = tbRemoteName.Text
                    Case tbRemotePort.Name
                        ' Non-numeric text falls back to 21. For example, "" or "abc" stores 21,
                        ' while "2121" stores 2121.
                        s.RemotePort = CInt(IIf(IsNumeric(tbRemotePort.Text), tbRemotePort.Text, 21))
                    Case tbUser.Name
                        s.User = tbUser.Text
                    Case tbComments.Name
                        s.Comments = tbComments.Text
                    Case tbFile.Name
                        s.FeedFile = tbFile.Text
                    Case tbWebAddress.Name
                        s.WebLink = tbWebAddress.Text
                End Select
                ' Stores the edited site back at the same index; any failure in this block is
                ' swallowed.
                mySites.Sites(CurrentRow) = s
            Catch ex As Exception
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Yes saves and then lets the window close, No closes without saving, and Cancel keeps it
    ''' open.
    ''' </summary>
    Private Sub dlgManagePlaces_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If hasChanged Then
            Select Case MessageBox.Show("Would you like to save before you close this window?", "Close", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
                Case Windows.Forms.DialogResult.Yes
                    Call butSaveChanges_Click(sender, e)
            End Select
        End If
    End Sub

    Private Sub dlgManagePlaces_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Must come before RefreshSites, which reads mySites.
        mySites = GetMySites()
        Call RefreshSites()
    End Sub

    Private Sub lstPlaces_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstPlaces.SelectedIndexChanged
        ' When a ListView selection moves, this event also fires with nothing selected, so the
        ' boxes are cleared between two sites.
        If lstPlaces.SelectedItems.Count > 0 Then
            Try
                LoadForm(lstPlaces.SelectedIndices(0))
            Catch ex As Exception
            End Try
        Else
            ClearForm()
        End If
    End Sub

    Private Sub lstPlaces_AfterLabelEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles lstPlaces.AfterLabelEdit
        ' A cancelled edit gives a Nothing label, which VB compares equal to "", so cancelled and
        ' empty names both end up in CancelEdit. e.Item is the list index and thus the Sites
        ' index.
        If e.Label <> "" Then
            mySites.Sites(e.Item).Name = e.Label
            hasChanged = True
        Else
            e.CancelEdit = True
        End If

    End Sub


    Private Sub butSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSaveChanges.Click
        ' If App_Path already ends in a backslash, the doubled one is collapsed. For example,
        ' "C:\App\" becomes "C:\App\\sites.xml" and then "C:\App\sites.xml".
        Dim path As String = App_Path() & "\sites.xml"
        mySites.SaveThis(path.Replace("\\", "\"))
        hasChanged = False
    End Sub

    ''' <summary>
    ''' Button and tab states are polled here rather than set in each handler. Use File is enabled
    ''' only when a tree node is selected.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        butSaveChanges.Enabled = hasChanged
        butUseFile.Enabled = Not IsNothing(tbBrowser.SelectedNode)
        TabControl1.Enabled = lstPlaces.SelectedItems.Count > 0
    End Sub

    ''' <summary>
    ''' Only keystrokes mark a change. TextChanged also fires when LoadForm fills the boxes, so
    ''' using it would flag every selection as an edit.
    ''' </summary>
    Private Sub inputKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbDescription.KeyPress, tbPassword.KeyPress, tbPath.KeyPress, tbRemoteName.KeyPress, tbRemotePort.KeyPress, tbUser.KeyPress, tbComments.KeyPress, tbFile.KeyPress, tbWebAddress.KeyPress
        hasChanged = True
    End Sub

    ''' <summary>
    ''' The site is removed before the list is rebuilt, so list indices stay aligned with
    ''' mySites.Sites. The boxes are cleared once nothing is selected, so no other site takes them.
    ''' </summary>
    Private Sub butDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelete.Click
        If lstPlaces.SelectedItems.Count > 0 Then
            If MessageBox.Show("Are you sure you want to remove this site?", "Delete Site", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
                mySites.Sites.RemoveAt(lstPlaces.SelectedIndices(0))
                RefreshSites()
                ClearForm()
                hasChanged = True
            End If
        End If
    End Sub

    Private Sub butClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Values run from 0 to 7 and are used directly as tree image indices, so their order must
    ''' match the tree view's image list.
    ''' </summary>
    Enum Iconz
        Folder
        Normal
        Audio
        Application
        Image
        Video
        Xml
        Rar
    End Enum

    Private Function GetIcon(ByVal file As String) As Iconz
        ' InStrRev returns the 1-based position of the last dot, which is the 0-based start of the
        ' extension. For example, "song.mp3" gives 5 and "mp3". A name with no dot gives 0,
        ' meaning the whole name, but the check below returns Folder first.
        Dim ext As String = file.Substring(InStrRev(file, "."))
        ' Names with no dot, or whose only leading character is a dot such as "." and "..", are
        ' treated as folders. A name like "a.b" counts as a file even when it is a folder.
        If file.IndexOf(".") > 0 Then
            Select Case ext
                Case "mp3", "wav", "mid", "midi", "aiff", "flp"
                    Return (Iconz.Audio)
                Case "avi", "mp4", "flv", "mov", "rm", "ram", "mpg", "mpeg", "m4v", "xvid", "swf"
                    Return (Iconz.Video)
                Case "jpg", "jpeg", "png", "tiff", "bmp", "gif", "tga", "ico"
                    Return (Iconz.Image)
                Case "xml"
                    Return (Iconz.Xml)
                Case "rar"
                    Return (Iconz.Rar)
                Case Else
                    Return (Iconz.Normal)
            End Select
        Else
            Return (Iconz.Folder)
        End If
    End Function

    Private Sub butTestConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butTestConnection.Click
        Try
            ' Host, user and password come from the boxes, but the port comes from the stored
            ' site. The test passes if listing the path does not throw, with an empty path meaning
            ' "/".
            Dim client As New FTPclient(tbRemoteName.Text, mySites.Sites(CurrentRow).RemotePort)

            client.Username = tbUser.Text
            client.Password = tbPassword.Text
            client.ListDirectory(CStr(IIf(tbPath.Text = "", "/", tbPath.Text)))
            MessageBox.Show("Success!", "Test Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Failed! " & ex.Message, "Test Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub checkShowPassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkShowPassword.CheckedChanged
        ' Ticking the box shows the password in plain text.
        tbPassword.UseSystemPasswordChar = Not checkShowPassword.Checked
    End Sub

    ''' <summary>
    ''' Acts as the browser's refresh, and most browser handlers call it after changing browserPath.
    ''' Folders get the Tag "folder", which the double-click handler looks for; files get their name
    ''' as both key and text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim client As New FTPclient(tbRemoteName.Text, mySites.Sites(CurrentRow).RemotePort)
            Dim list As FTPdirectory

            client.Username = tbUser.Text
            client.Password = tbPassword.Text
            list = client.ListDirectoryDetail(browserPath)
            lbBrowsePath.Text = browserPath
            tbBrowser.Nodes.Clear()
            For Each file As FTPfileInfo In list
                Dim i As Iconz = GetIcon(file.Filename)
                If i = Iconz.Folder Then
                    Dim node As New System.Windows.Forms.TreeNode(file.Filename)
                    node.ImageIndex = i
                    node.SelectedImageIndex = i
                    node.Tag = "folder"
                    tbBrowser.Nodes.Add(node)
                Else
                    tbBrowser.Nodes.Add((file.Filename), file.Filename, i, i)
                End If
            Next
            lbBrowsePath.Text = browserPath
        Catch ex As Exception
            MessageBox.Show("Error! " & ex.Message, "Test Connection", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Takes the path shown in the browser label, which the user may have typed, and returns to the
    ''' first tab.
    ''' </summary>
    Private Sub butUseThisPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUseThisPath.Click
        tbPath.Text = lbBrowsePath.Text
        hasChanged = True
        Me.TabControl1.SelectTab(0)
        tbPath.Select()
    End Sub

    ''' <summary>
    ''' "." goes to the root, ".." goes up one level, and any other folder is appended. For example,
    ''' "/" plus "pub" gives "//pub", which the Replace turns into "/pub".
    ''' </summary>
    Private Sub tbBrowser_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tbBrowser.NodeMouseDoubleClick
        If Not IsNothing(e.Node) Then
            If Not IsNothing(e.Node.Tag) Then
                If e.Node.Tag.ToString.ToLower = "folder" Then
                    Select Case e.Node.Text
                        Case "."
                            browserPath = "/"
                            Call Button1_Click(sender, e)
                        Case ".."
                            Call butFolderUp_Click(sender, e)
                        Case Else
                            browserPath = browserPath & "/" & e.Node.Text
                            browserPath = browserPath.Replace("//", "/")
                            Call Button1_Click(sender, e)
                    End Select
                End If
            End If
        End If
    End Sub

    Private Sub tbBrowser_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tbBrowser.AfterSelect

    End Sub

    ''' <summary>
    ''' Enter navigates to whatever path has been typed into the label box.
    ''' </summary>
    Private Sub lbBrowsePath_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lbBrowsePath.KeyDown
        If e.KeyCode = Keys.Enter Then
            browserPath = lbBrowsePath.Text
            Call Button1_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Counts the characters equal to needle. For example, "/pub" with "/" gives 1, which
    ''' butFolderUp uses to recognise a top-level folder.
    ''' </summary>
    Private Function CountOcc(ByVal str As String, ByVal needle As String) As Integer
        Dim c As Integer = 0
        For Each s As Char In str
            If s = needle Then c = c + 1
        Next
        Return (c)
    End Function

    ''' <summary>
    ''' This strips the last segment. "/pub/feeds" gives "/pub", and "/pub" gives "", which has one
    ''' slash and so goes to the root. "" or "pub" gives "" with no slash, which goes no higher.
    ''' </summary>
    Private Sub butFolderUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFolderUp.Click
        Dim path As String
        ' With no slash, InStrRev gives 0, so the length of -1 is clamped to 0 and path becomes
        ' "". The label is read rather than browserPath, so a typed path is what gets shortened.
        path = lbBrowsePath.Text.Substring(0, Math.Max(InStrRev(lbBrowsePath.Text, "/") - 1, 0))
        If path.Trim = "" Then
            If CountOcc(lbBrowsePath.Text, "/") = 1 Then
                browserPath = "/"
                Call Button1_Click(sender, e)
            Else
                MessageBox.Show("Cant go any higher!")
            End If
        Else
            browserPath = path.Trim
            Call Button1_Click(sender, e)
        End If
    End Sub

    Private Sub butCreateFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCreateFolder.Click
        Dim frm As New dlgNewPlaceFolder
        If frm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The new folder is created inside browserPath. For example, "/" and "news" give
            ' "//news", which becomes "/news" before the tree is relisted to show it.
            Dim newfolder As String = browserPath & "/" & frm.TextBox1.Text
            newfolder = newfolder.Replace("//", "/")
            Try
                Dim client As New FTPclient(tbRemoteName.Text, mySites.Sites(CurrentRow).RemotePort)
                client.Username = tbUser.Text
                client.Password = tbPassword.Text
                client.FtpCreateDirectory(newfolder)
                Call Button1_Click(sender, e)
            Catch ex As Exception
                ShowError(ex, "Create FTP Directory")
            End Try
        End If
    End Sub

    Private Sub tbFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFileBrowse.Click
        ' The browser opens at the site's saved path, and tab 2 is the one holding the tree.
        browserPath = tbPath.Text
        Call Button1_Click(sender, e)
        Me.TabControl1.SelectTab(2)
        tbBrowser.Select()
    End Sub

    Private Sub butUseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUseFile.Click
        ' Both the folder and the file name reach the selected site through formChanged.
        tbPath.Text = browserPath
        tbFile.Text = tbBrowser.SelectedNode.Text
        hasChanged = True
        Me.TabControl1.SelectTab(0)
        tbFile.Select()
    End Sub

    Private Sub butClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClone.Click
        If lstPlaces.SelectedItems.Count = 0 Then Exit Sub
        Dim currentSite As dbSite = mySites.Sites(lstPlaces.SelectedIndices(0))
        If MessageBox.Show("Are you sure you want to clone this site?", "Clone Site", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            ' The copy keeps the original's Name, so the refreshed list shows two entries with the
            ' same label.
            Dim newSite As dbSite = CType(currentSite.Clone, dbSite)
            mySites.Sites.Add(newSite)
            MsgBox(newSite.RemoteName)
            RefreshSites()
            hasChanged = True
        End If
    End Sub

    Private Sub lstPlaces_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstPlaces.KeyDown
        ' F2 starts a rename, and AfterLabelEdit accepts or rejects the result.
        If e.KeyCode = Keys.F2 Then
            If lstPlaces.SelectedItems.Count > 0 Then
                lstPlaces.SelectedItems(0).BeginEdit()
            End If
        End If
    End Sub

End Class
