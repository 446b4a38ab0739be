<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgChannelProperties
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgChannelProperties))
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.tbDomain = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.checkPerma = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.tbAuthor = New System.Windows.Forms.TextBox
        Me.lbAuthor = New System.Windows.Forms.Label
        Me.tbGUID = New System.Windows.Forms.TextBox
        Me.lbGUID = New System.Windows.Forms.Label
        Me.tbCategory = New System.Windows.Forms.TextBox
        Me.lbCategory = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.lbUnhandled = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.butReload = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbImageHeight = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbImageWidth = New System.Windows.Forms.TextBox
        Me.butBrowseImage = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbImageURL = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbImageLink = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tbImageDesc = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbImageTitle = New System.Windows.Forms.TextBox
        Me.pbImagePreview = New System.Windows.Forms.PictureBox
        Me.butSaveChanges = New System.Windows.Forms.Button
        Me.butClose = New System.Windows.Forms.Button
        Me.ItemEditor.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.pbImagePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Channel Properties"
        '
        'ItemEditor
        '
        Me.ItemEditor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ItemEditor.Controls.Add(Me.TabPage1)
        Me.ItemEditor.Controls.Add(Me.TabPage2)
        Me.ItemEditor.Controls.Add(Me.TabPage3)
        Me.ItemEditor.Controls.Add(Me.TabPage4)
        Me.ItemEditor.Location = New System.Drawing.Point(13, 44)
        Me.ItemEditor.Name = "ItemEditor"
        Me.ItemEditor.SelectedIndex = 0
        Me.ItemEditor.Size = New System.Drawing.Size(492, 317)
        Me.ItemEditor.TabIndex = 0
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
        Me.TabPage1.Size = New System.Drawing.Size(484, 291)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'butNow
        '
        Me.butNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butNow.Location = New System.Drawing.Point(415, 260)
        Me.butNow.Name = "butNow"
        Me.butNow.Size = New System.Drawing.Size(45, 22)
        Me.butNow.TabIndex = 5
        Me.butNow.Text = "Now"
        Me.butNow.UseVisualStyleBackColor = True
        '
        'butRealVal
        '
        Me.butRealVal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.butRealVal.Location = New System.Drawing.Point(338, 260)
        Me.butRealVal.Name = "butRealVal"
        Me.butRealVal.Size = New System.Drawing.Size(71, 22)
        Me.butRealVal.TabIndex = 4
        Me.butRealVal.Text = "Real Value"
        Me.butRealVal.UseVisualStyleBackColor = True
        '
        'dtPubDate
        '
        Me.dtPubDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtPubDate.CustomFormat = "dddd ddMMMM yyyy - HH:mm:ss"
        Me.dtPubDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtPubDate.Location = New System.Drawing.Point(84, 261)
        Me.dtPubDate.Name = "dtPubDate"
        Me.dtPubDate.Size = New System.Drawing.Size(248, 21)
        Me.dtPubDate.TabIndex = 3
        '
        'lbPubDate
        '
        Me.lbPubDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbPubDate.AutoSize = True
        Me.lbPubDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPubDate.Location = New System.Drawing.Point(11, 264)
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
        Me.tbLink.Location = New System.Drawing.Point(84, 233)
        Me.tbLink.Name = "tbLink"
        Me.tbLink.Size = New System.Drawing.Size(388, 22)
        Me.tbLink.TabIndex = 2
        '
        'lbLink
        '
        Me.lbLink.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbLink.AutoSize = True
        Me.lbLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbLink.Location = New System.Drawing.Point(11, 236)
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
        Me.tbDescription.Location = New System.Drawing.Point(84, 38)
        Me.tbDescription.Multiline = True
        Me.tbDescription.Name = "tbDescription"
        Me.tbDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbDescription.Size = New System.Drawing.Size(388, 189)
        Me.tbDescription.TabIndex = 1
        '
        'lbDescription
        '
        Me.lbDescription.AutoSize = True
        Me.lbDescription.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbDescription.Location = New System.Drawing.Point(11, 41)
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
        Me.tbTitle.Location = New System.Drawing.Point(84, 11)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(388, 22)
        Me.tbTitle.TabIndex = 0
        '
        'lbTitle
        '
        Me.lbTitle.AutoSize = True
        Me.lbTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTitle.Location = New System.Drawing.Point(11, 14)
        Me.lbTitle.Name = "lbTitle"
        Me.lbTitle.Size = New System.Drawing.Size(31, 14)
        Me.lbTitle.TabIndex = 0
        Me.lbTitle.Text = "Title"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tbDomain)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.checkPerma)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.tbAuthor)
        Me.TabPage2.Controls.Add(Me.lbAuthor)
        Me.TabPage2.Controls.Add(Me.tbGUID)
        Me.TabPage2.Controls.Add(Me.lbGUID)
        Me.TabPage2.Controls.Add(Me.tbCategory)
        Me.TabPage2.Controls.Add(Me.lbCategory)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(484, 291)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Optional"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tbDomain
        '
        Me.tbDomain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbDomain.Location = New System.Drawing.Point(355, 11)
        Me.tbDomain.Name = "tbDomain"
        Me.tbDomain.Size = New System.Drawing.Size(117, 21)
        Me.tbDomain.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(302, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 14)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Domain"
        '
        'checkPerma
        '
        Me.checkPerma.AutoSize = True
        Me.checkPerma.Location = New System.Drawing.Point(84, 70)
        Me.checkPerma.Name = "checkPerma"
        Me.checkPerma.Size = New System.Drawing.Size(111, 17)
        Me.checkPerma.TabIndex = 5
        Me.checkPerma.Text = "Is Permanent Link"
        Me.checkPerma.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(404, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&Generate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tbAuthor
        '
        Me.tbAuthor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbAuthor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAuthor.Location = New System.Drawing.Point(84, 93)
        Me.tbAuthor.Name = "tbAuthor"
        Me.tbAuthor.Size = New System.Drawing.Size(388, 22)
        Me.tbAuthor.TabIndex = 4
        '
        'lbAuthor
        '
        Me.lbAuthor.AutoSize = True
        Me.lbAuthor.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAuthor.Location = New System.Drawing.Point(11, 96)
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
        Me.tbGUID.Location = New System.Drawing.Point(84, 40)
        Me.tbGUID.Name = "tbGUID"
        Me.tbGUID.Size = New System.Drawing.Size(314, 22)
        Me.tbGUID.TabIndex = 2
        '
        'lbGUID
        '
        Me.lbGUID.AutoSize = True
        Me.lbGUID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGUID.Location = New System.Drawing.Point(11, 43)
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
        Me.tbCategory.Location = New System.Drawing.Point(84, 11)
        Me.tbCategory.Name = "tbCategory"
        Me.tbCategory.Size = New System.Drawing.Size(215, 22)
        Me.tbCategory.TabIndex = 0
        '
        'lbCategory
        '
        Me.lbCategory.AutoSize = True
        Me.lbCategory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCategory.Location = New System.Drawing.Point(11, 14)
        Me.lbCategory.Name = "lbCategory"
        Me.lbCategory.Size = New System.Drawing.Size(56, 14)
        Me.lbCategory.TabIndex = 2
        Me.lbCategory.Text = "Category"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lbUnhandled)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(484, 291)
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
        Me.lbUnhandled.Location = New System.Drawing.Point(86, 14)
        Me.lbUnhandled.Name = "lbUnhandled"
        Me.lbUnhandled.Size = New System.Drawing.Size(385, 256)
        Me.lbUnhandled.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Other Tags"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.butReload)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.tbImageHeight)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.tbImageWidth)
        Me.TabPage4.Controls.Add(Me.butBrowseImage)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.tbImageURL)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.tbImageLink)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.tbImageDesc)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.tbImageTitle)
        Me.TabPage4.Controls.Add(Me.pbImagePreview)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(484, 291)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Image"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'butReload
        '
        Me.butReload.Location = New System.Drawing.Point(10, 177)
        Me.butReload.Name = "butReload"
        Me.butReload.Size = New System.Drawing.Size(58, 22)
        Me.butReload.TabIndex = 7
        Me.butReload.Text = "&Re Load"
        Me.butReload.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(343, 155)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "px"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(343, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "px"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(185, 155)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Height"
        '
        'tbImageHeight
        '
        Me.tbImageHeight.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbImageHeight.Location = New System.Drawing.Point(261, 151)
        Me.tbImageHeight.Name = "tbImageHeight"
        Me.tbImageHeight.Size = New System.Drawing.Size(75, 22)
        Me.tbImageHeight.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(185, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Width"
        '
        'tbImageWidth
        '
        Me.tbImageWidth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbImageWidth.Location = New System.Drawing.Point(261, 123)
        Me.tbImageWidth.Name = "tbImageWidth"
        Me.tbImageWidth.Size = New System.Drawing.Size(75, 22)
        Me.tbImageWidth.TabIndex = 5
        '
        'butBrowseImage
        '
        Me.butBrowseImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butBrowseImage.Location = New System.Drawing.Point(446, 95)
        Me.butBrowseImage.Name = "butBrowseImage"
        Me.butBrowseImage.Size = New System.Drawing.Size(27, 22)
        Me.butBrowseImage.TabIndex = 4
        Me.butBrowseImage.Text = "..."
        Me.butBrowseImage.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(185, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Location"
        '
        'tbImageURL
        '
        Me.tbImageURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbImageURL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbImageURL.Location = New System.Drawing.Point(261, 95)
        Me.tbImageURL.Name = "tbImageURL"
        Me.tbImageURL.Size = New System.Drawing.Size(179, 22)
        Me.tbImageURL.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(185, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Link"
        '
        'tbImageLink
        '
        Me.tbImageLink.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbImageLink.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbImageLink.Location = New System.Drawing.Point(261, 67)
        Me.tbImageLink.Name = "tbImageLink"
        Me.tbImageLink.Size = New System.Drawing.Size(211, 22)
        Me.tbImageLink.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(185, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Description"
        '
        'tbImageDesc
        '
        Me.tbImageDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbImageDesc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbImageDesc.Location = New System.Drawing.Point(261, 39)
        Me.tbImageDesc.Name = "tbImageDesc"
        Me.tbImageDesc.Size = New System.Drawing.Size(211, 22)
        Me.tbImageDesc.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(185, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Title"
        '
        'tbImageTitle
        '
        Me.tbImageTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbImageTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbImageTitle.Location = New System.Drawing.Point(261, 11)
        Me.tbImageTitle.Name = "tbImageTitle"
        Me.tbImageTitle.Size = New System.Drawing.Size(211, 22)
        Me.tbImageTitle.TabIndex = 0
        '
        'pbImagePreview
        '
        Me.pbImagePreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbImagePreview.Image = CType(resources.GetObject("pbImagePreview.Image"), System.Drawing.Image)
        Me.pbImagePreview.Location = New System.Drawing.Point(10, 11)
        Me.pbImagePreview.Name = "pbImagePreview"
        Me.pbImagePreview.Size = New System.Drawing.Size(162, 162)
        Me.pbImagePreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbImagePreview.TabIndex = 0
        Me.pbImagePreview.TabStop = False
        '
        'butSaveChanges
        '
        Me.butSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butSaveChanges.Enabled = False
        Me.butSaveChanges.Location = New System.Drawing.Point(316, 368)
        Me.butSaveChanges.Name = "butSaveChanges"
        Me.butSaveChanges.Size = New System.Drawing.Size(91, 28)
        Me.butSaveChanges.TabIndex = 1
        Me.butSaveChanges.Text = "&Save Changes"
        Me.butSaveChanges.UseVisualStyleBackColor = True
        '
        'butClose
        '
        Me.butClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butClose.Location = New System.Drawing.Point(413, 369)
        Me.butClose.Name = "butClose"
        Me.butClose.Size = New System.Drawing.Size(91, 28)
        Me.butClose.TabIndex = 2
        Me.butClose.Text = "&Close"
        Me.butClose.UseVisualStyleBackColor = True
        '
        'dlgChannelProperties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 405)
        Me.Controls.Add(Me.butClose)
        Me.Controls.Add(Me.butSaveChanges)
        Me.Controls.Add(Me.ItemEditor)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgChannelProperties"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Channel Properties"
        Me.ItemEditor.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.pbImagePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ItemEditor As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents butRealVal As System.Windows.Forms.Button
    Friend WithEvents dtPubDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbPubDate As System.Windows.Forms.Label
    Friend WithEvents tbLink As System.Windows.Forms.TextBox
    Friend WithEvents lbLink As System.Windows.Forms.Label
    Friend WithEvents tbDescription As System.Windows.Forms.TextBox
    Friend WithEvents lbDescription As System.Windows.Forms.Label
    Friend WithEvents tbTitle As System.Windows.Forms.TextBox
    Friend WithEvents lbTitle As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents checkPerma As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tbAuthor As System.Windows.Forms.TextBox
    Friend WithEvents lbAuthor As System.Windows.Forms.Label
    Friend WithEvents tbGUID As System.Windows.Forms.TextBox
    Friend WithEvents lbGUID As System.Windows.Forms.Label
    Friend WithEvents tbCategory As System.Windows.Forms.TextBox
    Friend WithEvents lbCategory As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lbUnhandled As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents butSaveChanges As System.Windows.Forms.Button
    Friend WithEvents butClose As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbImageLink As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbImageDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbImageTitle As System.Windows.Forms.TextBox
    Friend WithEvents pbImagePreview As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbImageHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbImageWidth As System.Windows.Forms.TextBox
    Friend WithEvents butBrowseImage As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbImageURL As System.Windows.Forms.TextBox
    Friend WithEvents butReload As System.Windows.Forms.Button
    Friend WithEvents tbDomain As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents butNow As System.Windows.Forms.Button
End Class
