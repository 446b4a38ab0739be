<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgCorrect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgCorrect))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.rtbPhrase = New System.Windows.Forms.RichTextBox
        Me.rtbContainer = New System.Windows.Forms.Panel
        Me.lbSuggestions = New System.Windows.Forms.ListBox
        Me.butIgnoreOnce = New System.Windows.Forms.Button
        Me.butIgnoreAll = New System.Windows.Forms.Button
        Me.butAddToDictionary = New System.Windows.Forms.Button
        Me.butChangeAll = New System.Windows.Forms.Button
        Me.butChange = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.butOptions = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbLanguage = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbReplace = New System.Windows.Forms.TextBox
        Me.rtbContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Not in dictionary:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Suggestions:"
        '
        'rtbPhrase
        '
        Me.rtbPhrase.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPhrase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbPhrase.Location = New System.Drawing.Point(1, 1)
        Me.rtbPhrase.Name = "rtbPhrase"
        Me.rtbPhrase.ReadOnly = True
        Me.rtbPhrase.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtbPhrase.Size = New System.Drawing.Size(300, 80)
        Me.rtbPhrase.TabIndex = 0
        Me.rtbPhrase.Text = resources.GetString("rtbPhrase.Text")
        '
        'rtbContainer
        '
        Me.rtbContainer.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.rtbContainer.Controls.Add(Me.rtbPhrase)
        Me.rtbContainer.Location = New System.Drawing.Point(8, 29)
        Me.rtbContainer.Margin = New System.Windows.Forms.Padding(0)
        Me.rtbContainer.Name = "rtbContainer"
        Me.rtbContainer.Padding = New System.Windows.Forms.Padding(1)
        Me.rtbContainer.Size = New System.Drawing.Size(302, 82)
        Me.rtbContainer.TabIndex = 4
        '
        'lbSuggestions
        '
        Me.lbSuggestions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbSuggestions.FormattingEnabled = True
        Me.lbSuggestions.Location = New System.Drawing.Point(8, 161)
        Me.lbSuggestions.Name = "lbSuggestions"
        Me.lbSuggestions.Size = New System.Drawing.Size(302, 108)
        Me.lbSuggestions.TabIndex = 4
        '
        'butIgnoreOnce
        '
        Me.butIgnoreOnce.Location = New System.Drawing.Point(315, 28)
        Me.butIgnoreOnce.Name = "butIgnoreOnce"
        Me.butIgnoreOnce.Size = New System.Drawing.Size(102, 24)
        Me.butIgnoreOnce.TabIndex = 0
        Me.butIgnoreOnce.Text = "&Ignore Once"
        Me.butIgnoreOnce.UseVisualStyleBackColor = True
        '
        'butIgnoreAll
        '
        Me.butIgnoreAll.Location = New System.Drawing.Point(315, 58)
        Me.butIgnoreAll.Name = "butIgnoreAll"
        Me.butIgnoreAll.Size = New System.Drawing.Size(102, 24)
        Me.butIgnoreAll.TabIndex = 1
        Me.butIgnoreAll.Text = "I&gnore All"
        Me.butIgnoreAll.UseVisualStyleBackColor = True
        '
        'butAddToDictionary
        '
        Me.butAddToDictionary.Location = New System.Drawing.Point(315, 88)
        Me.butAddToDictionary.Name = "butAddToDictionary"
        Me.butAddToDictionary.Size = New System.Drawing.Size(102, 24)
        Me.butAddToDictionary.TabIndex = 2
        Me.butAddToDictionary.Text = "&Add to Dictionary"
        Me.butAddToDictionary.UseVisualStyleBackColor = True
        '
        'butChangeAll
        '
        Me.butChangeAll.Location = New System.Drawing.Point(315, 165)
        Me.butChangeAll.Name = "butChangeAll"
        Me.butChangeAll.Size = New System.Drawing.Size(102, 24)
        Me.butChangeAll.TabIndex = 6
        Me.butChangeAll.Text = "C&hange All"
        Me.butChangeAll.UseVisualStyleBackColor = True
        '
        'butChange
        '
        Me.butChange.Location = New System.Drawing.Point(315, 135)
        Me.butChange.Name = "butChange"
        Me.butChange.Size = New System.Drawing.Size(102, 24)
        Me.butChange.TabIndex = 5
        Me.butChange.Text = "&Change"
        Me.butChange.UseVisualStyleBackColor = True
        '
        'butCancel
        '
        Me.butCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butCancel.Location = New System.Drawing.Point(315, 306)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(102, 24)
        Me.butCancel.TabIndex = 9
        Me.butCancel.Text = "Cancel"
        Me.butCancel.UseVisualStyleBackColor = True
        '
        'butOptions
        '
        Me.butOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.butOptions.Location = New System.Drawing.Point(208, 306)
        Me.butOptions.Name = "butOptions"
        Me.butOptions.Size = New System.Drawing.Size(102, 24)
        Me.butOptions.TabIndex = 8
        Me.butOptions.Text = "&Options"
        Me.butOptions.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(71, 279)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Language"
        '
        'cbLanguage
        '
        Me.cbLanguage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLanguage.FormattingEnabled = True
        Me.cbLanguage.Items.AddRange(New Object() {"English (UK)"})
        Me.cbLanguage.Location = New System.Drawing.Point(131, 276)
        Me.cbLanguage.Name = "cbLanguage"
        Me.cbLanguage.Size = New System.Drawing.Size(179, 21)
        Me.cbLanguage.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label3.Location = New System.Drawing.Point(6, 311)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "sample-vendor.example"
        '
        'tbReplace
        '
        Me.tbReplace.Location = New System.Drawing.Point(8, 138)
        Me.tbReplace.Name = "tbReplace"
        Me.tbReplace.Size = New System.Drawing.Size(302, 21)
        Me.tbReplace.TabIndex = 3
        '
        'dlgCorrect
        '
        Me.AcceptButton = Me.butIgnoreOnce
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 338)
        Me.Controls.Add(Me.tbReplace)
        Me.Controls.Add(Me.cbLanguage)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.butOptions)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.butChangeAll)
        Me.Controls.Add(Me.butChange)
        Me.Controls.Add(Me.butAddToDictionary)
        Me.Controls.Add(Me.butIgnoreAll)
        Me.Controls.Add(Me.butIgnoreOnce)
        Me.Controls.Add(Me.lbSuggestions)
        Me.Controls.Add(Me.rtbContainer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(440, 2000)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(440, 324)
        Me.Name = "dlgCorrect"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Spelling: English (UK)"
        Me.rtbContainer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rtbPhrase As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbContainer As System.Windows.Forms.Panel
    Friend WithEvents lbSuggestions As System.Windows.Forms.ListBox
    Friend WithEvents butIgnoreOnce As System.Windows.Forms.Button
    Friend WithEvents butIgnoreAll As System.Windows.Forms.Button
    Friend WithEvents butAddToDictionary As System.Windows.Forms.Button
    Friend WithEvents butChangeAll As System.Windows.Forms.Button
    Friend WithEvents butChange As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butOptions As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbReplace As System.Windows.Forms.TextBox
End Class
