Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents ActivateNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabelMessage As System.Windows.Forms.ToolStripLabel
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnNewChild_new As BriviRio.PictureHoverButton
    Friend WithEvents Button4_new As BriviRio.PictureHoverButton
    Friend WithEvents SaveButton_new As BriviRio.PictureHoverButton
    Friend WithEvents PrintButton_new As BriviRio.PictureHoverButton
    Friend WithEvents UpdateFlashButton_new As BriviRio.PictureHoverButton
    Friend WithEvents UserGuide_new As BriviRio.PictureHoverButton
    Friend WithEvents TermsBtn As System.Windows.Forms.Button
    Friend WithEvents PoliceBtn As System.Windows.Forms.Button
    Friend WithEvents HelpBtn As System.Windows.Forms.Button
    Friend WithEvents ToolStripContainer2 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents WebResourcesButton_new As BriviRio.PictureHoverButton
    Friend WithEvents WebResourcesButton As System.Windows.Forms.Button
    Friend WithEvents UserGuide As System.Windows.Forms.Button
    Friend WithEvents UpdateFlashButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnNewChild As System.Windows.Forms.Button

    Friend WithEvents panHelp As System.Windows.Forms.Panel
    Friend WithEvents HelpButtonx As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents panPolice As System.Windows.Forms.Panel
    Friend WithEvents PoliceButton As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents panTerms As System.Windows.Forms.Panel
    Friend WithEvents Terms As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents LifePrintsSoftwareUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LifePrintsSetupMovieToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SampleChildInformationeftFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As BriviRio.CustomTabControl
    Friend WithEvents PhotosTab As System.Windows.Forms.TabPage
    Friend WithEvents WhiteWizardBar1 As System.Windows.Forms.PictureBox
    Friend WithEvents Remove6 As System.Windows.Forms.Button
    Friend WithEvents Remove5 As System.Windows.Forms.Button

End Class
