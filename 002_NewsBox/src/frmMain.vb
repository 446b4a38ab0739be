' Main editor window for a feed. It keeps the open feed, an unsaved-changes flag, the text box
' that has the focus and the last search settings. A timer reads all of that state and, on every
' tick, sets which menus and buttons are enabled, the window title and the status labels. The
' event handlers change the state directly and leave the controls to the next tick. They handle
' close confirmation, spell checking, showing the date, the channel properties dialog, exit, the
' support link and toggling the toolbar.
Imports System.Windows.Forms

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses can bind to their events. The
    ''' timer tick enables or disables several of them, such as the encoding, preview and publish
    ''' menu items.
    ''' </summary>
    Friend WithEvents BoldTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItalicTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnderlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AlignLeftToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlignRightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlignCentreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlignJustifyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Heading1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Heading2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Heading3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsSite As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DescriptionEncodingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HTMLEncodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HTMLDecodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuWordWrapB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuWordWrap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents butAddChannel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents butNow As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PublishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageTransfer As System.Windows.Forms.ImageList
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coDest As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents soSpeed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableOfContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents SearchHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewInBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents coImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents coItems As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The open feed, Nothing until one is made or opened.
    ''' </summary>
    Private feed As rssFeed = Nothing
    ''' <summary>
    ''' Set True by edits such as a spelling correction or an OK in the channel properties dialog.
    ''' The timer reads it to enable saving, show "Unsaved!" and add "*" to the title.
    ''' </summary>
    Friend HasChanged As Boolean
    ''' <summary>
    ''' True while ShowItem fills the editor, so that loading an article does not mark the feed unsaved.
    ''' </summary>
    Private showingItem As Boolean
    ''' <summary>
    ''' The text box that has the focus; the Edit menu acts on it.
    ''' </summary>
    Private editFocus As TextBox = Nothing
    ''' <summary>
    ''' While this is empty, the timer keeps Find Next disabled.
    ''' </summary>
    Private mSearchStr As String = ""
    Private mSearchCasing As Boolean

    ''' <summary>
    ''' Inside Get, assigning to the property's own name sets its return value, which is the older
    ''' VB form of Return.
    ''' </summary>
    Public Property SearchCasing() As Boolean
        Get
            SearchCasing = mSearchCasing
        End Get
        Set(ByVal value As Boolean)
            mSearchCasing = value
        End Set
    End Property


    Public Property SearchString() As String
        Get
            SearchString = mSearchStr
        End Get
        Set(ByVal value As String)
            mSearchStr = value
        End Set
    End Property

    ''' <summary>
    ''' The timer uses this to enable the Insert, Edit and encoding menus. If the check throws, the
    ''' result is never assigned, so the function returns False.
    ''' </summary>
    Public Function CanEdit() As Boolean
        Try
            CanEdit = Not IsNothing(editFocus)
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' This runs on every close, including Me.Close from menuExit, and asks whether or not there
    ''' are unsaved changes. Choosing Cancel keeps the form open.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If MessageBox.Show("Are you sure?", Me.Text, MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Cancel Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' UI state is recomputed here on each tick rather than in each handler. Any change to the
    ''' feed, HasChanged, editFocus or the grid selection therefore appears within one interval.
    ''' Failures go to ShowError tagged "T_EVENT".
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim bEdit, bValidSite, bHasText, bHasSelection As Boolean

        Try
            ItemEditor.Visible = (dgItems.RowCount > 0)
            butProperties.Enabled = (cbFeed.SelectedIndex >= 0)

            bEdit = CanEdit()
            InsertToolStripMenuItem.Enabled = bEdit
            ItemsToolStripMenuItem.Enabled = (dgItems.RowCount > 0)
            EditToolStripMenuItem.Enabled = bEdit
            DescriptionEncodingToolStripMenuItem.Enabled = bEdit

            ' bValidSite starts as False, so preview stays disabled when there is no current site.
            ' It also stays disabled when the site's WebLink is blank or only spaces.
            If Not IsNothing(currentSite) Then : bValidSite = (currentSite.WebLink.Trim() <> "") : End If
            PreviewInBrowserToolStripMenuItem.Enabled = bValidSite

            ' Saving needs an open feed with unsaved changes. Save As follows the same rule, so it
            ' is disabled after a save until the next edit.
            butSave.Enabled = HasChanged And Not IsNothing(feed)
            menuSaveFeed.Enabled = butSave.Enabled
            menuSaveAs.Enabled = butSave.Enabled

            ' Publishing and adding a channel need only an open feed, saved or not.
            butPublish.Enabled = Not IsNothing(feed)
            butAddChannel.Enabled = butPublish.Enabled
            ToolStripMenuItem4.Enabled = butPublish.Enabled
            PublishToolStripMenuItem.Enabled = butPublish.Enabled

            ' HasChanged is checked first, so "Unsaved!" wins. Otherwise the label reads "Idle."
            ' with no feed and "Saved." with one.
            ToolStripSaved.Text = CStr(IIf(HasChanged, "Unsaved!", IIf(IsNothing(feed), "Idle.", "Saved.")))

            Dim WinTitle As String = ""
            ' For example, an unsaved feed with no filename and the title "Daily" gives the window
            ' text "NewsBox- [Daily*]". Note there is no space before the dash.
            If Not IsNothing(feed) Then
                If feed.Filename <> "" Then
                    WinTitle = CStr("- [" & getFilename(feed.Filename) & IIf(HasChanged, "*", "") & "]")
                Else
                    WinTitle = CStr("- [" & feed.Title & IIf(HasChanged, "*", "") & "]")
                End If
            Else
                WinTitle = ""
            End If
            Text = "NewsBox" & WinTitle

            ' Find Next needs both an editable focus and a search string from an earlier search.
            menuFindNext.Enabled = bEdit And mSearchStr <> ""

            ' Copy and Cut need a selection, and Paste needs text on the clipboard. Undo follows
            ' the focused box's own undo buffer. Delete, Select All, spelling and Find need the
            ' box to hold some text.
            If bEdit Then
                bHasText = (editFocus.Text.Length > 0)
                bHasSelection = (editFocus.SelectionLength > 0)

                menuCopy.Enabled = bHasSelection
                menuCut.Enabled = bHasSelection
                menuPaste.Enabled = Clipboard.ContainsText
                menuUndo.Enabled = editFocus.CanUndo
                menuDelete.Enabled = bHasText
                menuSelectAll.Enabled = bHasText
                menuCheckSpelling.Enabled = bHasText
                butCheckSpelling.Enabled = bHasText
                menuFind.Enabled = bHasText


            Else
                ' bEdit is False in this branch, so every edit action is disabled.
                menuCopy.Enabled = bEdit
                menuCut.Enabled = bEdit
                menuPaste.Enabled = bEdit
                menuUndo.Enabled = bEdit
                menuRedo.Enabled = bEdit
                menuDelete.Enabled = bEdit
                menuSelectAll.Enabled = bEdit
                menuCheckSpelling.Enabled = bEdit
                butCheckSpelling.Enabled = bEdit
                menuFind.Enabled = bEdit
            End If

            ' Adding an item needs a channel chosen in cbFeed. Deleting needs at least one
            ' selected grid row.
            butNewItem.Enabled = (cbFeed.SelectedIndex >= 0)
            butDeleteItem.Enabled = (dgItems.SelectedRows.Count > 0)

            If IsNothing(currentSite) Then
                tsSite.Text = "[no site]"
            Else
                tsSite.Text = "[" & currentSite.Name & "]"
            End If
        Catch ex As Exception
            ShowError(ex, "T_EVENT")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the vendor's site in the default browser through the shell.
    ''' </summary>
    Private Sub linkAllevex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles linkAllevex.Click
        Process.Start("http://www.vendor-site.example")
    End Sub

    ''' <summary>
    ''' Spell checks the focused box's text. The timer enables this action only when that box exists
    ''' and has text. The feed is marked changed only if the checker returns different text.
    ''' </summary>
    Private Sub butCheckSpelling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCheckSpelling.Click, menuCheckSpelling.Click
        Dim oCheck As New telviTia.dbChecker, sNew As String

        sNew = oCheck.CheckSpelling(editFocus.Text)
        If sNew <> editFocus.Text Then
            editFocus.Text = sNew
            HasChanged = True
        End If
    End Sub

    Private Sub butRealVal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRealVal.Click
        ' The "r" format gives the RFC 1123 form used for feed dates, in GMT as the feed gets it.
        MessageBox.Show(dtPubDate.Value.ToUniversalTime.ToString("r"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    ''' <summary>
    ''' The dialog edits the channel at the combo box's selected index within the current feed. Only
    ''' OK marks the feed as changed.
    ''' </summary>
    Private Sub butProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butProperties.Click
        Dim frm As New dlgChannelProperties

        frm.LoadChannel(feed, cbFeed.SelectedIndex)
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            HasChanged = True
        End If
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is released
        ' here.
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Closing raises FormClosing, so the user is still asked to confirm.
    ''' </summary>
    Private Sub menuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the support page in the default browser.
    ''' </summary>
    Private Sub menuSupport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles menuSupport.Click
        Process.Start("http://www.vendor-site.example/support.php")
    End Sub

    ''' <summary>
    ''' Flips the menu's check mark and makes the main toolbar's visibility follow it.
    ''' </summary>
    Private Sub menuToolbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuToolbar.Click
        menuToolbar.Checked = Not menuToolbar.Checked
        ToolStrip1.Visible = menuToolbar.Checked
    End Sub
End Class
