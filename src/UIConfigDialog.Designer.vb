<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIConfigDialog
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
        Me.uiOKButton = New System.Windows.Forms.Button()
        Me.uiCancelButton = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.uiRequireCategories = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.uiAllowWikiCharacters = New System.Windows.Forms.CheckBox()
        Me.uiConvertFontSize = New System.Windows.Forms.CheckBox()
        Me.uiDeleteHiddenText = New System.Windows.Forms.CheckBox()
        Me.uiSetListLevelManually = New System.Windows.Forms.CheckBox()
        Me.uiUseBrBrForNewParagraph = New System.Windows.Forms.CheckBox()
        Me.uiUseTheArticleCategory = New System.Windows.Forms.CheckBox()
        Me.uiArticleCategory = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.uiCategoryPrefixForImages = New System.Windows.Forms.TextBox()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiOKButton
        '
        Me.uiOKButton.Location = New System.Drawing.Point(100, 418)
        Me.uiOKButton.Name = "uiOKButton"
        Me.uiOKButton.Size = New System.Drawing.Size(75, 23)
        Me.uiOKButton.TabIndex = 0
        Me.uiOKButton.Text = "OK"
        Me.uiOKButton.UseVisualStyleBackColor = True
        '
        'uiCancelButton
        '
        Me.uiCancelButton.Location = New System.Drawing.Point(199, 418)
        Me.uiCancelButton.Name = "uiCancelButton"
        Me.uiCancelButton.Size = New System.Drawing.Size(75, 23)
        Me.uiCancelButton.TabIndex = 1
        Me.uiCancelButton.Text = "Cancel"
        Me.uiCancelButton.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Test URL"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(130, 46)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(183, 20)
        Me.TextBox1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Live URL"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(130, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(183, 20)
        Me.TextBox2.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Image Cache Location"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(130, 104)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(183, 20)
        Me.TextBox3.TabIndex = 9
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(319, 102)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(36, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Tab steps"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(130, 137)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(34, 20)
        Me.NumericUpDown1.TabIndex = 12
        '
        'uiRequireCategories
        '
        Me.uiRequireCategories.AutoSize = True
        Me.uiRequireCategories.Location = New System.Drawing.Point(130, 248)
        Me.uiRequireCategories.Name = "uiRequireCategories"
        Me.uiRequireCategories.Size = New System.Drawing.Size(116, 17)
        Me.uiRequireCategories.TabIndex = 13
        Me.uiRequireCategories.Text = "Require Categories"
        Me.uiRequireCategories.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 462)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(381, 22)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'uiAllowWikiCharacters
        '
        Me.uiAllowWikiCharacters.AutoSize = True
        Me.uiAllowWikiCharacters.Location = New System.Drawing.Point(130, 179)
        Me.uiAllowWikiCharacters.Name = "uiAllowWikiCharacters"
        Me.uiAllowWikiCharacters.Size = New System.Drawing.Size(128, 17)
        Me.uiAllowWikiCharacters.TabIndex = 15
        Me.uiAllowWikiCharacters.Text = "Allow Wiki characters"
        Me.uiAllowWikiCharacters.UseVisualStyleBackColor = True
        '
        'uiConvertFontSize
        '
        Me.uiConvertFontSize.AutoSize = True
        Me.uiConvertFontSize.Location = New System.Drawing.Point(130, 202)
        Me.uiConvertFontSize.Name = "uiConvertFontSize"
        Me.uiConvertFontSize.Size = New System.Drawing.Size(110, 17)
        Me.uiConvertFontSize.TabIndex = 16
        Me.uiConvertFontSize.Text = "Convert Font Size"
        Me.uiConvertFontSize.UseVisualStyleBackColor = True
        '
        'uiDeleteHiddenText
        '
        Me.uiDeleteHiddenText.AutoSize = True
        Me.uiDeleteHiddenText.Location = New System.Drawing.Point(130, 225)
        Me.uiDeleteHiddenText.Name = "uiDeleteHiddenText"
        Me.uiDeleteHiddenText.Size = New System.Drawing.Size(118, 17)
        Me.uiDeleteHiddenText.TabIndex = 17
        Me.uiDeleteHiddenText.Text = "Delete Hidden Text"
        Me.uiDeleteHiddenText.UseVisualStyleBackColor = True
        '
        'uiSetListLevelManually
        '
        Me.uiSetListLevelManually.AutoSize = True
        Me.uiSetListLevelManually.Location = New System.Drawing.Point(130, 271)
        Me.uiSetListLevelManually.Name = "uiSetListLevelManually"
        Me.uiSetListLevelManually.Size = New System.Drawing.Size(135, 17)
        Me.uiSetListLevelManually.TabIndex = 18
        Me.uiSetListLevelManually.Text = "Set List Level Manually"
        Me.uiSetListLevelManually.UseVisualStyleBackColor = True
        '
        'uiUseBrBrForNewParagraph
        '
        Me.uiUseBrBrForNewParagraph.AutoSize = True
        Me.uiUseBrBrForNewParagraph.Location = New System.Drawing.Point(130, 294)
        Me.uiUseBrBrForNewParagraph.Name = "uiUseBrBrForNewParagraph"
        Me.uiUseBrBrForNewParagraph.Size = New System.Drawing.Size(183, 17)
        Me.uiUseBrBrForNewParagraph.TabIndex = 20
        Me.uiUseBrBrForNewParagraph.Text = "Use <br> <br> for new Paragraph"
        Me.uiUseBrBrForNewParagraph.UseVisualStyleBackColor = True
        '
        'uiUseTheArticleCategory
        '
        Me.uiUseTheArticleCategory.AutoSize = True
        Me.uiUseTheArticleCategory.Location = New System.Drawing.Point(274, 329)
        Me.uiUseTheArticleCategory.Name = "uiUseTheArticleCategory"
        Me.uiUseTheArticleCategory.Size = New System.Drawing.Size(99, 17)
        Me.uiUseTheArticleCategory.TabIndex = 21
        Me.uiUseTheArticleCategory.Text = "Use a Category"
        Me.uiUseTheArticleCategory.UseVisualStyleBackColor = True
        '
        'uiArticleCategory
        '
        Me.uiArticleCategory.Location = New System.Drawing.Point(130, 326)
        Me.uiArticleCategory.Name = "uiArticleCategory"
        Me.uiArticleCategory.Size = New System.Drawing.Size(135, 20)
        Me.uiArticleCategory.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 329)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Article Category"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 355)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Category Prefix for images"
        '
        'uiCategoryPrefixForImages
        '
        Me.uiCategoryPrefixForImages.Location = New System.Drawing.Point(165, 352)
        Me.uiCategoryPrefixForImages.Name = "uiCategoryPrefixForImages"
        Me.uiCategoryPrefixForImages.Size = New System.Drawing.Size(100, 20)
        Me.uiCategoryPrefixForImages.TabIndex = 25
        '
        'W2MWPP_UI_Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(381, 484)
        Me.Controls.Add(Me.uiCategoryPrefixForImages)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.uiArticleCategory)
        Me.Controls.Add(Me.uiUseTheArticleCategory)
        Me.Controls.Add(Me.uiUseBrBrForNewParagraph)
        Me.Controls.Add(Me.uiSetListLevelManually)
        Me.Controls.Add(Me.uiDeleteHiddenText)
        Me.Controls.Add(Me.uiConvertFontSize)
        Me.Controls.Add(Me.uiAllowWikiCharacters)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.uiRequireCategories)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.uiCancelButton)
        Me.Controls.Add(Me.uiOKButton)
        Me.Name = "W2MWPP_UI_Config"
        Me.Text = "Configure the MediaWiki Addin"
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents uiOKButton As System.Windows.Forms.Button
    Friend WithEvents uiCancelButton As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents uiRequireCategories As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents uiAllowWikiCharacters As System.Windows.Forms.CheckBox
    Friend WithEvents uiConvertFontSize As System.Windows.Forms.CheckBox
    Friend WithEvents uiDeleteHiddenText As System.Windows.Forms.CheckBox
    Friend WithEvents uiSetListLevelManually As System.Windows.Forms.CheckBox
    Friend WithEvents uiUseBrBrForNewParagraph As System.Windows.Forms.CheckBox
    Friend WithEvents uiUseTheArticleCategory As System.Windows.Forms.CheckBox
    Friend WithEvents uiArticleCategory As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents uiCategoryPrefixForImages As System.Windows.Forms.TextBox
End Class
