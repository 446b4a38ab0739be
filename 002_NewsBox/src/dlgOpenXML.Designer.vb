<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgOpenXML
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
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgOpenXML))
    Me.Label1 = New System.Windows.Forms.Label()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.butBrowse = New System.Windows.Forms.Button()
    Me.butCancel = New System.Windows.Forms.Button()
    Me.butOK = New System.Windows.Forms.Button()
    Me.RadioButton1 = New System.Windows.Forms.RadioButton()
    Me.RadioButton2 = New System.Windows.Forms.RadioButton()
    Me.tvSites = New System.Windows.Forms.TreeView()
    Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
    Me.Label2 = New System.Windows.Forms.Label()
    Me.tbURL = New System.Windows.Forms.ComboBox()
    Me.ComboBox1 = New System.Windows.Forms.ComboBox()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(67, 9)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(306, 47)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Please choose the location of the XML file you wish to load, this can either be a" & _
        " file on this computer, or a file on a web server."
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(49, 47)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    Me.PictureBox1.TabIndex = 1
    Me.PictureBox1.TabStop = False
    '
    'butBrowse
    '
    Me.butBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.butBrowse.Location = New System.Drawing.Point(297, 217)
    Me.butBrowse.Name = "butBrowse"
    Me.butBrowse.Size = New System.Drawing.Size(76, 30)
    Me.butBrowse.TabIndex = 6
    Me.butBrowse.Text = "Browse"
    Me.butBrowse.UseVisualStyleBackColor = True
    '
    'butCancel
    '
    Me.butCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.butCancel.Location = New System.Drawing.Point(215, 217)
    Me.butCancel.Name = "butCancel"
    Me.butCancel.Size = New System.Drawing.Size(76, 30)
    Me.butCancel.TabIndex = 5
    Me.butCancel.Text = "&Cancel"
    Me.butCancel.UseVisualStyleBackColor = True
    '
    'butOK
    '
    Me.butOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.butOK.Location = New System.Drawing.Point(133, 217)
    Me.butOK.Name = "butOK"
    Me.butOK.Size = New System.Drawing.Size(76, 30)
    Me.butOK.TabIndex = 4
    Me.butOK.Text = "&OK"
    Me.butOK.UseVisualStyleBackColor = True
    '
    'RadioButton1
    '
    Me.RadioButton1.AutoSize = True
    Me.RadioButton1.Checked = True
    Me.RadioButton1.Location = New System.Drawing.Point(12, 66)
    Me.RadioButton1.Name = "RadioButton1"
    Me.RadioButton1.Size = New System.Drawing.Size(44, 17)
    Me.RadioButton1.TabIndex = 0
    Me.RadioButton1.TabStop = True
    Me.RadioButton1.Text = "URL"
    Me.RadioButton1.UseVisualStyleBackColor = True
    '
    'RadioButton2
    '
    Me.RadioButton2.AutoSize = True
    Me.RadioButton2.Location = New System.Drawing.Point(12, 111)
    Me.RadioButton2.Name = "RadioButton2"
    Me.RadioButton2.Size = New System.Drawing.Size(43, 17)
    Me.RadioButton2.TabIndex = 2
    Me.RadioButton2.Text = "Site"
    Me.RadioButton2.UseVisualStyleBackColor = True
    '
    'tvSites
    '
    Me.tvSites.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.tvSites.FullRowSelect = True
    Me.tvSites.HideSelection = False
    Me.tvSites.ImageIndex = 0
    Me.tvSites.ImageList = Me.ImageList1
    Me.tvSites.Location = New System.Drawing.Point(70, 111)
    Me.tvSites.Name = "tvSites"
    Me.tvSites.SelectedImageIndex = 0
    Me.tvSites.Size = New System.Drawing.Size(302, 72)
    Me.tvSites.TabIndex = 3
    '
    'ImageList1
    '
    Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageList1.Images.SetKeyName(0, "connect_toNetwork.ico")
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
    Me.Label2.Location = New System.Drawing.Point(70, 91)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(189, 13)
    Me.Label2.TabIndex = 8
    Me.Label2.Text = "Example: http://mysite.com/news.xml"
    '
    'tbURL
    '
    Me.tbURL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
    Me.tbURL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.RecentlyUsedList
    Me.tbURL.FormattingEnabled = True
    Me.tbURL.Location = New System.Drawing.Point(70, 65)
    Me.tbURL.Name = "tbURL"
    Me.tbURL.Size = New System.Drawing.Size(302, 21)
    Me.tbURL.TabIndex = 1
    '
    'ComboBox1
    '
    Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboBox1.FormattingEnabled = True
    Me.ComboBox1.Items.AddRange(New Object() {"Open local copy of feed.", "Download if local file is missing.", "Download and overwrite local file."})
    Me.ComboBox1.Location = New System.Drawing.Point(70, 186)
    Me.ComboBox1.Name = "ComboBox1"
    Me.ComboBox1.Size = New System.Drawing.Size(302, 21)
    Me.ComboBox1.TabIndex = 9
    '
    'dlgOpenXML
    '
    Me.AcceptButton = Me.butOK
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.butCancel
    Me.ClientSize = New System.Drawing.Size(386, 257)
    Me.Controls.Add(Me.ComboBox1)
    Me.Controls.Add(Me.tbURL)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.tvSites)
    Me.Controls.Add(Me.RadioButton2)
    Me.Controls.Add(Me.RadioButton1)
    Me.Controls.Add(Me.butOK)
    Me.Controls.Add(Me.butCancel)
    Me.Controls.Add(Me.butBrowse)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.Label1)
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(402, 771)
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(402, 171)
    Me.Name = "dlgOpenXML"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Open Feed URL"
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents butBrowse As System.Windows.Forms.Button
  Friend WithEvents butCancel As System.Windows.Forms.Button
  Friend WithEvents butOK As System.Windows.Forms.Button
  Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
  Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
  Friend WithEvents tvSites As System.Windows.Forms.TreeView
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents tbURL As System.Windows.Forms.ComboBox
  Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
  Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
End Class
