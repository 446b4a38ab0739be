<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgManagePlaces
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgManagePlaces))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tbWebAddress = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbFileBrowse = New System.Windows.Forms.Button
        Me.tbFile = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.butTestConnection = New System.Windows.Forms.Button
        Me.checkIPv6 = New System.Windows.Forms.CheckBox
        Me.checkPassiveFTP = New System.Windows.Forms.CheckBox
        Me.tbRemotePort = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tbPath = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.checkShowPassword = New System.Windows.Forms.CheckBox
        Me.tbPassword = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbUser = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbDescription = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbRemoteName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.butScanFeeds = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.butFlushCache = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.butUseFile = New System.Windows.Forms.Button
        Me.lbBrowsePath = New System.Windows.Forms.ComboBox
        Me.butCreateFolder = New System.Windows.Forms.Button
        Me.butDeleteFile = New System.Windows.Forms.Button
        Me.butUseThisPath = New System.Windows.Forms.Button
        Me.butFolderUp = New System.Windows.Forms.Button
        Me.tbBrowser = New System.Windows.Forms.TreeView
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.tbComments = New System.Windows.Forms.TextBox
        Me.butClose = New System.Windows.Forms.Button
        Me.butDelete = New System.Windows.Forms.Button
        Me.butSaveChanges = New System.Windows.Forms.Button
        Me.butNew = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.lstPlaces = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.butRefresh = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.butClone = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(70, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(511, 46)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Sites are FTP profiles that NewsBox can remember. help speed up downloading and p" & _
            "ublishing of your feeds, use this dialog to create and edit or delete your site " & _
            "profiles!"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(593, 75)
        Me.Panel1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 47)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "What Are Sites?"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(386, 315)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.tbWebAddress)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.tbFileBrowse)
        Me.TabPage1.Controls.Add(Me.tbFile)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.butTestConnection)
        Me.TabPage1.Controls.Add(Me.checkIPv6)
        Me.TabPage1.Controls.Add(Me.checkPassiveFTP)
        Me.TabPage1.Controls.Add(Me.tbRemotePort)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.tbPath)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.checkShowPassword)
        Me.TabPage1.Controls.Add(Me.tbPassword)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.tbUser)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.tbDescription)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.tbRemoteName)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(378, 289)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Properties"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'tbWebAddress
        '
        Me.tbWebAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbWebAddress.Location = New System.Drawing.Point(96, 35)
        Me.tbWebAddress.Name = "tbWebAddress"
        Me.tbWebAddress.Size = New System.Drawing.Size(271, 21)
        Me.tbWebAddress.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "FTP Server:"
        '
        'tbFileBrowse
        '
        Me.tbFileBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbFileBrowse.Location = New System.Drawing.Point(306, 115)
        Me.tbFileBrowse.Name = "tbFileBrowse"
        Me.tbFileBrowse.Size = New System.Drawing.Size(61, 22)
        Me.tbFileBrowse.TabIndex = 6
        Me.tbFileBrowse.Text = "Browse"
        Me.tbFileBrowse.UseVisualStyleBackColor = True
        '
        'tbFile
        '
        Me.tbFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbFile.Location = New System.Drawing.Point(96, 116)
        Me.tbFile.Name = "tbFile"
        Me.tbFile.Size = New System.Drawing.Size(204, 21)
        Me.tbFile.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 119)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Feed File:"
        '
        'butTestConnection
        '
        Me.butTestConnection.Location = New System.Drawing.Point(95, 243)
        Me.butTestConnection.Name = "butTestConnection"
        Me.butTestConnection.Size = New System.Drawing.Size(95, 25)
        Me.butTestConnection.TabIndex = 12
        Me.butTestConnection.Text = "Test Connection"
        Me.butTestConnection.UseVisualStyleBackColor = True
        '
        'checkIPv6
        '
        Me.checkIPv6.AutoSize = True
        Me.checkIPv6.Enabled = False
        Me.checkIPv6.Location = New System.Drawing.Point(96, 222)
        Me.checkIPv6.Name = "checkIPv6"
        Me.checkIPv6.Size = New System.Drawing.Size(144, 17)
        Me.checkIPv6.TabIndex = 11
        Me.checkIPv6.Text = "Use IPv6 transfer mode."
        Me.checkIPv6.UseVisualStyleBackColor = True
        '
        'checkPassiveFTP
        '
        Me.checkPassiveFTP.AutoSize = True
        Me.checkPassiveFTP.Enabled = False
        Me.checkPassiveFTP.Location = New System.Drawing.Point(96, 199)
        Me.checkPassiveFTP.Name = "checkPassiveFTP"
        Me.checkPassiveFTP.Size = New System.Drawing.Size(104, 17)
        Me.checkPassiveFTP.TabIndex = 10
        Me.checkPassiveFTP.Text = "Use Passive FTP"
        Me.checkPassiveFTP.UseVisualStyleBackColor = True
        '
        'tbRemotePort
        '
        Me.tbRemotePort.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbRemotePort.Location = New System.Drawing.Point(321, 62)
        Me.tbRemotePort.Name = "tbRemotePort"
        Me.tbRemotePort.Size = New System.Drawing.Size(46, 21)
        Me.tbRemotePort.TabIndex = 3
        Me.tbRemotePort.Text = "21"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(285, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Port:"
        '
        'tbPath
        '
        Me.tbPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPath.Location = New System.Drawing.Point(96, 62)
        Me.tbPath.Name = "tbPath"
        Me.tbPath.Size = New System.Drawing.Size(178, 21)
        Me.tbPath.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Path:"
        '
        'checkShowPassword
        '
        Me.checkShowPassword.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkShowPassword.AutoSize = True
        Me.checkShowPassword.Location = New System.Drawing.Point(320, 174)
        Me.checkShowPassword.Name = "checkShowPassword"
        Me.checkShowPassword.Size = New System.Drawing.Size(52, 17)
        Me.checkShowPassword.TabIndex = 9
        Me.checkShowPassword.Text = "Show"
        Me.checkShowPassword.UseVisualStyleBackColor = True
        '
        'tbPassword
        '
        Me.tbPassword.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbPassword.Location = New System.Drawing.Point(96, 172)
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.Size = New System.Drawing.Size(220, 21)
        Me.tbPassword.TabIndex = 8
        Me.tbPassword.UseSystemPasswordChar = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 175)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Password:"
        '
        'tbUser
        '
        Me.tbUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbUser.Location = New System.Drawing.Point(96, 145)
        Me.tbUser.Name = "tbUser"
        Me.tbUser.Size = New System.Drawing.Size(272, 21)
        Me.tbUser.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "User:"
        '
        'tbDescription
        '
        Me.tbDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbDescription.Location = New System.Drawing.Point(96, 89)
        Me.tbDescription.Name = "tbDescription"
        Me.tbDescription.Size = New System.Drawing.Size(272, 21)
        Me.tbDescription.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Description:"
        '
        'tbRemoteName
        '
        Me.tbRemoteName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbRemoteName.Location = New System.Drawing.Point(95, 8)
        Me.tbRemoteName.Name = "tbRemoteName"
        Me.tbRemoteName.Size = New System.Drawing.Size(271, 21)
        Me.tbRemoteName.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Web Address:"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.butScanFeeds)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.butFlushCache)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(378, 289)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Tools"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Enabled = False
        Me.Label10.Location = New System.Drawing.Point(107, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(251, 28)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Cache all feeds on this server, saves download time for large feeds."
        '
        'butScanFeeds
        '
        Me.butScanFeeds.Enabled = False
        Me.butScanFeeds.Location = New System.Drawing.Point(6, 37)
        Me.butScanFeeds.Name = "butScanFeeds"
        Me.butScanFeeds.Size = New System.Drawing.Size(95, 25)
        Me.butScanFeeds.TabIndex = 19
        Me.butScanFeeds.Text = "Scan Feeds"
        Me.butScanFeeds.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(107, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "0 File(s) of which total 0 KB"
        '
        'butFlushCache
        '
        Me.butFlushCache.Enabled = False
        Me.butFlushCache.Location = New System.Drawing.Point(6, 6)
        Me.butFlushCache.Name = "butFlushCache"
        Me.butFlushCache.Size = New System.Drawing.Size(95, 25)
        Me.butFlushCache.TabIndex = 17
        Me.butFlushCache.Text = "Flush Cache"
        Me.butFlushCache.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage3.Controls.Add(Me.butUseFile)
        Me.TabPage3.Controls.Add(Me.lbBrowsePath)
        Me.TabPage3.Controls.Add(Me.butCreateFolder)
        Me.TabPage3.Controls.Add(Me.butDeleteFile)
        Me.TabPage3.Controls.Add(Me.butUseThisPath)
        Me.TabPage3.Controls.Add(Me.butFolderUp)
        Me.TabPage3.Controls.Add(Me.tbBrowser)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(378, 289)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Browse FTP"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'butUseFile
        '
        Me.butUseFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butUseFile.Location = New System.Drawing.Point(98, 256)
        Me.butUseFile.Name = "butUseFile"
        Me.butUseFile.Size = New System.Drawing.Size(98, 25)
        Me.butUseFile.TabIndex = 7
        Me.butUseFile.Text = "Use Selected File"
        Me.butUseFile.UseVisualStyleBackColor = True
        '
        'lbBrowsePath
        '
        Me.lbBrowsePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbBrowsePath.FormattingEnabled = True
        Me.lbBrowsePath.Location = New System.Drawing.Point(10, 37)
        Me.lbBrowsePath.Name = "lbBrowsePath"
        Me.lbBrowsePath.Size = New System.Drawing.Size(359, 21)
        Me.lbBrowsePath.TabIndex = 4
        Me.lbBrowsePath.Text = "/"
        '
        'butCreateFolder
        '
        Me.butCreateFolder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butCreateFolder.Image = CType(resources.GetObject("butCreateFolder.Image"), System.Drawing.Image)
        Me.butCreateFolder.Location = New System.Drawing.Point(343, 6)
        Me.butCreateFolder.Name = "butCreateFolder"
        Me.butCreateFolder.Size = New System.Drawing.Size(26, 25)
        Me.butCreateFolder.TabIndex = 3
        Me.butCreateFolder.UseVisualStyleBackColor = True
        '
        'butDeleteFile
        '
        Me.butDeleteFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butDeleteFile.Enabled = False
        Me.butDeleteFile.Image = CType(resources.GetObject("butDeleteFile.Image"), System.Drawing.Image)
        Me.butDeleteFile.Location = New System.Drawing.Point(311, 6)
        Me.butDeleteFile.Name = "butDeleteFile"
        Me.butDeleteFile.Size = New System.Drawing.Size(26, 25)
        Me.butDeleteFile.TabIndex = 2
        Me.butDeleteFile.UseVisualStyleBackColor = True
        '
        'butUseThisPath
        '
        Me.butUseThisPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butUseThisPath.Location = New System.Drawing.Point(9, 256)
        Me.butUseThisPath.Name = "butUseThisPath"
        Me.butUseThisPath.Size = New System.Drawing.Size(83, 25)
        Me.butUseThisPath.TabIndex = 6
        Me.butUseThisPath.Text = "Use This Path"
        Me.butUseThisPath.UseVisualStyleBackColor = True
        '
        'butFolderUp
        '
        Me.butFolderUp.Image = CType(resources.GetObject("butFolderUp.Image"), System.Drawing.Image)
        Me.butFolderUp.Location = New System.Drawing.Point(78, 6)
        Me.butFolderUp.Name = "butFolderUp"
        Me.butFolderUp.Size = New System.Drawing.Size(26, 25)
        Me.butFolderUp.TabIndex = 1
        Me.butFolderUp.UseVisualStyleBackColor = True
        '
        'tbBrowser
        '
        Me.tbBrowser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbBrowser.HideSelection = False
        Me.tbBrowser.ImageIndex = 0
        Me.tbBrowser.ImageList = Me.ImageList2
        Me.tbBrowser.Location = New System.Drawing.Point(10, 61)
        Me.tbBrowser.Name = "tbBrowser"
        Me.tbBrowser.SelectedImageIndex = 0
        Me.tbBrowser.Size = New System.Drawing.Size(359, 188)
        Me.tbBrowser.TabIndex = 5
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "folderopen.ico")
        Me.ImageList2.Images.SetKeyName(1, "document.ico")
        Me.ImageList2.Images.SetKeyName(2, "GenericMusicDoc.ico")
        Me.ImageList2.Images.SetKeyName(3, "app.ico")
        Me.ImageList2.Images.SetKeyName(4, "GenericPicDoc.ico")
        Me.ImageList2.Images.SetKeyName(5, "GenVideoDoc.ico")
        Me.ImageList2.Images.SetKeyName(6, "Web_XML.ico")
        Me.ImageList2.Images.SetKeyName(7, "rar_icon.gif")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 25)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Refresh"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.DarkGray
        Me.TabPage4.Controls.Add(Me.tbComments)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(378, 289)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Comments"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'tbComments
        '
        Me.tbComments.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbComments.Location = New System.Drawing.Point(10, 9)
        Me.tbComments.Multiline = True
        Me.tbComments.Name = "tbComments"
        Me.tbComments.Size = New System.Drawing.Size(358, 269)
        Me.tbComments.TabIndex = 0
        '
        'butClose
        '
        Me.butClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butClose.Location = New System.Drawing.Point(513, 400)
        Me.butClose.Name = "butClose"
        Me.butClose.Size = New System.Drawing.Size(71, 30)
        Me.butClose.TabIndex = 6
        Me.butClose.Text = "&Close"
        Me.butClose.UseVisualStyleBackColor = True
        '
        'butDelete
        '
        Me.butDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butDelete.Location = New System.Drawing.Point(67, 400)
        Me.butDelete.Name = "butDelete"
        Me.butDelete.Size = New System.Drawing.Size(53, 30)
        Me.butDelete.TabIndex = 2
        Me.butDelete.Text = "&Delete"
        Me.butDelete.UseVisualStyleBackColor = True
        '
        'butSaveChanges
        '
        Me.butSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butSaveChanges.Location = New System.Drawing.Point(420, 400)
        Me.butSaveChanges.Name = "butSaveChanges"
        Me.butSaveChanges.Size = New System.Drawing.Size(87, 30)
        Me.butSaveChanges.TabIndex = 5
        Me.butSaveChanges.Text = "&Save Changes"
        Me.butSaveChanges.UseVisualStyleBackColor = True
        '
        'butNew
        '
        Me.butNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butNew.Location = New System.Drawing.Point(8, 400)
        Me.butNew.Name = "butNew"
        Me.butNew.Size = New System.Drawing.Size(53, 30)
        Me.butNew.TabIndex = 1
        Me.butNew.Text = "&New"
        Me.butNew.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(5, 80)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.lstPlaces)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(584, 315)
        Me.SplitContainer1.SplitterDistance = 194
        Me.SplitContainer1.TabIndex = 0
        '
        'lstPlaces
        '
        Me.lstPlaces.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstPlaces.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstPlaces.FullRowSelect = True
        Me.lstPlaces.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstPlaces.HideSelection = False
        Me.lstPlaces.LabelEdit = True
        Me.lstPlaces.Location = New System.Drawing.Point(0, 0)
        Me.lstPlaces.MultiSelect = False
        Me.lstPlaces.Name = "lstPlaces"
        Me.lstPlaces.ShowGroups = False
        Me.lstPlaces.Size = New System.Drawing.Size(194, 315)
        Me.lstPlaces.SmallImageList = Me.ImageList1
        Me.lstPlaces.TabIndex = 0
        Me.lstPlaces.UseCompatibleStateImageBehavior = False
        Me.lstPlaces.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Sites"
        Me.ColumnHeader1.Width = 167
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "connect_toNetwork.ico")
        '
        'butRefresh
        '
        Me.butRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butRefresh.Location = New System.Drawing.Point(199, 400)
        Me.butRefresh.Name = "butRefresh"
        Me.butRefresh.Size = New System.Drawing.Size(69, 30)
        Me.butRefresh.TabIndex = 4
        Me.butRefresh.Text = "&Refresh"
        Me.butRefresh.UseVisualStyleBackColor = True
        Me.butRefresh.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'butClone
        '
        Me.butClone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butClone.Location = New System.Drawing.Point(126, 400)
        Me.butClone.Name = "butClone"
        Me.butClone.Size = New System.Drawing.Size(56, 30)
        Me.butClone.TabIndex = 3
        Me.butClone.Text = "&Clone"
        Me.butClone.UseVisualStyleBackColor = True
        Me.butClone.Visible = False
        '
        'dlgManagePlaces
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(593, 438)
        Me.Controls.Add(Me.butClone)
        Me.Controls.Add(Me.butRefresh)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.butSaveChanges)
        Me.Controls.Add(Me.butDelete)
        Me.Controls.Add(Me.butNew)
        Me.Controls.Add(Me.butClose)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "dlgManagePlaces"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Sites"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents checkShowPassword As System.Windows.Forms.CheckBox
    Friend WithEvents tbPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbUser As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbRemoteName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents checkPassiveFTP As System.Windows.Forms.CheckBox
    Friend WithEvents tbRemotePort As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbPath As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents butClose As System.Windows.Forms.Button
    Friend WithEvents butDelete As System.Windows.Forms.Button
    Friend WithEvents butSaveChanges As System.Windows.Forms.Button
    Friend WithEvents butNew As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents checkIPv6 As System.Windows.Forms.CheckBox
    Friend WithEvents butTestConnection As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents butScanFeeds As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents butFlushCache As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents tbBrowser As System.Windows.Forms.TreeView
    Friend WithEvents tbComments As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents butRefresh As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lstPlaces As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents butFolderUp As System.Windows.Forms.Button
    Friend WithEvents butUseThisPath As System.Windows.Forms.Button
    Friend WithEvents butCreateFolder As System.Windows.Forms.Button
    Friend WithEvents butDeleteFile As System.Windows.Forms.Button
    Friend WithEvents lbBrowsePath As System.Windows.Forms.ComboBox
    Friend WithEvents tbFileBrowse As System.Windows.Forms.Button
    Friend WithEvents tbFile As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents butUseFile As System.Windows.Forms.Button
    Friend WithEvents butClone As System.Windows.Forms.Button
    Friend WithEvents tbWebAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
