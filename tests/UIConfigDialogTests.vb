' Drives the real dialog as the example shows it. The options are saved in this user's
' user.config, so each test first saves every option it looks at.
Public Class UIConfigDialogTests

    ''' <summary>
    ''' The boolean arrays in these tests line up with this list by index, so index 6 is always the
    ''' use-category box that AssertShows checks against the category box's Enabled state.
    ''' </summary>
    Private Shared ReadOnly Ticks As String() = {"uiAllowWikiCharacters", "uiConvertFontSize", "uiDeleteHiddenText",
        "uiRequireCategories", "uiSetListLevelManually", "uiUseBrBrForNewParagraph", "uiUseTheArticleCategory"}

    ''' <summary>
    ''' The result is typed Object so each test reaches controls by name through late binding; Show
    ''' returns at once, unlike ShowDialog, so the test can keep driving the open dialog.
    ''' </summary>
    Private Shared Function Open() As Object
        Dim dialog As Object = New UIConfigDialog()
        dialog.Show()
        Return dialog
    End Function

    ' Fills every box of a new dialog and presses OK.
    Private Shared Sub Save(ByVal ticked As Boolean(), ByVal category As String, ByVal prefix As String)
        Dim dialog = Open()
        For i = 0 To Ticks.Length - 1
            ' The ticked array needs at least Ticks.Length entries or this index throws.
            dialog.Controls(Ticks(i)).Checked = ticked(i)
        Next
        dialog.Controls("uiArticleCategory").Text = category
        dialog.Controls("uiCategoryPrefixForImages").Text = prefix
        ' Pressing OK saves the options, so each test starts from a known saved state.
        dialog.Controls("uiOKButton").PerformClick()
    End Sub

    Private Shared Sub AssertShows(ByVal dialog As Object, ByVal ticked As Boolean(), ByVal category As String, ByVal prefix As String)
        For i = 0 To Ticks.Length - 1
            ' The box's name is the failure message, so a failed run says which tick was wrong.
            Assert.True(ticked(i) = dialog.Controls(Ticks(i)).Checked, Ticks(i))
        Next
        Assert.Equal(category, dialog.Controls("uiArticleCategory").Text)
        Assert.Equal(prefix, dialog.Controls("uiCategoryPrefixForImages").Text)
        ' The category box should be enabled exactly when the use-category box (index 6) is
        ' ticked.
        Assert.Equal(ticked(6), dialog.Controls("uiArticleCategory").Enabled)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheSavedOptions()
        ' The two patterns are opposites, so every box is seen both ticked and cleared after a
        ' reopen.
        For Each ticked In {New Boolean() {True, False, True, False, True, False, False},
                            New Boolean() {False, True, False, True, False, True, True}}
            Save(ticked, "Physics", "Img")
            Dim dialog = Open()
            AssertShows(dialog, ticked, "Physics", "Img")
            dialog.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub UseACategorySwitchesTheCategoryBox()
        ' New Boolean(6) {} has upper bound 6, giving seven False values.
        Save(New Boolean(6) {}, "", "")
        Dim dialog = Open()
        dialog.Controls("uiUseTheArticleCategory").Checked = True
        Assert.True(dialog.Controls("uiArticleCategory").Enabled)
        dialog.Controls("uiUseTheArticleCategory").Checked = False
        Assert.False(dialog.Controls("uiArticleCategory").Enabled)
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub OkSavesTheOptionsTrimmedAndCloses()
        Save(New Boolean(6) {}, "", "")
        Dim dialog = Open()
        dialog.Controls("uiAllowWikiCharacters").Checked = True
        dialog.Controls("uiUseTheArticleCategory").Checked = True
        ' The padded text should come back trimmed, as the expected "Physics" and "Img" show on
        ' reopening.
        dialog.Controls("uiArticleCategory").Text = "  Physics  "
        dialog.Controls("uiCategoryPrefixForImages").Text = " Img "
        dialog.Controls("uiOKButton").PerformClick()
        Assert.False(dialog.Visible)
        Assert.True(dialog.DialogResult = System.Windows.Forms.DialogResult.OK)
        dialog = Open()
        AssertShows(dialog, {True, False, False, False, False, False, True}, "Physics", "Img")
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub CategoryIsKeptWhenUseACategoryIsSwitchedOff()
        Save({False, False, False, False, False, False, True}, "Physics", "")
        Dim dialog = Open()
        ' Clearing the tick disables the category box but the saved "Physics" should survive OK.
        dialog.Controls("uiUseTheArticleCategory").Checked = False
        dialog.Controls("uiOKButton").PerformClick()
        dialog = Open()
        AssertShows(dialog, New Boolean(6) {}, "Physics", "")
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub CancelKeepsTheSavedOptions()
        Dim saved = {True, True, False, False, False, False, True}
        Save(saved, "Physics", "Img")
        Dim dialog = Open()
        dialog.Controls("uiAllowWikiCharacters").Checked = False
        dialog.Controls("uiUseTheArticleCategory").Checked = False
        dialog.Controls("uiArticleCategory").Text = "Chemistry"
        ' Cancel should discard every change made above, so the reopened dialog shows the earlier
        ' save.
        dialog.Controls("uiCancelButton").PerformClick()
        Assert.False(dialog.Visible)
        dialog = Open()
        AssertShows(dialog, saved, "Physics", "Img")
        dialog.Dispose()
    End Sub

End Class
