Partial Class MainForm
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        ColumnHeader9.Width = 82
        ColumnHeader4.DisplayIndex = 3
        ColumnHeader4.Text = "Date"
        ColumnHeader4.Width = 101
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RepordCardToolStripMenuItem, Me.AwardCertificateToolStripMenuItem, Me.DiplomaToolStripMenuItem, Me.DeedToolStripMenuItem, Me.WillToolStripMenuItem, Me.TitleToolStripMenuItem, Me.OfficeVisitToolStripMenuItem, Me.OtherMedicalToolStripMenuItem, Me.InsuranceToolStripMenuItem, Me.ChangeDocumentCategoryToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(152, 202)
        '
        'RepordCardToolStripMenuItem
        '
        Me.RepordCardToolStripMenuItem.Name = "RepordCardToolStripMenuItem"
        Me.RepordCardToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.RepordCardToolStripMenuItem.Text = "Repord Card"
        '
        'AwardCertificateToolStripMenuItem
        '
        Me.AwardCertificateToolStripMenuItem.Name = "AwardCertificateToolStripMenuItem"
        Me.AwardCertificateToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AwardCertificateToolStripMenuItem.Text = "Award"
        '
        'DiplomaToolStripMenuItem
        '
        Me.DiplomaToolStripMenuItem.Name = "DiplomaToolStripMenuItem"
        Me.DiplomaToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.DiplomaToolStripMenuItem.Text = "Diploma"
        '
        'DeedToolStripMenuItem
        '
        Me.DeedToolStripMenuItem.Name = "DeedToolStripMenuItem"
        Me.DeedToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.DeedToolStripMenuItem.Text = "Deed"
        '
        'WillToolStripMenuItem
        '
        Me.WillToolStripMenuItem.Name = "WillToolStripMenuItem"
        Me.WillToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.WillToolStripMenuItem.Text = "Will"
        '
        'TitleToolStripMenuItem
        '
        Me.TitleToolStripMenuItem.Name = "TitleToolStripMenuItem"
        Me.TitleToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TitleToolStripMenuItem.Text = "Title"
        '
        'OfficeVisitToolStripMenuItem
        '
        Me.OfficeVisitToolStripMenuItem.Name = "OfficeVisitToolStripMenuItem"
        Me.OfficeVisitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OfficeVisitToolStripMenuItem.Text = "Office Visit"
        '
        'OtherMedicalToolStripMenuItem
        '
        Me.OtherMedicalToolStripMenuItem.Name = "OtherMedicalToolStripMenuItem"
        Me.OtherMedicalToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OtherMedicalToolStripMenuItem.Text = "Other Medical"
        '
        'InsuranceToolStripMenuItem
        '
        Me.InsuranceToolStripMenuItem.Name = "InsuranceToolStripMenuItem"
        Me.InsuranceToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.InsuranceToolStripMenuItem.Text = "Insurance"
        '
        'Panel3_debeseliai
        '
        Me.Panel3_debeseliai.BackgroundImage = My.Resources.Resources.clouds
        Me.Panel3_debeseliai.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3_debeseliai.Controls.Add(Me.Label193)
        Me.Panel3_debeseliai.Controls.Add(Me.Label192)
        Me.Panel3_debeseliai.Controls.Add(Me.Label191)
        Me.Panel3_debeseliai.Controls.Add(Me.PictureBox16)
        Me.Panel3_debeseliai.Controls.Add(Me.PictureBox15)
        Me.Panel3_debeseliai.Controls.Add(Me.PictureBox14)
        Me.Panel3_debeseliai.Controls.Add(Me.Panel3)
        Me.Panel3_debeseliai.Controls.Add(Me.Label189)
        Me.Panel3_debeseliai.Controls.Add(Me.Label188)
        Me.Panel3_debeseliai.Controls.Add(Me.PictureBox13)
        Me.Panel3_debeseliai.Location = New System.Drawing.Point(0, 0)
        Me.Panel3_debeseliai.Name = "Panel3_debeseliai"
        Me.Panel3_debeseliai.Size = New System.Drawing.Size(609, 546)
        Me.Panel3_debeseliai.TabIndex = 1
        '
        'Label193
        '
        Me.Label193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label193.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label193.Location = New System.Drawing.Point(403, 295)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(100, 33)
        Me.Label193.TabIndex = 11
        Me.Label193.Text = "Personal Documents"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label192.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label192.Location = New System.Drawing.Point(248, 295)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(100, 33)
        Me.Label192.TabIndex = 10
        Me.Label192.Text = "Medical Records"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label191.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label191.Location = New System.Drawing.Point(127, 295)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(57, 33)
        Me.Label191.TabIndex = 9
        Me.Label191.Text = "Child Safety"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox16
        '
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = My.Resources.Resources.banner3
        Me.PictureBox16.Location = New System.Drawing.Point(402, 184)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox16.TabIndex = 8
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = My.Resources.Resources.banner2
        Me.PictureBox15.Location = New System.Drawing.Point(251, 184)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox15.TabIndex = 7
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = My.Resources.Resources.banner1
        Me.PictureBox14.Location = New System.Drawing.Point(106, 184)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox14.TabIndex = 6
        Me.PictureBox14.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.box_back
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.Controls.Add(Me.Label190)
        Me.Panel3.Location = New System.Drawing.Point(98, 373)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(405, 107)
        Me.Panel3.TabIndex = 5
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Teal
        Me.Label190.Location = New System.Drawing.Point(30, 7)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(336, 15)
        Me.Label190.TabIndex = 4
        Me.Label190.Text = "To begin entering your information, please select category"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label189.Location = New System.Drawing.Point(61, 151)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(475, 17)
        Me.Label189.TabIndex = 2
        Me.Label189.Text = "Child Safety, Medical && Personal Document Management Software"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label188.Location = New System.Drawing.Point(102, 51)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(130, 24)
        Me.Label188.TabIndex = 0
        Me.Label188.Text = "Welcome to"
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.lp_logo_new_gif
        Me.PictureBox13.Location = New System.Drawing.Point(106, 51)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(396, 109)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 0
        Me.PictureBox13.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.toolbox_bg2
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ActionsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ActivateNowToolStripMenuItem, Me.ViewToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.MenuStrip1.Size = New System.Drawing.Size(794, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.CloseToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeyDisplayString = My.Resources.Resources.String1
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 24)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.NewToolStripMenuItem.Text = "Ne&w"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.CloseToolStripMenuItem.ShowShortcutKeys = False
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.CloseToolStripMenuItem.Text = "Clos&e"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.ShowShortcutKeys = False
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.SaveAsToolStripMenuItem.ShowShortcutKeys = False
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.ShowShortcutKeys = False
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.ShowShortcutKeys = False
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.PreferencesToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 24)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PreferencesToolStripMenuItem.Text = "Preferences"
        '
        'ActionsToolStripMenuItem
        '
        Me.ActionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmergencyToolStripMenuItem, Me.ChangePasswordToolStripMenuItem, Me.UpdateProfileRegistrationInfoToolStripMenuItem, Me.ImportFingerprintsFrom2ndEFTToolStripMenuItem})
        Me.ActionsToolStripMenuItem.Name = "ActionsToolStripMenuItem"
        Me.ActionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.ActionsToolStripMenuItem.Size = New System.Drawing.Size(54, 24)
        Me.ActionsToolStripMenuItem.Text = "&Actions"
        '
        'EmergencyToolStripMenuItem
        '
        Me.EmergencyToolStripMenuItem.Name = "EmergencyToolStripMenuItem"
        Me.EmergencyToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.EmergencyToolStripMenuItem.Text = "Emergency Alert"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'UpdateProfileRegistrationInfoToolStripMenuItem
        '
        Me.UpdateProfileRegistrationInfoToolStripMenuItem.Name = "UpdateProfileRegistrationInfoToolStripMenuItem"
        Me.UpdateProfileRegistrationInfoToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.UpdateProfileRegistrationInfoToolStripMenuItem.Text = "Update Profile/Registration Info"
        Me.UpdateProfileRegistrationInfoToolStripMenuItem.Visible = False
        '
        'ImportFingerprintsFrom2ndEFTToolStripMenuItem
        '
        Me.ImportFingerprintsFrom2ndEFTToolStripMenuItem.Name = "ImportFingerprintsFrom2ndEFTToolStripMenuItem"
        Me.ImportFingerprintsFrom2ndEFTToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ImportFingerprintsFrom2ndEFTToolStripMenuItem.Text = "Import Fingerprints"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LifePrintsApplicationHelpToolStripMenuItem, Me.SampleChildInformationeftFileToolStripMenuItem, Me.LifePrintsOnTheWebToolStripMenuItem, Me.LifePrintsSoftwareUpdatesToolStripMenuItem, Me.LifePrintsSetupMovieToolStripMenuItem, Me.AboutTheLifePrintsApplicationToolStripMenuItem, Me.TermsAndConditionToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 24)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'LifePrintsApplicationHelpToolStripMenuItem
        '
        Me.LifePrintsApplicationHelpToolStripMenuItem.Name = "LifePrintsApplicationHelpToolStripMenuItem"
        Me.LifePrintsApplicationHelpToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LifePrintsApplicationHelpToolStripMenuItem.Text = "Life-Prints Application Help"
        '
        'SampleChildInformationeftFileToolStripMenuItem
        '
        Me.SampleChildInformationeftFileToolStripMenuItem.Name = "SampleChildInformationeftFileToolStripMenuItem"
        Me.SampleChildInformationeftFileToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.SampleChildInformationeftFileToolStripMenuItem.Text = "Sample Child Information (.eft file)"
        '
        'LifePrintsOnTheWebToolStripMenuItem
        '
        Me.LifePrintsOnTheWebToolStripMenuItem.Name = "LifePrintsOnTheWebToolStripMenuItem"
        Me.LifePrintsOnTheWebToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LifePrintsOnTheWebToolStripMenuItem.Text = "Life-Prints on the Web"
        '
        'LifePrintsSoftwareUpdatesToolStripMenuItem
        '
        Me.LifePrintsSoftwareUpdatesToolStripMenuItem.Name = "LifePrintsSoftwareUpdatesToolStripMenuItem"
        Me.LifePrintsSoftwareUpdatesToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LifePrintsSoftwareUpdatesToolStripMenuItem.Text = "Life-Prints Software Updates"
        '
        'LifePrintsSetupMovieToolStripMenuItem
        '
        Me.LifePrintsSetupMovieToolStripMenuItem.Name = "LifePrintsSetupMovieToolStripMenuItem"
        Me.LifePrintsSetupMovieToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.LifePrintsSetupMovieToolStripMenuItem.Text = "Life-Prints Setup Movie"
        '
        'AboutTheLifePrintsApplicationToolStripMenuItem
        '
        Me.AboutTheLifePrintsApplicationToolStripMenuItem.Name = "AboutTheLifePrintsApplicationToolStripMenuItem"
        Me.AboutTheLifePrintsApplicationToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.AboutTheLifePrintsApplicationToolStripMenuItem.ShowShortcutKeys = False
        Me.AboutTheLifePrintsApplicationToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AboutTheLifePrintsApplicationToolStripMenuItem.Text = "About the Life-Prints Application"
        '
        'TermsAndConditionToolStripMenuItem
        '
        Me.TermsAndConditionToolStripMenuItem.Name = "TermsAndConditionToolStripMenuItem"
        Me.TermsAndConditionToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TermsAndConditionToolStripMenuItem.Text = "Terms and Condition"
        '
        'ActivateNowToolStripMenuItem
        '
        Me.ActivateNowToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ActivateNowToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.ActivateNowToolStripMenuItem.Name = "ActivateNowToolStripMenuItem"
        Me.ActivateNowToolStripMenuItem.Size = New System.Drawing.Size(83, 24)
        Me.ActivateNowToolStripMenuItem.Text = "Activate &Now"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IconsToolStripMenuItem, Me.DetailsToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(41, 24)
        Me.ViewToolStripMenuItem.Text = "&View"
        Me.ViewToolStripMenuItem.Visible = False
        '
        'IconsToolStripMenuItem
        '
        Me.IconsToolStripMenuItem.Name = "IconsToolStripMenuItem"
        Me.IconsToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.IconsToolStripMenuItem.Text = "Icons"
        '
        'DetailsToolStripMenuItem
        '
        Me.DetailsToolStripMenuItem.Checked = True
        Me.DetailsToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DetailsToolStripMenuItem.Name = "DetailsToolStripMenuItem"
        Me.DetailsToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.DetailsToolStripMenuItem.Text = "Details"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'RaceToolTip
        '
        Me.RaceToolTip.AutoPopDelay = 5000
        Me.RaceToolTip.InitialDelay = 500
        Me.RaceToolTip.ReshowDelay = 300
        '
        'WebResourcesButton
        '
        Me.WebResourcesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebResourcesButton.Location = New System.Drawing.Point(6, 225)
        Me.WebResourcesButton.Name = "WebResourcesButton"
        Me.WebResourcesButton.Size = New System.Drawing.Size(137, 27)
        Me.WebResourcesButton.TabIndex = 5
        Me.WebResourcesButton.Text = "Parent Resources"
        Me.RaceToolTip.SetToolTip(Me.WebResourcesButton, "Helpful links and information on the web")
        Me.WebResourcesButton.UseVisualStyleBackColor = True
        '
        'UserGuide
        '
        Me.UserGuide.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserGuide.Location = New System.Drawing.Point(6, 192)
        Me.UserGuide.Name = "UserGuide"
        Me.UserGuide.Size = New System.Drawing.Size(137, 27)
        Me.UserGuide.TabIndex = 4
        Me.UserGuide.Text = "User Guide"
        Me.RaceToolTip.SetToolTip(Me.UserGuide, "User Guide")
        Me.UserGuide.UseVisualStyleBackColor = True
        '
        'UpdateFlashButton
        '
        Me.UpdateFlashButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UpdateFlashButton.Location = New System.Drawing.Point(6, 158)
        Me.UpdateFlashButton.Name = "UpdateFlashButton"
        Me.UpdateFlashButton.Size = New System.Drawing.Size(137, 27)
        Me.UpdateFlashButton.TabIndex = 3
        Me.UpdateFlashButton.Text = "Update Flash Device"
        Me.RaceToolTip.SetToolTip(Me.UpdateFlashButton, "Store a child's information on a portable device for travel security")
        Me.UpdateFlashButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.Location = New System.Drawing.Point(6, 125)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(137, 27)
        Me.PrintButton.TabIndex = 2
        Me.PrintButton.Text = "Print"
        Me.RaceToolTip.SetToolTip(Me.PrintButton, "Print ID Cards or Flyers")
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(6, 92)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(137, 27)
        Me.SaveButton.TabIndex = 1
        Me.SaveButton.Text = "Save"
        Me.RaceToolTip.SetToolTip(Me.SaveButton, "Save child record")
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Location = New System.Drawing.Point(6, 59)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 27)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Update Existing Child"
        Me.RaceToolTip.SetToolTip(Me.Button4, "View or edit an existing child record")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnNewChild
        '
        Me.btnNewChild.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewChild.Location = New System.Drawing.Point(6, 26)
        Me.btnNewChild.Name = "btnNewChild"
        Me.btnNewChild.Size = New System.Drawing.Size(137, 27)
        Me.btnNewChild.TabIndex = 6
        Me.btnNewChild.Text = "Enter a New Child"
        Me.RaceToolTip.SetToolTip(Me.btnNewChild, "Create a new child record")
        Me.btnNewChild.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(111, 100)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(133, 20)
        Me.TextBox11.TabIndex = 125
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(26, 103)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(78, 13)
        Me.Label50.TabIndex = 124
        Me.Label50.Text = "Mother's Name"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(411, 81)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(133, 20)
        Me.TextBox12.TabIndex = 123
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(260, 81)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(133, 20)
        Me.TextBox13.TabIndex = 122
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(111, 81)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(133, 20)
        Me.TextBox14.TabIndex = 121
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(26, 84)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(75, 13)
        Me.Label51.TabIndex = 120
        Me.Label51.Text = "Father's Name"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(411, 61)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(133, 20)
        Me.TextBox15.TabIndex = 119
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(260, 61)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(133, 20)
        Me.TextBox16.TabIndex = 118
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(411, 43)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(133, 20)
        Me.TextBox17.TabIndex = 117
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(260, 43)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(133, 20)
        Me.TextBox18.TabIndex = 115
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(111, 61)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(133, 20)
        Me.TextBox19.TabIndex = 114
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(472, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 16)
        Me.Label52.TabIndex = 113
        Me.Label52.Text = "3"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(316, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 112
        Me.Label58.Text = "2"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(170, 18)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(16, 16)
        Me.Label59.TabIndex = 111
        Me.Label59.Text = "1"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(6, 18)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 16)
        Me.Label60.TabIndex = 102
        Me.Label60.Text = "Friends"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(27, 64)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(58, 13)
        Me.Label61.TabIndex = 101
        Me.Label61.Text = "Last Name"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(111, 43)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(133, 20)
        Me.TextBox20.TabIndex = 97
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(27, 46)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 13)
        Me.Label62.TabIndex = 99
        Me.Label62.Text = "First Name"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(26, 123)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(54, 13)
        Me.Label64.TabIndex = 128
        Me.Label64.Text = "Address 1"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(411, 100)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(133, 20)
        Me.TextBox23.TabIndex = 127
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(260, 100)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(133, 20)
        Me.TextBox24.TabIndex = 126
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(111, 100)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(133, 20)
        Me.TextBox25.TabIndex = 125
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(26, 103)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(78, 13)
        Me.Label65.TabIndex = 124
        Me.Label65.Text = "Mother's Name"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(411, 81)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(133, 20)
        Me.TextBox26.TabIndex = 123
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(260, 81)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(133, 20)
        Me.TextBox27.TabIndex = 122
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(111, 81)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(133, 20)
        Me.TextBox28.TabIndex = 121
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(26, 84)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(75, 13)
        Me.Label66.TabIndex = 120
        Me.Label66.Text = "Father's Name"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(411, 61)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(133, 20)
        Me.TextBox29.TabIndex = 119
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(260, 61)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(133, 20)
        Me.TextBox30.TabIndex = 118
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(411, 43)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(133, 20)
        Me.TextBox31.TabIndex = 117
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(260, 43)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(133, 20)
        Me.TextBox32.TabIndex = 115
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(111, 61)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(133, 20)
        Me.TextBox33.TabIndex = 114
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(472, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 16)
        Me.Label67.TabIndex = 113
        Me.Label67.Text = "3"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(316, 18)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 16)
        Me.Label68.TabIndex = 112
        Me.Label68.Text = "2"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(170, 18)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 16)
        Me.Label69.TabIndex = 111
        Me.Label69.Text = "1"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(6, 18)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(60, 16)
        Me.Label70.TabIndex = 102
        Me.Label70.Text = "Friends"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(27, 64)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(58, 13)
        Me.Label71.TabIndex = 101
        Me.Label71.Text = "Last Name"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(111, 43)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(133, 20)
        Me.TextBox34.TabIndex = 97
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(27, 46)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(57, 13)
        Me.Label72.TabIndex = 99
        Me.Label72.Text = "First Name"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(410, 125)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(133, 20)
        Me.TextBox41.TabIndex = 135
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(259, 125)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(133, 20)
        Me.TextBox42.TabIndex = 134
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(110, 125)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(133, 20)
        Me.TextBox43.TabIndex = 133
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(25, 128)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(54, 13)
        Me.Label74.TabIndex = 132
        Me.Label74.Text = "Address 2"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(410, 106)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(133, 20)
        Me.TextBox44.TabIndex = 131
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(259, 106)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(133, 20)
        Me.TextBox45.TabIndex = 130
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(110, 106)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(133, 20)
        Me.TextBox46.TabIndex = 129
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(25, 109)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(54, 13)
        Me.Label75.TabIndex = 128
        Me.Label75.Text = "Address 1"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(410, 86)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(133, 20)
        Me.TextBox47.TabIndex = 127
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(259, 86)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(133, 20)
        Me.TextBox48.TabIndex = 126
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(110, 86)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(133, 20)
        Me.TextBox49.TabIndex = 125
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(25, 89)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(78, 13)
        Me.Label76.TabIndex = 124
        Me.Label76.Text = "Mother's Name"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(410, 67)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(133, 20)
        Me.TextBox50.TabIndex = 123
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(259, 67)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(133, 20)
        Me.TextBox51.TabIndex = 122
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(110, 67)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(133, 20)
        Me.TextBox52.TabIndex = 121
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(25, 70)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(75, 13)
        Me.Label77.TabIndex = 120
        Me.Label77.Text = "Father's Name"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(410, 47)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(133, 20)
        Me.TextBox53.TabIndex = 119
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(259, 47)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(133, 20)
        Me.TextBox54.TabIndex = 118
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(410, 29)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(133, 20)
        Me.TextBox55.TabIndex = 117
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(259, 29)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(133, 20)
        Me.TextBox56.TabIndex = 115
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(110, 47)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(133, 20)
        Me.TextBox57.TabIndex = 114
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(471, 4)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 16)
        Me.Label78.TabIndex = 113
        Me.Label78.Text = "3"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(315, 4)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 16)
        Me.Label79.TabIndex = 112
        Me.Label79.Text = "2"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(169, 4)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 16)
        Me.Label80.TabIndex = 111
        Me.Label80.Text = "1"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(5, 4)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(60, 16)
        Me.Label81.TabIndex = 102
        Me.Label81.Text = "Friends"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(26, 50)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(58, 13)
        Me.Label82.TabIndex = 101
        Me.Label82.Text = "Last Name"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(110, 29)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(133, 20)
        Me.TextBox58.TabIndex = 97
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(26, 32)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(57, 13)
        Me.Label83.TabIndex = 99
        Me.Label83.Text = "First Name"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(25, 198)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(101, 13)
        Me.Label88.TabIndex = 151
        Me.Label88.Text = "Home Phone Friend"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(435, 195)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(133, 20)
        Me.TextBox71.TabIndex = 150
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(284, 195)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(133, 20)
        Me.TextBox72.TabIndex = 149
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(135, 195)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(133, 20)
        Me.TextBox73.TabIndex = 148
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(26, 182)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(22, 13)
        Me.Label89.TabIndex = 147
        Me.Label89.Text = "Zip"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(435, 179)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(133, 20)
        Me.TextBox74.TabIndex = 146
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(284, 179)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(133, 20)
        Me.TextBox75.TabIndex = 145
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(135, 179)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(133, 20)
        Me.TextBox76.TabIndex = 144
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(25, 165)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(32, 13)
        Me.Label90.TabIndex = 143
        Me.Label90.Text = "State"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(435, 162)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(133, 20)
        Me.TextBox77.TabIndex = 142
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(284, 162)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(133, 20)
        Me.TextBox78.TabIndex = 141
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(135, 162)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(133, 20)
        Me.TextBox79.TabIndex = 140
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(435, 144)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(133, 20)
        Me.TextBox80.TabIndex = 139
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(284, 144)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(133, 20)
        Me.TextBox81.TabIndex = 138
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(25, 148)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(56, 13)
        Me.Label91.TabIndex = 137
        Me.Label91.Text = "City/Town"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(135, 144)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(133, 20)
        Me.TextBox82.TabIndex = 136
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(435, 124)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(133, 20)
        Me.TextBox83.TabIndex = 135
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(284, 124)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(133, 20)
        Me.TextBox84.TabIndex = 134
        '
    End Sub

End Class
