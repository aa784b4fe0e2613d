''' <summary>
''' A modal dialog for editing the user's persisted settings. The constructor reloads the saved
''' settings and copies them into the controls. OK copies the control values back into My.Settings,
''' trimming the two text fields, then saves and closes with an OK result. Cancel only closes, so
''' nothing is written and any edits are dropped. The article category box is enabled only while its
''' checkbox is ticked, both on load and whenever the box is toggled.
''' </summary>
Public Class UIConfigDialog

    ''' <summary>
    ''' InitializeComponent must run first, because PopulateCheckboxes writes to the controls it
    ''' creates.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        GetUserConfigurationSettings()
        PopulateCheckboxes()
    End Sub

    Private Sub uiOKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiOKButton.Click
        ' Values must be copied into My.Settings before saving, or the previously loaded values
        ' would be persisted instead.
        ReadFromCheckboxes(e)
        SetUserConfigurationSettings()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub uiCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiCancelButton.Click
        Me.Close()
    End Sub

    Private Sub GetUserConfigurationSettings()
        ' Reload drops any unsaved in-memory changes, so the dialog always opens showing the last
        ' saved values.
        My.Settings.Reload()
    End Sub

    Private Sub PopulateCheckboxes()
        Me.uiAllowWikiCharacters.Checked = My.Settings.AllowWikiCharacters
        Me.uiArticleCategory.Text = My.Settings.ArticleCategory
        Me.uiCategoryPrefixForImages.Text = My.Settings.CategoryPrefixForImages
        Me.uiConvertFontSize.Checked = My.Settings.ConvertFontSizes
        Me.uiDeleteHiddenText.Checked = My.Settings.DeleteHiddenText
        Me.uiRequireCategories.Checked = My.Settings.RequireCategories
        Me.uiSetListLevelManually.Checked = My.Settings.SetListLevelManually
        Me.uiUseBrBrForNewParagraph.Checked = My.Settings.UseBrBrForNewParagraph
        Me.uiUseTheArticleCategory.Checked = My.Settings.UseTheArticleCategory

        If My.Settings.UseTheArticleCategory = False Then
            uiArticleCategory.Enabled = False
        Else
            uiArticleCategory.Enabled = True
        End If
    End Sub

    Private Sub ReadFromCheckboxes(ByVal arguments As System.EventArgs)
        My.Settings.AllowWikiCharacters = Me.uiAllowWikiCharacters.Checked
        ' Only leading and trailing spaces are removed; for example, "  News " is stored as
        ' "News".
        My.Settings.ArticleCategory = Trim(Me.uiArticleCategory.Text)
        My.Settings.CategoryPrefixForImages = Trim(Me.uiCategoryPrefixForImages.Text)
        My.Settings.ConvertFontSizes = Me.uiConvertFontSize.Checked
        My.Settings.DeleteHiddenText = Me.uiDeleteHiddenText.Checked
        My.Settings.RequireCategories = Me.uiRequireCategories.Checked
        My.Settings.SetListLevelManually = Me.uiSetListLevelManually.Checked
        My.Settings.UseBrBrForNewParagraph = Me.uiUseBrBrForNewParagraph.Checked
        My.Settings.UseTheArticleCategory = Me.uiUseTheArticleCategory.Checked
    End Sub

    Private Sub SetUserConfigurationSettings()
        ' Save is reached only from the OK path.
        My.Settings.Save()
    End Sub

    Private Sub uiUseTheArticleCategory_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uiUseTheArticleCategory.CheckedChanged
        ' This keeps the category box's enabled state in step with the checkbox as the user
        ' toggles it.
        If Me.uiUseTheArticleCategory.Checked = False Then
            uiArticleCategory.Enabled = False
        Else
            uiArticleCategory.Enabled = True
        End If

    End Sub

End Class
