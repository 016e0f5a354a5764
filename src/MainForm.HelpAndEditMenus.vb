''' <summary>
''' Help, user guide, terms, police and web links of the side panel, tool strip and Help menu, and
''' the Edit menu (Cut, Copy, Paste, Preferences).
''' </summary>
Partial Public Class MainForm

    ''' <summary>
    ''' Shows the help page shipped beside the program in the browser panel; BrowserForm2 closes it.
    ''' </summary>
    Public Sub OpenHelp()
        WebUtils.AddBrowsertoMainForm(My.Application.Info.DirectoryPath & "\help.html", wb)
    End Sub

    Private Sub HelpBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpBtn.Click, HelpButtonx.Click, UserGuide.Click, UserGuide_new.Click, LifePrintsApplicationHelpToolStripMenuItem.Click
        OpenHelp()
    End Sub

    Private Sub Terms_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Terms.Click, TermsBtn.Click, TermsAndConditionToolStripMenuItem.Click
        WebUtils.AddBrowsertoMainForm(My.Application.Info.DirectoryPath & "\terms.html", wb)
    End Sub

    Private Sub PoliceBtn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PoliceBtn.Click, PoliceButton.Click
        WebUtils.AddBrowsertoMainForm(My.Application.Info.DirectoryPath & "\police.html", wb)
    End Sub

    Private Sub WebResourcesButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebResourcesButton.Click, WebResourcesButton_new.Click
        WebUtils.LaunchWebBrowser(Constants.C_GALROVIO_RESOURCES_URL)
    End Sub

    Private Sub LifePrintsOnTheWebToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LifePrintsOnTheWebToolStripMenuItem.Click, LifePrintsSoftwareUpdatesToolStripMenuItem.Click, LifePrintsSetupMovieToolStripMenuItem.Click
        WebUtils.LaunchWebBrowser(Constants.C_GALROVIO_URL)
    End Sub

    ''' <summary>
    ''' The link label's text is the address it points to.
    ''' </summary>
    Private Sub ToolStripLabelMessage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripLabelMessage.Click
        WebUtils.LaunchWebBrowser(ToolStripLabelMessage.Text)
    End Sub

    ''' <summary>
    ''' The text box that has the focus, followed through nested containers such as the medical
    ''' user controls; Nothing when the focus is not in a text box.
    ''' </summary>
    Private Function FocusedTextBox() As TextBoxBase
        Dim active As Control = ActiveControl
        While TypeOf active Is ContainerControl AndAlso CType(active, ContainerControl).ActiveControl IsNot Nothing
            active = CType(active, ContainerControl).ActiveControl
        End While
        Return TryCast(active, TextBoxBase)
    End Function

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        Dim box As TextBoxBase = FocusedTextBox()
        If box IsNot Nothing Then box.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Dim box As TextBoxBase = FocusedTextBox()
        If box IsNot Nothing Then box.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Dim box As TextBoxBase = FocusedTextBox()
        If box IsNot Nothing Then box.Paste()
    End Sub

    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        Dim oForm As New PreferencesForm
        oForm.ShowDialog()
    End Sub

End Class
