<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgPublish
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgPublish))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.butPublish = New System.Windows.Forms.Button()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.checkAuto = New System.Windows.Forms.CheckBox()
        Me.dgSites = New System.Windows.Forms.DataGridView()
        Me.butManage = New System.Windows.Forms.Button()
        Me.coName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.coServer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgSites, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(150, 334)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(159, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(131, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Publish Feed"
        '
        'butPublish
        '
        Me.butPublish.Location = New System.Drawing.Point(430, 292)
        Me.butPublish.Name = "butPublish"
        Me.butPublish.Size = New System.Drawing.Size(72, 32)
        Me.butPublish.TabIndex = 4
        Me.butPublish.Text = "&Publish"
        Me.butPublish.UseVisualStyleBackColor = True
        '
        'butCancel
        '
        Me.butCancel.Location = New System.Drawing.Point(352, 292)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(72, 32)
        Me.butCancel.TabIndex = 5
        Me.butCancel.Text = "&Cancel"
        Me.butCancel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(160, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(342, 52)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Welcome to the publish wizard, please choose a site to upload your news feed to, " & _
            "if you have not already setup a site, click 'Manage Sites...'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.checkAuto)
        Me.GroupBox1.Controls.Add(Me.dgSites)
        Me.GroupBox1.Controls.Add(Me.butManage)
        Me.GroupBox1.Location = New System.Drawing.Point(163, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(339, 196)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose A Destination"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(71, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "none."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Selected:"
        '
        'checkAuto
        '
        Me.checkAuto.AutoSize = True
        Me.checkAuto.Location = New System.Drawing.Point(189, 166)
        Me.checkAuto.Name = "checkAuto"
        Me.checkAuto.Size = New System.Drawing.Size(147, 17)
        Me.checkAuto.TabIndex = 9
        Me.checkAuto.Text = "Always use selected site."
        Me.checkAuto.UseVisualStyleBackColor = True
        '
        'dgSites
        '
        Me.dgSites.AllowUserToAddRows = False
        Me.dgSites.AllowUserToDeleteRows = False
        Me.dgSites.AllowUserToResizeColumns = False
        Me.dgSites.AllowUserToResizeRows = False
        Me.dgSites.BackgroundColor = System.Drawing.Color.White
        Me.dgSites.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgSites.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSites.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.coName, Me.coServer})
        Me.dgSites.Location = New System.Drawing.Point(9, 40)
        Me.dgSites.MultiSelect = False
        Me.dgSites.Name = "dgSites"
        Me.dgSites.RowHeadersVisible = False
        Me.dgSites.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgSites.Size = New System.Drawing.Size(319, 115)
        Me.dgSites.TabIndex = 6
        '
        'butManage
        '
        Me.butManage.Location = New System.Drawing.Point(9, 161)
        Me.butManage.Name = "butManage"
        Me.butManage.Size = New System.Drawing.Size(106, 25)
        Me.butManage.TabIndex = 5
        Me.butManage.Text = "Manage Sites..."
        Me.butManage.UseVisualStyleBackColor = True
        '
        'coName
        '
        Me.coName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.coName.HeaderText = "Name"
        Me.coName.Name = "coName"
        Me.coName.ReadOnly = True
        '
        'coServer
        '
        Me.coServer.HeaderText = "Server"
        Me.coServer.Name = "coServer"
        Me.coServer.ReadOnly = True
        '
        'dlgPublish
        '
        Me.AcceptButton = Me.butPublish
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.butCancel
        Me.ClientSize = New System.Drawing.Size(514, 334)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.butPublish)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(530, 372)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(530, 372)
        Me.Name = "dlgPublish"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Publish Feed"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgSites, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents butPublish As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents butManage As System.Windows.Forms.Button
    Friend WithEvents dgSites As System.Windows.Forms.DataGridView
    Friend WithEvents checkAuto As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents coName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents coServer As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
