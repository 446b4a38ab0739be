<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.menuNewFeed = New System.Windows.Forms.ToolStripMenuItem
        Me.menuOpenFeed = New System.Windows.Forms.ToolStripMenuItem
        Me.menuSaveFeed = New System.Windows.Forms.ToolStripMenuItem
        Me.menuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.menuPlaces = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PublishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviewInBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.RecentFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.menuUndo = New System.Windows.Forms.ToolStripMenuItem
        Me.menuRedo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.menuCut = New System.Windows.Forms.ToolStripMenuItem
        Me.menuCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.menuPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.menuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.menuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.menuCheckSpelling = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator
        Me.menuFind = New System.Windows.Forms.ToolStripMenuItem
        Me.menuFindNext = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.menuToolbar = New System.Windows.Forms.ToolStripMenuItem
        Me.menuStatusBar = New System.Windows.Forms.ToolStripMenuItem
        Me.menuTransferLog = New System.Windows.Forms.ToolStripMenuItem
        Me.menuPreviewModeB = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.menuWordWrapB = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.menuNewItem = New System.Windows.Forms.ToolStripMenuItem
        Me.menuDuplicate = New System.Windows.Forms.ToolStripMenuItem
        Me.menuDeleteItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChannelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextFromFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator
        Me.HyperlinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmailLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdobeFlashVideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HorizontalLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator
        Me.HTMLFormattingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BoldTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ItalicTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnderlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator
        Me.AlignLeftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlignRightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlignCentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AlignJustifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator
        Me.Heading1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Heading2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Heading3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DescriptionEncodingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HTMLEncodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HTMLDecodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.menuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.TableOfContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripSeparator
        Me.menuSupport = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.butProperties = New System.Windows.Forms.ToolStripButton
        Me.lbFeed = New System.Windows.Forms.ToolStripLabel
        Me.cbFeed = New System.Windows.Forms.ToolStripComboBox
        Me.butAddChannel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.butNewItem = New System.Windows.Forms.ToolStripButton
        Me.butDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.butSave = New System.Windows.Forms.ToolStripButton
        Me.butCheckSpelling = New System.Windows.Forms.ToolStripButton
        Me.butPublish = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.menuOptions = New System.Windows.Forms.ToolStripDropDownButton
        Me.menuPreviewMode = New System.Windows.Forms.ToolStripMenuItem
        Me.menuWordWrap = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripSaved = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsSite = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.linkAllevex = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.dgItems = New System.Windows.Forms.DataGridView
        Me.ItemEditor = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.butNow = New System.Windows.Forms.Button
        Me.butRealVal = New System.Windows.Forms.Button
        Me.dtPubDate = New System.Windows.Forms.DateTimePicker
        Me.lbPubDate = New System.Windows.Forms.Label
        Me.tbLink = New System.Windows.Forms.TextBox
        Me.lbLink = New System.Windows.Forms.Label
        Me.tbDescription = New System.Windows.Forms.TextBox
        Me.lbDescription = New System.Windows.Forms.Label
        Me.tbTitle = New System.Windows.Forms.TextBox
        Me.lbTitle = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Web1 = New System.Windows.Forms.WebBrowser
        Me.lbPublished = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.tbDomain = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.checkPerma = New System.Windows.Forms.CheckBox
        Me.butGenGUID = New System.Windows.Forms.Button
        Me.tbAuthor = New System.Windows.Forms.TextBox
        Me.lbAuthor = New System.Windows.Forms.Label
        Me.tbGUID = New System.Windows.Forms.TextBox
        Me.lbGUID = New System.Windows.Forms.Label
        Me.tbCategory = New System.Windows.Forms.TextBox
        Me.lbCategory = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lbUnhandled = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.dgTransfers = New System.Windows.Forms.DataGridView
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coDest = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coSize = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.soSpeed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.coDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageTransfer = New System.Windows.Forms.ImageList(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.coImage = New System.Windows.Forms.DataGridViewImageColumn
        Me.coItems = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemEditor.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.dgTransfers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ItemsToolStripMenuItem, Me.ChannelsToolStripMenuItem, Me.InsertToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(726, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuNewFeed, Me.menuOpenFeed, Me.menuSaveFeed, Me.menuSaveAs, Me.ToolStripMenuItem7, Me.menuPlaces, Me.PublishToolStripMenuItem, Me.PreviewInBrowserToolStripMenuItem, Me.ToolStripMenuItem1, Me.RecentFilesToolStripMenuItem, Me.ToolStripMenuItem10, Me.menuExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'menuNewFeed
        '
        Me.menuNewFeed.Image = CType(resources.GetObject("menuNewFeed.Image"), System.Drawing.Image)
        Me.menuNewFeed.Name = "menuNewFeed"
        Me.menuNewFeed.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.menuNewFeed.Size = New System.Drawing.Size(198, 22)
        Me.menuNewFeed.Text = "&New"
        Me.menuNewFeed.ToolTipText = "Create a new RSS Feed (XML file)"
        '
        'menuOpenFeed
        '
        Me.menuOpenFeed.Image = CType(resources.GetObject("menuOpenFeed.Image"), System.Drawing.Image)
        Me.menuOpenFeed.Name = "menuOpenFeed"
        Me.menuOpenFeed.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.menuOpenFeed.Size = New System.Drawing.Size(198, 22)
        Me.menuOpenFeed.Text = "&Open"
        Me.menuOpenFeed.ToolTipText = "Load an XML/RSS File..."
        '
        'menuSaveFeed
        '
        Me.menuSaveFeed.Image = CType(resources.GetObject("menuSaveFeed.Image"), System.Drawing.Image)
        Me.menuSaveFeed.Name = "menuSaveFeed"
        Me.menuSaveFeed.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.menuSaveFeed.Size = New System.Drawing.Size(198, 22)
        Me.menuSaveFeed.Text = "&Save"
        Me.menuSaveFeed.ToolTipText = "Save this Feed."
        '
        'menuSaveAs
        '
        Me.menuSaveAs.Name = "menuSaveAs"
        Me.menuSaveAs.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.menuSaveAs.Size = New System.Drawing.Size(198, 22)
        Me.menuSaveAs.Text = "Save &As..."
        Me.menuSaveAs.ToolTipText = "Save this Feed."
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(195, 6)
        '
        'menuPlaces
        '
        Me.menuPlaces.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageToolStripMenuItem, Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem})
        Me.menuPlaces.Image = CType(resources.GetObject("menuPlaces.Image"), System.Drawing.Image)
        Me.menuPlaces.Name = "menuPlaces"
        Me.menuPlaces.Size = New System.Drawing.Size(198, 22)
        Me.menuPlaces.Text = "My Si&tes..."
        Me.menuPlaces.ToolTipText = "User site profiles..."
        '
        'ManageToolStripMenuItem
        '
        Me.ManageToolStripMenuItem.Image = CType(resources.GetObject("ManageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ManageToolStripMenuItem.Name = "ManageToolStripMenuItem"
        Me.ManageToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ManageToolStripMenuItem.Text = "&Manage"
        Me.ManageToolStripMenuItem.ToolTipText = "Manage my user site profiles..."
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ImportToolStripMenuItem.Text = "Wizard..."
        Me.ImportToolStripMenuItem.Visible = False
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Enabled = False
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ExportToolStripMenuItem.Text = "&Backup All..."
        Me.ExportToolStripMenuItem.ToolTipText = "Backup site profiles..."
        '
        'PublishToolStripMenuItem
        '
        Me.PublishToolStripMenuItem.Image = CType(resources.GetObject("PublishToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PublishToolStripMenuItem.Name = "PublishToolStripMenuItem"
        Me.PublishToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PublishToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PublishToolStripMenuItem.Text = "&Publish"
        '
        'PreviewInBrowserToolStripMenuItem
        '
        Me.PreviewInBrowserToolStripMenuItem.Image = CType(resources.GetObject("PreviewInBrowserToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PreviewInBrowserToolStripMenuItem.Name = "PreviewInBrowserToolStripMenuItem"
        Me.PreviewInBrowserToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.PreviewInBrowserToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PreviewInBrowserToolStripMenuItem.Text = "Preview In Browser"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(195, 6)
        '
        'RecentFilesToolStripMenuItem
        '
        Me.RecentFilesToolStripMenuItem.Enabled = False
        Me.RecentFilesToolStripMenuItem.Name = "RecentFilesToolStripMenuItem"
        Me.RecentFilesToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.RecentFilesToolStripMenuItem.Text = "&Recent Files"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(195, 6)
        '
        'menuExit
        '
        Me.menuExit.Name = "menuExit"
        Me.menuExit.Size = New System.Drawing.Size(198, 22)
        Me.menuExit.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuUndo, Me.menuRedo, Me.ToolStripMenuItem2, Me.menuCut, Me.menuCopy, Me.menuPaste, Me.menuDelete, Me.ToolStripMenuItem3, Me.menuSelectAll, Me.menuCheckSpelling, Me.ToolStripMenuItem9, Me.menuFind, Me.menuFindNext})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'menuUndo
        '
        Me.menuUndo.Image = CType(resources.GetObject("menuUndo.Image"), System.Drawing.Image)
        Me.menuUndo.Name = "menuUndo"
        Me.menuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.menuUndo.Size = New System.Drawing.Size(203, 22)
        Me.menuUndo.Text = "&Undo"
        Me.menuUndo.ToolTipText = "Undo action"
        '
        'menuRedo
        '
        Me.menuRedo.Name = "menuRedo"
        Me.menuRedo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.menuRedo.Size = New System.Drawing.Size(203, 22)
        Me.menuRedo.Text = "&Redo"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(200, 6)
        '
        'menuCut
        '
        Me.menuCut.Image = CType(resources.GetObject("menuCut.Image"), System.Drawing.Image)
        Me.menuCut.Name = "menuCut"
        Me.menuCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.menuCut.Size = New System.Drawing.Size(203, 22)
        Me.menuCut.Text = "&Cut"
        Me.menuCut.ToolTipText = "Cut text from selection"
        '
        'menuCopy
        '
        Me.menuCopy.Image = CType(resources.GetObject("menuCopy.Image"), System.Drawing.Image)
        Me.menuCopy.Name = "menuCopy"
        Me.menuCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.menuCopy.Size = New System.Drawing.Size(203, 22)
        Me.menuCopy.Text = "Copy"
        Me.menuCopy.ToolTipText = "Copy text from selection."
        '
        'menuPaste
        '
        Me.menuPaste.Image = CType(resources.GetObject("menuPaste.Image"), System.Drawing.Image)
        Me.menuPaste.Name = "menuPaste"
        Me.menuPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.menuPaste.Size = New System.Drawing.Size(203, 22)
        Me.menuPaste.Text = "&Paste"
        Me.menuPaste.ToolTipText = "Paste into selection..."
        '
        'menuDelete
        '
        Me.menuDelete.Image = CType(resources.GetObject("menuDelete.Image"), System.Drawing.Image)
        Me.menuDelete.Name = "menuDelete"
        Me.menuDelete.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.menuDelete.Size = New System.Drawing.Size(203, 22)
        Me.menuDelete.Text = "&Delete"
        Me.menuDelete.ToolTipText = "Delete selected text."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(200, 6)
        '
        'menuSelectAll
        '
        Me.menuSelectAll.Name = "menuSelectAll"
        Me.menuSelectAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.menuSelectAll.Size = New System.Drawing.Size(203, 22)
        Me.menuSelectAll.Text = "Select &All"
        Me.menuSelectAll.ToolTipText = "Select all text."
        '
        'menuCheckSpelling
        '
        Me.menuCheckSpelling.Image = CType(resources.GetObject("menuCheckSpelling.Image"), System.Drawing.Image)
        Me.menuCheckSpelling.Name = "menuCheckSpelling"
        Me.menuCheckSpelling.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.menuCheckSpelling.Size = New System.Drawing.Size(203, 22)
        Me.menuCheckSpelling.Text = "Check Spelling"
        Me.menuCheckSpelling.ToolTipText = "Check the spelling of the selected textbox."
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(200, 6)
        '
        'menuFind
        '
        Me.menuFind.Name = "menuFind"
        Me.menuFind.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.menuFind.Size = New System.Drawing.Size(203, 22)
        Me.menuFind.Text = "&Find..."
        Me.menuFind.ToolTipText = "Find a phrase."
        '
        'menuFindNext
        '
        Me.menuFindNext.Name = "menuFindNext"
        Me.menuFindNext.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.menuFindNext.Size = New System.Drawing.Size(203, 22)
        Me.menuFindNext.Text = "Find &Next"
        Me.menuFindNext.ToolTipText = "Find next phrase."
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuToolbar, Me.menuStatusBar, Me.menuTransferLog, Me.menuPreviewModeB, Me.ToolStripMenuItem8, Me.menuWordWrapB})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "&View"
        '
        'menuToolbar
        '
        Me.menuToolbar.Checked = True
        Me.menuToolbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.menuToolbar.Name = "menuToolbar"
        Me.menuToolbar.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.menuToolbar.Size = New System.Drawing.Size(174, 22)
        Me.menuToolbar.Text = "&Toolbar"
        '
        'menuStatusBar
        '
        Me.menuStatusBar.Checked = True
        Me.menuStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.menuStatusBar.Name = "menuStatusBar"
        Me.menuStatusBar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.menuStatusBar.Size = New System.Drawing.Size(174, 22)
        Me.menuStatusBar.Text = "&Status Bar"
        '
        'menuTransferLog
        '
        Me.menuTransferLog.Image = CType(resources.GetObject("menuTransferLog.Image"), System.Drawing.Image)
        Me.menuTransferLog.Name = "menuTransferLog"
        Me.menuTransferLog.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.menuTransferLog.Size = New System.Drawing.Size(174, 22)
        Me.menuTransferLog.Text = "Transfer &Log"
        '
        'menuPreviewModeB
        '
        Me.menuPreviewModeB.Image = CType(resources.GetObject("menuPreviewModeB.Image"), System.Drawing.Image)
        Me.menuPreviewModeB.Name = "menuPreviewModeB"
        Me.menuPreviewModeB.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.menuPreviewModeB.Size = New System.Drawing.Size(174, 22)
        Me.menuPreviewModeB.Text = "&Preview Mode"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(171, 6)
        '
        'menuWordWrapB
        '
        Me.menuWordWrapB.Checked = True
        Me.menuWordWrapB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.menuWordWrapB.Name = "menuWordWrapB"
        Me.menuWordWrapB.Size = New System.Drawing.Size(174, 22)
        Me.menuWordWrapB.Text = "Word Wrap"
        '
        'ItemsToolStripMenuItem
        '
        Me.ItemsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuNewItem, Me.menuDuplicate, Me.menuDeleteItem})
        Me.ItemsToolStripMenuItem.Name = "ItemsToolStripMenuItem"
        Me.ItemsToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.ItemsToolStripMenuItem.Text = "&Articles"
        '
        'menuNewItem
        '
        Me.menuNewItem.Image = CType(resources.GetObject("menuNewItem.Image"), System.Drawing.Image)
        Me.menuNewItem.Name = "menuNewItem"
        Me.menuNewItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.menuNewItem.Size = New System.Drawing.Size(154, 22)
        Me.menuNewItem.Text = "&New Article"
        '
        'menuDuplicate
        '
        Me.menuDuplicate.Name = "menuDuplicate"
        Me.menuDuplicate.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.menuDuplicate.Size = New System.Drawing.Size(154, 22)
        Me.menuDuplicate.Text = "&Duplicate"
        Me.menuDuplicate.Visible = False
        '
        'menuDeleteItem
        '
        Me.menuDeleteItem.Image = CType(resources.GetObject("menuDeleteItem.Image"), System.Drawing.Image)
        Me.menuDeleteItem.Name = "menuDeleteItem"
        Me.menuDeleteItem.Size = New System.Drawing.Size(154, 22)
        Me.menuDeleteItem.Text = "&Delete Article"
        '
        'ChannelsToolStripMenuItem
        '
        Me.ChannelsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ChannelsToolStripMenuItem.Name = "ChannelsToolStripMenuItem"
        Me.ChannelsToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.ChannelsToolStripMenuItem.Text = "&Channels"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem4.Text = "&New Channel"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem5.Text = "&Duplicate"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(220, 22)
        Me.ToolStripMenuItem6.Text = "&Delete Channel"
        '
        'InsertToolStripMenuItem
        '
        Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextFromFileToolStripMenuItem, Me.ToolStripMenuItem11, Me.HyperlinkToolStripMenuItem, Me.EmailLinkToolStripMenuItem, Me.ImageToolStripMenuItem, Me.AdobeFlashVideoToolStripMenuItem, Me.HorizontalLineToolStripMenuItem, Me.ToolStripMenuItem12, Me.HTMLFormattingToolStripMenuItem, Me.ToolStripMenuItem14, Me.Heading1ToolStripMenuItem, Me.Heading2ToolStripMenuItem, Me.Heading3ToolStripMenuItem})
        Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
        Me.InsertToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.InsertToolStripMenuItem.Text = "&Insert"
        '
        'TextFromFileToolStripMenuItem
        '
        Me.TextFromFileToolStripMenuItem.Name = "TextFromFileToolStripMenuItem"
        Me.TextFromFileToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.TextFromFileToolStripMenuItem.Text = "&Text From File..."
        Me.TextFromFileToolStripMenuItem.ToolTipText = "Open a text file, and import text into your article"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(169, 6)
        '
        'HyperlinkToolStripMenuItem
        '
        Me.HyperlinkToolStripMenuItem.Image = CType(resources.GetObject("HyperlinkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HyperlinkToolStripMenuItem.Name = "HyperlinkToolStripMenuItem"
        Me.HyperlinkToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.HyperlinkToolStripMenuItem.Text = "Hyperlink"
        Me.HyperlinkToolStripMenuItem.ToolTipText = "Insert a hyperlink"
        '
        'EmailLinkToolStripMenuItem
        '
        Me.EmailLinkToolStripMenuItem.Image = CType(resources.GetObject("EmailLinkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EmailLinkToolStripMenuItem.Name = "EmailLinkToolStripMenuItem"
        Me.EmailLinkToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.EmailLinkToolStripMenuItem.Text = "&Email Link"
        Me.EmailLinkToolStripMenuItem.ToolTipText = "Insert an email link"
        '
        'ImageToolStripMenuItem
        '
        Me.ImageToolStripMenuItem.Name = "ImageToolStripMenuItem"
        Me.ImageToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.ImageToolStripMenuItem.Text = "Image"
        Me.ImageToolStripMenuItem.ToolTipText = "Insert an image"
        '
        'AdobeFlashVideoToolStripMenuItem
        '
        Me.AdobeFlashVideoToolStripMenuItem.Name = "AdobeFlashVideoToolStripMenuItem"
        Me.AdobeFlashVideoToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AdobeFlashVideoToolStripMenuItem.Text = "Adobe Flash Video"
        Me.AdobeFlashVideoToolStripMenuItem.ToolTipText = "Insert a flash video object"
        '
        'HorizontalLineToolStripMenuItem
        '
        Me.HorizontalLineToolStripMenuItem.Image = CType(resources.GetObject("HorizontalLineToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HorizontalLineToolStripMenuItem.Name = "HorizontalLineToolStripMenuItem"
        Me.HorizontalLineToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.HorizontalLineToolStripMenuItem.Text = "Horizontal Line"
        Me.HorizontalLineToolStripMenuItem.ToolTipText = "Insert a horizontal rule line"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(169, 6)
        '
        'HTMLFormattingToolStripMenuItem
        '
        Me.HTMLFormattingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BoldTextToolStripMenuItem, Me.ItalicTextToolStripMenuItem, Me.UnderlineToolStripMenuItem, Me.ToolStripMenuItem13, Me.AlignLeftToolStripMenuItem, Me.AlignRightToolStripMenuItem, Me.AlignCentreToolStripMenuItem, Me.AlignJustifyToolStripMenuItem})
        Me.HTMLFormattingToolStripMenuItem.Name = "HTMLFormattingToolStripMenuItem"
        Me.HTMLFormattingToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.HTMLFormattingToolStripMenuItem.Text = "HTML Formatting"
        '
        'BoldTextToolStripMenuItem
        '
        Me.BoldTextToolStripMenuItem.Image = CType(resources.GetObject("BoldTextToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BoldTextToolStripMenuItem.Name = "BoldTextToolStripMenuItem"
        Me.BoldTextToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.BoldTextToolStripMenuItem.Text = "Bold Text"
        '
        'ItalicTextToolStripMenuItem
        '
        Me.ItalicTextToolStripMenuItem.Image = CType(resources.GetObject("ItalicTextToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ItalicTextToolStripMenuItem.Name = "ItalicTextToolStripMenuItem"
        Me.ItalicTextToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ItalicTextToolStripMenuItem.Text = "Italic Text"
        '
        'UnderlineToolStripMenuItem
        '
        Me.UnderlineToolStripMenuItem.Image = CType(resources.GetObject("UnderlineToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UnderlineToolStripMenuItem.Name = "UnderlineToolStripMenuItem"
        Me.UnderlineToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.UnderlineToolStripMenuItem.Text = "Underline"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(137, 6)
        '
        'AlignLeftToolStripMenuItem
        '
        Me.AlignLeftToolStripMenuItem.Image = CType(resources.GetObject("AlignLeftToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AlignLeftToolStripMenuItem.Name = "AlignLeftToolStripMenuItem"
        Me.AlignLeftToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AlignLeftToolStripMenuItem.Text = "Align Left"
        '
        'AlignRightToolStripMenuItem
        '
        Me.AlignRightToolStripMenuItem.Image = CType(resources.GetObject("AlignRightToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AlignRightToolStripMenuItem.Name = "AlignRightToolStripMenuItem"
        Me.AlignRightToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AlignRightToolStripMenuItem.Text = "Align Right"
        '
        'AlignCentreToolStripMenuItem
        '
        Me.AlignCentreToolStripMenuItem.Image = CType(resources.GetObject("AlignCentreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AlignCentreToolStripMenuItem.Name = "AlignCentreToolStripMenuItem"
        Me.AlignCentreToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AlignCentreToolStripMenuItem.Text = "Align Centre"
        '
        'AlignJustifyToolStripMenuItem
        '
        Me.AlignJustifyToolStripMenuItem.Image = CType(resources.GetObject("AlignJustifyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AlignJustifyToolStripMenuItem.Name = "AlignJustifyToolStripMenuItem"
        Me.AlignJustifyToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AlignJustifyToolStripMenuItem.Text = "Align Justify"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(169, 6)
        '
        'Heading1ToolStripMenuItem
        '
        Me.Heading1ToolStripMenuItem.Name = "Heading1ToolStripMenuItem"
        Me.Heading1ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.Heading1ToolStripMenuItem.Text = "Heading 1"
        Me.Heading1ToolStripMenuItem.ToolTipText = "<h1></h1>"
        '
        'Heading2ToolStripMenuItem
        '
        Me.Heading2ToolStripMenuItem.Name = "Heading2ToolStripMenuItem"
        Me.Heading2ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.Heading2ToolStripMenuItem.Text = "Heading 2"
        Me.Heading2ToolStripMenuItem.ToolTipText = "<h2></h2>"
        '
        'Heading3ToolStripMenuItem
        '
        Me.Heading3ToolStripMenuItem.Name = "Heading3ToolStripMenuItem"
        Me.Heading3ToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.Heading3ToolStripMenuItem.Text = "Heading 3"
        Me.Heading3ToolStripMenuItem.ToolTipText = "<h3></h3>"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.DescriptionEncodingToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options..."
        '
        'DescriptionEncodingToolStripMenuItem
        '
        Me.DescriptionEncodingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLEncodeToolStripMenuItem, Me.HTMLDecodeToolStripMenuItem})
        Me.DescriptionEncodingToolStripMenuItem.Name = "DescriptionEncodingToolStripMenuItem"
        Me.DescriptionEncodingToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.DescriptionEncodingToolStripMenuItem.Text = "Encoding"
        '
        'HTMLEncodeToolStripMenuItem
        '
        Me.HTMLEncodeToolStripMenuItem.Name = "HTMLEncodeToolStripMenuItem"
        Me.HTMLEncodeToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.HTMLEncodeToolStripMenuItem.Text = "HTML Encode"
        '
        'HTMLDecodeToolStripMenuItem
        '
        Me.HTMLDecodeToolStripMenuItem.Name = "HTMLDecodeToolStripMenuItem"
        Me.HTMLDecodeToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.HTMLDecodeToolStripMenuItem.Text = "HTML Decode"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuAbout, Me.TableOfContentsToolStripMenuItem, Me.SearchHelpToolStripMenuItem, Me.ToolStripMenuItem15, Me.menuSupport, Me.CheckForUpdatesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'menuAbout
        '
        Me.menuAbout.Name = "menuAbout"
        Me.menuAbout.Size = New System.Drawing.Size(173, 22)
        Me.menuAbout.Text = "&About"
        '
        'TableOfContentsToolStripMenuItem
        '
        Me.TableOfContentsToolStripMenuItem.Image = CType(resources.GetObject("TableOfContentsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TableOfContentsToolStripMenuItem.Name = "TableOfContentsToolStripMenuItem"
        Me.TableOfContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.TableOfContentsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.TableOfContentsToolStripMenuItem.Text = "Contents"
        '
        'SearchHelpToolStripMenuItem
        '
        Me.SearchHelpToolStripMenuItem.Image = CType(resources.GetObject("SearchHelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchHelpToolStripMenuItem.Name = "SearchHelpToolStripMenuItem"
        Me.SearchHelpToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SearchHelpToolStripMenuItem.Text = "Search Help"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(170, 6)
        '
        'menuSupport
        '
        Me.menuSupport.Image = CType(resources.GetObject("menuSupport.Image"), System.Drawing.Image)
        Me.menuSupport.Name = "menuSupport"
        Me.menuSupport.Size = New System.Drawing.Size(173, 22)
        Me.menuSupport.Text = "Allevex Online"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "&Check For Updates"
        Me.CheckForUpdatesToolStripMenuItem.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.butProperties, Me.lbFeed, Me.cbFeed, Me.butAddChannel, Me.ToolStripSeparator3, Me.butNewItem, Me.butDeleteItem, Me.ToolStripSeparator1, Me.butSave, Me.butCheckSpelling, Me.butPublish, Me.ToolStripSeparator2, Me.menuOptions})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(726, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'butProperties
        '
        Me.butProperties.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.butProperties.Image = CType(resources.GetObject("butProperties.Image"), System.Drawing.Image)
        Me.butProperties.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.butProperties.Name = "butProperties"
        Me.butProperties.Size = New System.Drawing.Size(23, 22)
        Me.butProperties.Text = "ToolStripButton1"
        '
        'lbFeed
        '
        Me.lbFeed.Name = "lbFeed"
        Me.lbFeed.Size = New System.Drawing.Size(54, 22)
        Me.lbFeed.Text = "Channel:"
        '
        'cbFeed
        '
        Me.cbFeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFeed.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cbFeed.Name = "cbFeed"
        Me.cbFeed.Size = New System.Drawing.Size(270, 25)
        Me.cbFeed.ToolTipText = "Switch between channels..."
        '
        'butAddChannel
        '
        Me.butAddChannel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.butAddChannel.Enabled = False
        Me.butAddChannel.Image = CType(resources.GetObject("butAddChannel.Image"), System.Drawing.Image)
        Me.butAddChannel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.butAddChannel.Name = "butAddChannel"
        Me.butAddChannel.Size = New System.Drawing.Size(23, 22)
        Me.butAddChannel.Text = "Create New Channel"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'butNewItem
        '
        Me.butNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.butNewItem.Image = CType(resources.GetObject("butNewItem.Image"), System.Drawing.Image)
        Me.butNewItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.butNewItem.Name = "butNewItem"
        Me.butNewItem.Size = New System.Drawing.Size(23, 22)
        Me.butNewItem.Text = "New Item"
        '
        'butDeleteItem
        '
        Me.butDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.butDeleteItem.Image = CType(resources.GetObject("butDeleteItem.Image"), System.Drawing.Image)
        Me.butDeleteItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.butDeleteItem.Name = "butDeleteItem"
        Me.butDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.butDeleteItem.Text = "Delete Item"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'butSave
        '
        Me.butSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.butSave.Image = CType(resources.GetObject("butSave.Image"), System.Drawing.Image)
        Me.butSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.butSave.Name = "butSave"
        Me.butSave.Size = New System.Drawing.Size(23, 22)
        Me.butSave.Text = "Save"
        '
        'butCheckSpelling
        '
        Me.butCheckSpelling.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.butCheckSpelling.Image = CType(resources.GetObject("butCheckSpelling.Image"), System.Drawing.Image)
        Me.butCheckSpelling.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.butCheckSpelling.Name = "butCheckSpelling"
        Me.butCheckSpelling.Size = New System.Drawing.Size(23, 22)
        Me.butCheckSpelling.Text = "Check Spelling"
        '
        'butPublish
        '
        Me.butPublish.Image = CType(resources.GetObject("butPublish.Image"), System.Drawing.Image)
        Me.butPublish.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.butPublish.Name = "butPublish"
        Me.butPublish.Size = New System.Drawing.Size(94, 22)
        Me.butPublish.Text = "Publish Feed"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'menuOptions
        '
        Me.menuOptions.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.menuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuPreviewMode, Me.menuWordWrap})
        Me.menuOptions.Image = CType(resources.GetObject("menuOptions.Image"), System.Drawing.Image)
        Me.menuOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.menuOptions.Name = "menuOptions"
        Me.menuOptions.Size = New System.Drawing.Size(29, 22)
        Me.menuOptions.Text = "Display Options"
        '
        'menuPreviewMode
        '
        Me.menuPreviewMode.Image = CType(resources.GetObject("menuPreviewMode.Image"), System.Drawing.Image)
        Me.menuPreviewMode.Name = "menuPreviewMode"
        Me.menuPreviewMode.Size = New System.Drawing.Size(149, 22)
        Me.menuPreviewMode.Text = "Preview Mode"
        '
        'menuWordWrap
        '
        Me.menuWordWrap.Checked = True
        Me.menuWordWrap.CheckState = System.Windows.Forms.CheckState.Checked
        Me.menuWordWrap.Name = "menuWordWrap"
        Me.menuWordWrap.Size = New System.Drawing.Size(149, 22)
        Me.menuWordWrap.Text = "&Word Wrap"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSaved, Me.tsSite, Me.ToolStripStatusLabel3, Me.linkAllevex})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 423)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(726, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripSaved
        '
        Me.ToolStripSaved.Name = "ToolStripSaved"
        Me.ToolStripSaved.Size = New System.Drawing.Size(511, 17)
        Me.ToolStripSaved.Spring = True
        Me.ToolStripSaved.Text = "idle."
        Me.ToolStripSaved.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripSaved.ToolTipText = "Save State"
        '
        'tsSite
        '
        Me.tsSite.Name = "tsSite"
        Me.tsSite.Size = New System.Drawing.Size(50, 17)
        Me.tsSite.Text = "[no site]"
        Me.tsSite.ToolTipText = "If a site is being used, this shows the name of it."
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(19, 17)
        Me.ToolStripStatusLabel3.Text = "    "
        '
        'linkAllevex
        '
        Me.linkAllevex.IsLink = True
        Me.linkAllevex.Name = "linkAllevex"
        Me.linkAllevex.Size = New System.Drawing.Size(131, 17)
        Me.linkAllevex.Text = "allevex.example"
        Me.linkAllevex.ToolTipText = "Visit allevex software online!"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SplitContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(6)
        Me.Panel1.Size = New System.Drawing.Size(726, 374)
        Me.Panel1.TabIndex = 6
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(6, 6)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer2.Panel2.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SplitContainer2.Panel2MinSize = 60
        Me.SplitContainer2.Size = New System.Drawing.Size(714, 362)
        Me.SplitContainer2.SplitterDistance = 239
        Me.SplitContainer2.TabIndex = 8
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(10)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgItems)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackgroundImage = CType(resources.GetObject("SplitContainer1.Panel2.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SplitContainer1.Panel2.Controls.Add(Me.ItemEditor)
        Me.SplitContainer1.Size = New System.Drawing.Size(714, 239)
        Me.SplitContainer1.SplitterDistance = 181
        Me.SplitContainer1.TabIndex = 7
        '
        'dgItems
        '
        Me.dgItems.AllowUserToAddRows = False
        Me.dgItems.AllowUserToDeleteRows = False
        Me.dgItems.AllowUserToResizeColumns = False
        Me.dgItems.AllowUserToResizeRows = False
        Me.dgItems.BackgroundColor = System.Drawing.Color.White
        Me.dgItems.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgItems.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coImage, Me.coItems})
        Me.dgItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgItems.Location = New System.Drawing.Point(0, 0)
        Me.dgItems.MultiSelect = False
        Me.dgItems.Name = "dgItems"
        Me.dgItems.RowHeadersVisible = False
        Me.dgItems.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgItems.Size = New System.Drawing.Size(181, 239)
        Me.dgItems.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.dgItems, "Select an article to edit or view.")
        '
        'ItemEditor
        '
        Me.ItemEditor.Controls.Add(Me.TabPage1)
        Me.ItemEditor.Controls.Add(Me.TabPage4)
        Me.ItemEditor.Controls.Add(Me.TabPage2)
        Me.ItemEditor.Controls.Add(Me.TabPage3)
        Me.ItemEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemEditor.Location = New System.Drawing.Point(0, 0)
        Me.ItemEditor.Name = "ItemEditor"
        Me.ItemEditor.SelectedIndex = 0
        Me.ItemEditor.Size = New System.Drawing.Size(529, 239)
        Me.ItemEditor.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.butNow)
        Me.TabPage1.Controls.Add(Me.butRealVal)
        Me.TabPage1.Controls.Add(Me.dtPubDate)
        Me.TabPage1.Controls.Add(Me.lbPubDate)
        Me.TabPage1.Controls.Add(Me.tbLink)
        Me.TabPage1.Controls.Add(Me.lbLink)
        Me.TabPage1.Controls.Add(Me.tbDescription)
        Me.TabPage1.Controls.Add(Me.lbDescription)
        Me.TabPage1.Controls.Add(Me.tbTitle)
        Me.TabPage1.Controls.Add(Me.lbTitle)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(521, 213)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'butNow
        '
        Me.butNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butNow.Location = New System.Drawing.Point(417, 182)
        Me.butNow.Name = "butNow"
        Me.butNow.Size = New System.Drawing.Size(45, 22)
        Me.butNow.TabIndex = 9
        Me.butNow.Text = "Now"
        Me.ToolTip1.SetToolTip(Me.butNow, "Set the PubDate to now.")
        Me.butNow.UseVisualStyleBackColor = True
        '
        'butRealVal
        '
        Me.butRealVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butRealVal.Location = New System.Drawing.Point(340, 182)
        Me.butRealVal.Name = "butRealVal"
        Me.butRealVal.Size = New System.Drawing.Size(71, 22)
        Me.butRealVal.TabIndex = 8
        Me.butRealVal.Text = "Real Value"
        Me.ToolTip1.SetToolTip(Me.butRealVal, "View the RSS formatted datetime string.")
        Me.butRealVal.UseVisualStyleBackColor = True
        '
        'dtPubDate
        '
        Me.dtPubDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtPubDate.CustomFormat = "dddd ddMMMM yyyy - HH:mm:ss"
        Me.dtPubDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtPubDate.Location = New System.Drawing.Point(86, 183)
        Me.dtPubDate.Name = "dtPubDate"
        Me.dtPubDate.Size = New System.Drawing.Size(248, 21)
        Me.dtPubDate.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.dtPubDate, "Set the date this article is to be released.")
        '
        'lbPubDate
        '
        Me.lbPubDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbPubDate.AutoSize = True
        Me.lbPubDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPubDate.Location = New System.Drawing.Point(13, 186)
        Me.lbPubDate.Name = "lbPubDate"
        Me.lbPubDate.Size = New System.Drawing.Size(58, 14)
        Me.lbPubDate.TabIndex = 6
        Me.lbPubDate.Text = "Pub Date"
        '
        'tbLink
        '
        Me.tbLink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLink.Location = New System.Drawing.Point(86, 155)
        Me.tbLink.Name = "tbLink"
        Me.tbLink.Size = New System.Drawing.Size(424, 22)
        Me.tbLink.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.tbLink, "Give this article a link to visit.")
        '
        'lbLink
        '
        Me.lbLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbLink.AutoSize = True
        Me.lbLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLink.Location = New System.Drawing.Point(13, 158)
        Me.lbLink.Name = "lbLink"
        Me.lbLink.Size = New System.Drawing.Size(28, 14)
        Me.lbLink.TabIndex = 4
        Me.lbLink.Text = "Link"
        '
        'tbDescription
        '
        Me.tbDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbDescription.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDescription.HideSelection = False
        Me.tbDescription.Location = New System.Drawing.Point(86, 38)
        Me.tbDescription.Multiline = True
        Me.tbDescription.Name = "tbDescription"
        Me.tbDescription.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbDescription.Size = New System.Drawing.Size(424, 111)
        Me.tbDescription.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.tbDescription, "Change the description (main body) of this article.")
        '
        'lbDescription
        '
        Me.lbDescription.AutoSize = True
        Me.lbDescription.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDescription.Location = New System.Drawing.Point(13, 41)
        Me.lbDescription.Name = "lbDescription"
        Me.lbDescription.Size = New System.Drawing.Size(67, 14)
        Me.lbDescription.TabIndex = 2
        Me.lbDescription.Text = "Description"
        '
        'tbTitle
        '
        Me.tbTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTitle.Location = New System.Drawing.Point(86, 11)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(424, 22)
        Me.tbTitle.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.tbTitle, "Change the title of this article.")
        '
        'lbTitle
        '
        Me.lbTitle.AutoSize = True
        Me.lbTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle.Location = New System.Drawing.Point(13, 14)
        Me.lbTitle.Name = "lbTitle"
        Me.lbTitle.Size = New System.Drawing.Size(31, 14)
        Me.lbTitle.TabIndex = 0
        Me.lbTitle.Text = "Title"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(521, 213)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Preview"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Web1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbPublished, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(521, 213)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Web1
        '
        Me.Web1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Web1.Location = New System.Drawing.Point(3, 3)
        Me.Web1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Web1.Name = "Web1"
        Me.Web1.Size = New System.Drawing.Size(515, 169)
        Me.Web1.TabIndex = 1
        '
        'lbPublished
        '
        Me.lbPublished.BackColor = System.Drawing.Color.Black
        Me.lbPublished.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbPublished.ForeColor = System.Drawing.Color.White
        Me.lbPublished.Location = New System.Drawing.Point(3, 178)
        Me.lbPublished.Margin = New System.Windows.Forms.Padding(3)
        Me.lbPublished.Name = "lbPublished"
        Me.lbPublished.Size = New System.Drawing.Size(515, 32)
        Me.lbPublished.TabIndex = 2
        Me.lbPublished.Text = " Published: "
        Me.lbPublished.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tbDomain)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.checkPerma)
        Me.TabPage2.Controls.Add(Me.butGenGUID)
        Me.TabPage2.Controls.Add(Me.tbAuthor)
        Me.TabPage2.Controls.Add(Me.lbAuthor)
        Me.TabPage2.Controls.Add(Me.tbGUID)
        Me.TabPage2.Controls.Add(Me.lbGUID)
        Me.TabPage2.Controls.Add(Me.tbCategory)
        Me.TabPage2.Controls.Add(Me.lbCategory)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(521, 213)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Optional"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tbDomain
        '
        Me.tbDomain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbDomain.Location = New System.Drawing.Point(394, 12)
        Me.tbDomain.Name = "tbDomain"
        Me.tbDomain.Size = New System.Drawing.Size(116, 21)
        Me.tbDomain.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.tbDomain, "The domain this category belongs.")
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(341, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 14)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Domain"
        '
        'checkPerma
        '
        Me.checkPerma.AutoSize = True
        Me.checkPerma.Location = New System.Drawing.Point(86, 69)
        Me.checkPerma.Name = "checkPerma"
        Me.checkPerma.Size = New System.Drawing.Size(111, 17)
        Me.checkPerma.TabIndex = 9
        Me.checkPerma.Text = "Is Permanent Link"
        Me.checkPerma.UseVisualStyleBackColor = True
        '
        'butGenGUID
        '
        Me.butGenGUID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butGenGUID.Location = New System.Drawing.Point(442, 38)
        Me.butGenGUID.Name = "butGenGUID"
        Me.butGenGUID.Size = New System.Drawing.Size(69, 23)
        Me.butGenGUID.TabIndex = 8
        Me.butGenGUID.Text = "&Generate"
        Me.butGenGUID.UseVisualStyleBackColor = True
        '
        'tbAuthor
        '
        Me.tbAuthor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbAuthor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAuthor.Location = New System.Drawing.Point(86, 92)
        Me.tbAuthor.Name = "tbAuthor"
        Me.tbAuthor.Size = New System.Drawing.Size(424, 22)
        Me.tbAuthor.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.tbAuthor, "The person who created this article.")
        '
        'lbAuthor
        '
        Me.lbAuthor.AutoSize = True
        Me.lbAuthor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAuthor.Location = New System.Drawing.Point(13, 95)
        Me.lbAuthor.Name = "lbAuthor"
        Me.lbAuthor.Size = New System.Drawing.Size(45, 14)
        Me.lbAuthor.TabIndex = 6
        Me.lbAuthor.Text = "Author"
        '
        'tbGUID
        '
        Me.tbGUID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbGUID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGUID.Location = New System.Drawing.Point(86, 39)
        Me.tbGUID.Name = "tbGUID"
        Me.tbGUID.Size = New System.Drawing.Size(350, 22)
        Me.tbGUID.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.tbGUID, "Unique key identity or url.")
        '
        'lbGUID
        '
        Me.lbGUID.AutoSize = True
        Me.lbGUID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGUID.Location = New System.Drawing.Point(13, 42)
        Me.lbGUID.Name = "lbGUID"
        Me.lbGUID.Size = New System.Drawing.Size(35, 14)
        Me.lbGUID.TabIndex = 4
        Me.lbGUID.Text = "GUID"
        '
        'tbCategory
        '
        Me.tbCategory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbCategory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCategory.Location = New System.Drawing.Point(86, 11)
        Me.tbCategory.Name = "tbCategory"
        Me.tbCategory.Size = New System.Drawing.Size(249, 22)
        Me.tbCategory.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.tbCategory, "The article's category.")
        '
        'lbCategory
        '
        Me.lbCategory.AutoSize = True
        Me.lbCategory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCategory.Location = New System.Drawing.Point(13, 14)
        Me.lbCategory.Name = "lbCategory"
        Me.lbCategory.Size = New System.Drawing.Size(56, 14)
        Me.lbCategory.TabIndex = 2
        Me.lbCategory.Text = "Category"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lbUnhandled)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(521, 213)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Advanced"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lbUnhandled
        '
        Me.lbUnhandled.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbUnhandled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbUnhandled.FormattingEnabled = True
        Me.lbUnhandled.ItemHeight = 14
        Me.lbUnhandled.Location = New System.Drawing.Point(137, 14)
        Me.lbUnhandled.Name = "lbUnhandled"
        Me.lbUnhandled.Size = New System.Drawing.Size(368, 172)
        Me.lbUnhandled.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.lbUnhandled, "Tags that are not yet readable by NewsBox.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Unhandled Tags"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(1, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(712, 113)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.dgTransfers)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(704, 87)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Transfers"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'dgTransfers
        '
        Me.dgTransfers.AllowUserToAddRows = False
        Me.dgTransfers.AllowUserToDeleteRows = False
        Me.dgTransfers.AllowUserToResizeColumns = False
        Me.dgTransfers.AllowUserToResizeRows = False
        Me.dgTransfers.BackgroundColor = System.Drawing.Color.White
        Me.dgTransfers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgTransfers.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgTransfers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTransfers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn1, Me.coDest, Me.coSize, Me.soSpeed, Me.coDate})
        Me.dgTransfers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgTransfers.Location = New System.Drawing.Point(3, 3)
        Me.dgTransfers.MultiSelect = False
        Me.dgTransfers.Name = "dgTransfers"
        Me.dgTransfers.RowHeadersVisible = False
        Me.dgTransfers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTransfers.Size = New System.Drawing.Size(698, 81)
        Me.dgTransfers.TabIndex = 5
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn1.HeaderText = " "
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 21
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'coDest
        '
        Me.coDest.HeaderText = "Server"
        Me.coDest.Name = "coDest"
        Me.coDest.ReadOnly = True
        '
        'coSize
        '
        Me.coSize.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.coSize.HeaderText = "Size"
        Me.coSize.Name = "coSize"
        Me.coSize.ReadOnly = True
        Me.coSize.Width = 51
        '
        'soSpeed
        '
        Me.soSpeed.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.soSpeed.HeaderText = "Status"
        Me.soSpeed.Name = "soSpeed"
        Me.soSpeed.ReadOnly = True
        Me.soSpeed.Width = 63
        '
        'coDate
        '
        Me.coDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.coDate.HeaderText = "Date"
        Me.coDate.Name = "coDate"
        Me.coDate.ReadOnly = True
        Me.coDate.Width = 55
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "rss-icon.png")
        '
        'ImageTransfer
        '
        Me.ImageTransfer.ImageStream = CType(resources.GetObject("ImageTransfer.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageTransfer.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageTransfer.Images.SetKeyName(0, "BuilderDialog_moveup.bmp")
        Me.ImageTransfer.Images.SetKeyName(1, "SuccessComplete.bmp")
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'coImage
        '
        Me.coImage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.coImage.HeaderText = " "
        Me.coImage.Name = "coImage"
        Me.coImage.ReadOnly = True
        Me.coImage.Width = 21
        '
        'coItems
        '
        Me.coItems.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.coItems.HeaderText = "Articles"
        Me.coItems.Name = "coItems"
        Me.coItems.ReadOnly = True
        Me.coItems.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.coItems.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(726, 445)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(550, 400)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewsBox"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ItemEditor.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.dgTransfers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNewFeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuOpenFeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveFeed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuUndo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuRedo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuCheckSpelling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuToolbar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuStatusBar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuTransferLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuNewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDuplicate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDeleteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSupport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents lbFeed As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cbFeed As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents butNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents butDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents butSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents butCheckSpelling As System.Windows.Forms.ToolStripButton
    Friend WithEvents butPublish As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripSaved As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents linkAllevex As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgItems As System.Windows.Forms.DataGridView
    Friend WithEvents ItemEditor As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents dtPubDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbPubDate As System.Windows.Forms.Label
    Friend WithEvents tbLink As System.Windows.Forms.TextBox
    Friend WithEvents lbLink As System.Windows.Forms.Label
    Friend WithEvents tbDescription As System.Windows.Forms.TextBox
    Friend WithEvents lbDescription As System.Windows.Forms.Label
End Class
