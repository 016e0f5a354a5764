Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'EmergencyButton
        '
        Me.EmergencyButton.BackColor = System.Drawing.Color.Transparent
        Me.EmergencyButton.BackgroundImage = My.Resources.Resources.Child_Safety_Alert
        Me.EmergencyButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.EmergencyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EmergencyButton.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.EmergencyButton.FlatAppearance.BorderSize = 0
        Me.EmergencyButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.EmergencyButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.EmergencyButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EmergencyButton.ForeColor = System.Drawing.Color.Transparent
        Me.EmergencyButton.Location = New System.Drawing.Point(8, 330)
        Me.EmergencyButton.Name = "EmergencyButton"
        Me.EmergencyButton.Size = New System.Drawing.Size(166, 44)
        Me.EmergencyButton.TabIndex = 16
        Me.EmergencyButton.UseVisualStyleBackColor = False
        '
        'Label194
        '
        Me.Label194.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.White
        Me.Label194.Location = New System.Drawing.Point(9, 296)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(162, 32)
        Me.Label194.TabIndex = 15
        Me.Label194.Text = "To access all forms Click Print"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox12)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Controls.Add(Me.PoliceBtn)
        Me.Panel2.Controls.Add(Me.TermsBtn)
        Me.Panel2.Controls.Add(Me.HelpBtn)
        Me.Panel2.Location = New System.Drawing.Point(9, 377)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(166, 30)
        Me.Panel2.TabIndex = 14
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Image = My.Resources.Resources.tiny_line
        Me.PictureBox12.Location = New System.Drawing.Point(108, 7)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(1, 17)
        Me.PictureBox12.TabIndex = 16
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.Image = My.Resources.Resources.tiny_line
        Me.PictureBox11.Location = New System.Drawing.Point(50, 7)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(1, 17)
        Me.PictureBox11.TabIndex = 15
        Me.PictureBox11.TabStop = False
        '
        'PoliceBtn
        '
        Me.PoliceBtn.AutoSize = True
        Me.PoliceBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PoliceBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PoliceBtn.FlatAppearance.BorderSize = 0
        Me.PoliceBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PoliceBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PoliceBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PoliceBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.PoliceBtn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.PoliceBtn.Location = New System.Drawing.Point(50, 3)
        Me.PoliceBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.PoliceBtn.Name = "PoliceBtn"
        Me.PoliceBtn.Size = New System.Drawing.Size(61, 23)
        Me.PoliceBtn.TabIndex = 1
        Me.PoliceBtn.Text = "POLICE"
        Me.PoliceBtn.UseVisualStyleBackColor = True
        '
        'TermsBtn
        '
        Me.TermsBtn.AutoSize = True
        Me.TermsBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TermsBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TermsBtn.FlatAppearance.BorderSize = 0
        Me.TermsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.TermsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.TermsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TermsBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.TermsBtn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TermsBtn.Location = New System.Drawing.Point(105, 3)
        Me.TermsBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.TermsBtn.Name = "TermsBtn"
        Me.TermsBtn.Size = New System.Drawing.Size(57, 23)
        Me.TermsBtn.TabIndex = 2
        Me.TermsBtn.Text = "TERMS"
        Me.TermsBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TermsBtn.UseVisualStyleBackColor = True
        '
        'HelpBtn
        '
        Me.HelpBtn.AutoSize = True
        Me.HelpBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.HelpBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HelpBtn.FlatAppearance.BorderSize = 0
        Me.HelpBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.HelpBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.HelpBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.HelpBtn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.HelpBtn.Location = New System.Drawing.Point(3, 3)
        Me.HelpBtn.Margin = New System.Windows.Forms.Padding(1)
        Me.HelpBtn.Name = "HelpBtn"
        Me.HelpBtn.Size = New System.Drawing.Size(48, 23)
        Me.HelpBtn.TabIndex = 0
        Me.HelpBtn.Text = "HELP"
        Me.HelpBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HelpBtn.UseVisualStyleBackColor = True
        '
        'UserGuide_new
        '
        Me.UserGuide_new.BackColor = System.Drawing.Color.Transparent
        Me.UserGuide_new.Border = False
        Me.UserGuide_new.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.UserGuide_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UserGuide_new.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.UserGuide_new.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UserGuide_new.GroupKey = Nothing
        Me.UserGuide_new.HoverColor = System.Drawing.Color.Transparent
        Me.UserGuide_new.HoverForeColor = System.Drawing.Color.DimGray
        Me.UserGuide_new.HoverImage = My.Resources.Resources.btn2_help_icon_2
        Me.UserGuide_new.Image = My.Resources.Resources.btn2_help_icon
        Me.UserGuide_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UserGuide_new.Location = New System.Drawing.Point(2, 239)
        Me.UserGuide_new.Margin = New System.Windows.Forms.Padding(1)
        Me.UserGuide_new.Name = "UserGuide_new"
        Me.UserGuide_new.Selected = False
        Me.UserGuide_new.SelectedColor = System.Drawing.Color.LightGray
        Me.UserGuide_new.Size = New System.Drawing.Size(177, 54)
        Me.UserGuide_new.TabIndex = 11
        Me.UserGuide_new.Text = "User Guide"
        Me.UserGuide_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnNewChild_new
        '
        Me.btnNewChild_new.BackColor = System.Drawing.Color.Transparent
        Me.btnNewChild_new.Border = False
        Me.btnNewChild_new.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.btnNewChild_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewChild_new.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.btnNewChild_new.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNewChild_new.GroupKey = Nothing
        Me.btnNewChild_new.HoverColor = System.Drawing.Color.Transparent
        Me.btnNewChild_new.HoverForeColor = System.Drawing.Color.DimGray
        Me.btnNewChild_new.HoverImage = My.Resources.Resources.btn2_new_person_icon_2
        Me.btnNewChild_new.Image = My.Resources.Resources.btn2_new_person_icon
        Me.btnNewChild_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNewChild_new.Location = New System.Drawing.Point(2, 3)
        Me.btnNewChild_new.Margin = New System.Windows.Forms.Padding(1)
        Me.btnNewChild_new.Name = "btnNewChild_new"
        Me.btnNewChild_new.Selected = False
        Me.btnNewChild_new.SelectedColor = System.Drawing.Color.LightGray
        Me.btnNewChild_new.Size = New System.Drawing.Size(177, 45)
        Me.btnNewChild_new.TabIndex = 6
        Me.btnNewChild_new.Text = "Enter a New Person"
        Me.btnNewChild_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UpdateFlashButton_new
        '
        Me.UpdateFlashButton_new.BackColor = System.Drawing.Color.Transparent
        Me.UpdateFlashButton_new.Border = False
        Me.UpdateFlashButton_new.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.UpdateFlashButton_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdateFlashButton_new.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.UpdateFlashButton_new.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UpdateFlashButton_new.GroupKey = Nothing
        Me.UpdateFlashButton_new.HoverColor = System.Drawing.Color.Transparent
        Me.UpdateFlashButton_new.HoverForeColor = System.Drawing.Color.DimGray
        Me.UpdateFlashButton_new.HoverImage = My.Resources.Resources.btn2_usb_drive_icon_2
        Me.UpdateFlashButton_new.Image = My.Resources.Resources.btn2_usb_drive_icon
        Me.UpdateFlashButton_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UpdateFlashButton_new.Location = New System.Drawing.Point(2, 192)
        Me.UpdateFlashButton_new.Margin = New System.Windows.Forms.Padding(1)
        Me.UpdateFlashButton_new.Name = "UpdateFlashButton_new"
        Me.UpdateFlashButton_new.Selected = False
        Me.UpdateFlashButton_new.SelectedColor = System.Drawing.Color.LightGray
        Me.UpdateFlashButton_new.Size = New System.Drawing.Size(177, 45)
        Me.UpdateFlashButton_new.TabIndex = 10
        Me.UpdateFlashButton_new.Text = "Update Flash Device"
        Me.UpdateFlashButton_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button4_new
        '
        Me.Button4_new.BackColor = System.Drawing.Color.Transparent
        Me.Button4_new.Border = False
        Me.Button4_new.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Button4_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4_new.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.Button4_new.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4_new.GroupKey = Nothing
        Me.Button4_new.HoverColor = System.Drawing.Color.Transparent
        Me.Button4_new.HoverForeColor = System.Drawing.Color.DimGray
        Me.Button4_new.HoverImage = My.Resources.Resources.btn2_update_person_icon_2
        Me.Button4_new.Image = My.Resources.Resources.btn2_update_person_icon
        Me.Button4_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4_new.Location = New System.Drawing.Point(2, 51)
        Me.Button4_new.Margin = New System.Windows.Forms.Padding(1)
        Me.Button4_new.Name = "Button4_new"
        Me.Button4_new.Selected = False
        Me.Button4_new.SelectedColor = System.Drawing.Color.LightGray
        Me.Button4_new.Size = New System.Drawing.Size(177, 45)
        Me.Button4_new.TabIndex = 7
        Me.Button4_new.Text = "Update an Existing Person"
        Me.Button4_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SaveButton_new
        '
        Me.SaveButton_new.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton_new.Border = False
        Me.SaveButton_new.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.SaveButton_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton_new.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.SaveButton_new.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveButton_new.GroupKey = Nothing
        Me.SaveButton_new.HoverColor = System.Drawing.Color.Transparent
        Me.SaveButton_new.HoverForeColor = System.Drawing.Color.DimGray
        Me.SaveButton_new.HoverImage = My.Resources.Resources.btn2_save_file_icon_2
        Me.SaveButton_new.Image = My.Resources.Resources.btn2_save_file_icon
        Me.SaveButton_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveButton_new.Location = New System.Drawing.Point(2, 98)
        Me.SaveButton_new.Margin = New System.Windows.Forms.Padding(1)
        Me.SaveButton_new.Name = "SaveButton_new"
        Me.SaveButton_new.Selected = False
        Me.SaveButton_new.SelectedColor = System.Drawing.Color.LightGray
        Me.SaveButton_new.Size = New System.Drawing.Size(177, 45)
        Me.SaveButton_new.TabIndex = 8
        Me.SaveButton_new.Text = "Save"
        Me.SaveButton_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PrintButton_new
        '
        Me.PrintButton_new.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton_new.Border = False
        Me.PrintButton_new.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.PrintButton_new.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PrintButton_new.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(204, Byte))
        Me.PrintButton_new.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintButton_new.GroupKey = Nothing
        Me.PrintButton_new.HoverColor = System.Drawing.Color.Transparent
        Me.PrintButton_new.HoverForeColor = System.Drawing.Color.DimGray
        Me.PrintButton_new.HoverImage = My.Resources.Resources.btn2_print_icon_2
        Me.PrintButton_new.Image = My.Resources.Resources.btn2_print_icon
        Me.PrintButton_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrintButton_new.Location = New System.Drawing.Point(2, 145)
        Me.PrintButton_new.Margin = New System.Windows.Forms.Padding(1)
        Me.PrintButton_new.Name = "PrintButton_new"
        Me.PrintButton_new.Selected = False
        Me.PrintButton_new.SelectedColor = System.Drawing.Color.LightGray
        Me.PrintButton_new.Size = New System.Drawing.Size(177, 45)
        Me.PrintButton_new.TabIndex = 9
        Me.PrintButton_new.Text = "Print"
        Me.PrintButton_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WelcomePanel
        '
        Me.WelcomePanel.Location = New System.Drawing.Point(599, 536)
        Me.WelcomePanel.Name = "WelcomePanel"
        Me.WelcomePanel.Size = New System.Drawing.Size(10, 10)
        Me.WelcomePanel.TabIndex = 2
        Me.WelcomePanel.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.IdentityTab)
        Me.TabControl1.Controls.Add(Me.PhotosTab)
        Me.TabControl1.Controls.Add(Me.DescriptionTab)
        Me.TabControl1.Controls.Add(Me.FingerprintsTab)
        Me.TabControl1.Controls.Add(Me.ThirdPartyContacts)
        Me.TabControl1.Controls.Add(Me.TabPageMedicalInformation)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(0, 15)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.MinimumSize = New System.Drawing.Size(600, 520)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(606, 548)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Visible = False
        '
        'IdentityTab
        '
        Me.IdentityTab.AutoScroll = True
        Me.IdentityTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.IdentityTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.IdentityTab.Controls.Add(Me.dateOfBirth)
        Me.IdentityTab.Controls.Add(Me.Parents2Zip)
        Me.IdentityTab.Controls.Add(Me.ParentsZip)
        Me.IdentityTab.Controls.Add(Me.Zip)
        Me.IdentityTab.Controls.Add(Me.Label197)
        Me.IdentityTab.Controls.Add(Me.Label196)
        Me.IdentityTab.Controls.Add(Me.Label195)
        Me.IdentityTab.Controls.Add(Me.HomePhone)
        Me.IdentityTab.Controls.Add(Me.newMobilePhone)
        Me.IdentityTab.Controls.Add(Me.newSchoolPhone)
        Me.IdentityTab.Controls.Add(Me.newParent2MobilePhone2)
        Me.IdentityTab.Controls.Add(Me.newParent2MobilePhone1)
        Me.IdentityTab.Controls.Add(Me.newParentMobilePhone2)
        Me.IdentityTab.Controls.Add(Me.newParentMobilePhone1)
        Me.IdentityTab.Controls.Add(Me.newParent2HomePhone2)
        Me.IdentityTab.Controls.Add(Me.newParent2WorkPhone2)
        Me.IdentityTab.Controls.Add(Me.newParent2HomePhone1)
        Me.IdentityTab.Controls.Add(Me.newParent2WorkPhone1)
        Me.IdentityTab.Controls.Add(Me.Parents2Phone)
        Me.IdentityTab.Controls.Add(Me.newParentHomePhone2)
        Me.IdentityTab.Controls.Add(Me.newParentWorkPhone2)
        Me.IdentityTab.Controls.Add(Me.newParentHomePhone1)
        Me.IdentityTab.Controls.Add(Me.newParentWorkPhone1)
        Me.IdentityTab.Controls.Add(Me.ParentsPhone)
        Me.IdentityTab.Controls.Add(Me.PhotoNextButton)
        Me.IdentityTab.Controls.Add(Me.Label172)
        Me.IdentityTab.Controls.Add(Me.OtherPassword35)
        Me.IdentityTab.Controls.Add(Me.OtherUserName35)
        Me.IdentityTab.Controls.Add(Me.Label173)
        Me.IdentityTab.Controls.Add(Me.OtherPassword34)
        Me.IdentityTab.Controls.Add(Me.OtherUserName34)
        Me.IdentityTab.Controls.Add(Me.Label171)
        Me.IdentityTab.Controls.Add(Me.OtherPassword33)
        Me.IdentityTab.Controls.Add(Me.OtherUserName33)
        Me.IdentityTab.Controls.Add(Me.Label170)
        Me.IdentityTab.Controls.Add(Me.OtherPassword32)
        Me.IdentityTab.Controls.Add(Me.OtherUserName32)
        Me.IdentityTab.Controls.Add(Me.Label153)
        Me.IdentityTab.Controls.Add(Me.newParent2EmailAlt)
        Me.IdentityTab.Controls.Add(Me.newParent2EmailWork)
        Me.IdentityTab.Controls.Add(Me.newParent2EmailHome)
        Me.IdentityTab.Controls.Add(Me.Parents2State)
        Me.IdentityTab.Controls.Add(Me.Parents2City)
        Me.IdentityTab.Controls.Add(Me.Parents2Address2)
        Me.IdentityTab.Controls.Add(Me.Parents2Address1)
        Me.IdentityTab.Controls.Add(Me.Parents2Name2)
        Me.IdentityTab.Controls.Add(Me.Parents2Name1)
        Me.IdentityTab.Controls.Add(Me.XangaPassword3)
        Me.IdentityTab.Controls.Add(Me.XangaUserName3)
        Me.IdentityTab.Controls.Add(Me.Label135)
        Me.IdentityTab.Controls.Add(Me.Label133)
        Me.IdentityTab.Controls.Add(Me.Label134)
        Me.IdentityTab.Controls.Add(Me.Label118)
        Me.IdentityTab.Controls.Add(Me.Label117)
        Me.IdentityTab.Controls.Add(Me.Label116)
        Me.IdentityTab.Controls.Add(Me.Label115)
        Me.IdentityTab.Controls.Add(Me.Label114)
        Me.IdentityTab.Controls.Add(Me.Label113)
        Me.IdentityTab.Controls.Add(Me.Label112)
        Me.IdentityTab.Controls.Add(Me.OtherPassword3)
        Me.IdentityTab.Controls.Add(Me.OtherUserName3)
        Me.IdentityTab.Controls.Add(Me.FacebookPassword3)
        Me.IdentityTab.Controls.Add(Me.FacebookUserName3)
        Me.IdentityTab.Controls.Add(Me.MySpacePassword3)
        Me.IdentityTab.Controls.Add(Me.MySpaceUserName3)
        Me.IdentityTab.Controls.Add(Me.HotmailPassword3)
        Me.IdentityTab.Controls.Add(Me.HotmailUserName3)
        Me.IdentityTab.Controls.Add(Me.MSNPassword3)
        Me.IdentityTab.Controls.Add(Me.MSNUserName3)
        Me.IdentityTab.Controls.Add(Me.YahooPassword3)
        Me.IdentityTab.Controls.Add(Me.AOLPassword3)
        Me.IdentityTab.Controls.Add(Me.YahooUserName3)
        Me.IdentityTab.Controls.Add(Me.AOLUserName3)
        Me.IdentityTab.Controls.Add(Me.Label111)
        Me.IdentityTab.Controls.Add(Me.Label110)
        Me.IdentityTab.Controls.Add(Me.Label107)
        Me.IdentityTab.Controls.Add(Me.Label132)
        Me.IdentityTab.Controls.Add(Me.Label131)
        Me.IdentityTab.Controls.Add(Me.Label130)
        Me.IdentityTab.Controls.Add(Me.newParentEmailAlt)
        Me.IdentityTab.Controls.Add(Me.newParentEmailWork)
        Me.IdentityTab.Controls.Add(Me.newParentEmailHome)
        Me.IdentityTab.Controls.Add(Me.Label129)
        Me.IdentityTab.Controls.Add(Me.Label128)
        Me.IdentityTab.Controls.Add(Me.Label127)
        Me.IdentityTab.Controls.Add(Me.Label126)
        Me.IdentityTab.Controls.Add(Me.Label125)
        Me.IdentityTab.Controls.Add(Me.newWebsite)
        Me.IdentityTab.Controls.Add(Me.Label124)
        Me.IdentityTab.Controls.Add(Me.Label123)
        Me.IdentityTab.Controls.Add(Me.newSchoolEmail)
        Me.IdentityTab.Controls.Add(Me.Label122)
        Me.IdentityTab.Controls.Add(Me.Label121)
        Me.IdentityTab.Controls.Add(Me.Label120)
        Me.IdentityTab.Controls.Add(Me.Label119)
        Me.IdentityTab.Controls.Add(Me.newSchoolName)
        Me.IdentityTab.Controls.Add(Me.newEmail)
        Me.IdentityTab.Controls.Add(Me.WhiteWizardBar2)
        Me.IdentityTab.Controls.Add(Me.Label37)
        Me.IdentityTab.Controls.Add(Me.Label33)
        Me.IdentityTab.Controls.Add(Me.Label32)
        Me.IdentityTab.Controls.Add(Me.Label13)
        Me.IdentityTab.Controls.Add(Me.ParentsState)
        Me.IdentityTab.Controls.Add(Me.Label14)
        Me.IdentityTab.Controls.Add(Me.ParentsCity)
        Me.IdentityTab.Controls.Add(Me.Label15)
        Me.IdentityTab.Controls.Add(Me.ParentsAddress2)
        Me.IdentityTab.Controls.Add(Me.Label16)
        Me.IdentityTab.Controls.Add(Me.ParentsAddress1)
        Me.IdentityTab.Controls.Add(Me.Label17)
        Me.IdentityTab.Controls.Add(Me.Label18)
        Me.IdentityTab.Controls.Add(Me.ParentsName2)
        Me.IdentityTab.Controls.Add(Me.Label19)
        Me.IdentityTab.Controls.Add(Me.ParentsName1)
        Me.IdentityTab.Controls.Add(Me.Label20)
        Me.IdentityTab.Controls.Add(Me.Label10)
        Me.IdentityTab.Controls.Add(Me.State)
        Me.IdentityTab.Controls.Add(Me.Label9)
        Me.IdentityTab.Controls.Add(Me.City)
        Me.IdentityTab.Controls.Add(Me.Label8)
        Me.IdentityTab.Controls.Add(Me.Address2)
        Me.IdentityTab.Controls.Add(Me.Label7)
        Me.IdentityTab.Controls.Add(Me.Address1)
        Me.IdentityTab.Controls.Add(Me.Label6)
        Me.IdentityTab.Controls.Add(Me.Label5)
        Me.IdentityTab.Controls.Add(Me.NickName)
        Me.IdentityTab.Controls.Add(Me.Label4)
        Me.IdentityTab.Controls.Add(Me.LastName)
        Me.IdentityTab.Controls.Add(Me.Label3)
        Me.IdentityTab.Controls.Add(Me.MiddleInitial)
        Me.IdentityTab.Controls.Add(Me.Label2)
        Me.IdentityTab.Controls.Add(Me.FirstName)
        Me.IdentityTab.Controls.Add(Me.Label1)
        Me.IdentityTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.IdentityTab.Location = New System.Drawing.Point(4, 19)
        Me.IdentityTab.Name = "IdentityTab"
        Me.IdentityTab.Padding = New System.Windows.Forms.Padding(3)
        Me.IdentityTab.Size = New System.Drawing.Size(598, 525)
        Me.IdentityTab.TabIndex = 1
        Me.IdentityTab.Text = "Identity "
        Me.IdentityTab.UseVisualStyleBackColor = True
        '
        'dateOfBirth
        '
        Me.dateOfBirth.Location = New System.Drawing.Point(121, 366)
        Me.dateOfBirth.Mask = "00/00/0000"
        Me.dateOfBirth.Name = "dateOfBirth"
        Me.dateOfBirth.Size = New System.Drawing.Size(140, 20)
        Me.dateOfBirth.TabIndex = 10
        '
        'Parents2Zip
        '
        Me.Parents2Zip.Location = New System.Drawing.Point(588, 288)
        Me.Parents2Zip.Mask = "00000-9999"
        Me.Parents2Zip.Name = "Parents2Zip"
        Me.Parents2Zip.Size = New System.Drawing.Size(140, 20)
        Me.Parents2Zip.TabIndex = 41
        '
        'ParentsZip
        '
        Me.ParentsZip.Location = New System.Drawing.Point(398, 289)
        Me.ParentsZip.Mask = "00000-9999"
        Me.ParentsZip.Name = "ParentsZip"
        Me.ParentsZip.Size = New System.Drawing.Size(140, 20)
        Me.ParentsZip.TabIndex = 24
        '
        'Zip
        '
        Me.Zip.Location = New System.Drawing.Point(121, 340)
        Me.Zip.Mask = "00000-9999"
        Me.Zip.Name = "Zip"
        Me.Zip.Size = New System.Drawing.Size(140, 20)
        Me.Zip.TabIndex = 9
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label197.Location = New System.Drawing.Point(105, 215)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(12, 13)
        Me.Label197.TabIndex = 260
        Me.Label197.Text = "*"
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label196.Location = New System.Drawing.Point(103, 161)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(12, 13)
        Me.Label196.TabIndex = 259
        Me.Label196.Text = "*"
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label195.Location = New System.Drawing.Point(103, 109)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(12, 13)
        Me.Label195.TabIndex = 258
        Me.Label195.Text = "*"
        '
        'HomePhone
        '
        Me.HomePhone.Location = New System.Drawing.Point(121, 210)
        Me.HomePhone.Mask = "(999) 000-0000"
        Me.HomePhone.Name = "HomePhone"
        Me.HomePhone.Size = New System.Drawing.Size(140, 20)
        Me.HomePhone.TabIndex = 4
        '
        'newMobilePhone
        '
        Me.newMobilePhone.Location = New System.Drawing.Point(121, 418)
        Me.newMobilePhone.Mask = "(999) 000-0000"
        Me.newMobilePhone.Name = "newMobilePhone"
        Me.newMobilePhone.Size = New System.Drawing.Size(140, 20)
        Me.newMobilePhone.TabIndex = 12
        '
        'newSchoolPhone
        '
        Me.newSchoolPhone.Location = New System.Drawing.Point(121, 497)
        Me.newSchoolPhone.Mask = "(999) 000-0000"
        Me.newSchoolPhone.Name = "newSchoolPhone"
        Me.newSchoolPhone.Size = New System.Drawing.Size(140, 20)
        Me.newSchoolPhone.TabIndex = 15
        '
        'newParent2MobilePhone2
        '
        Me.newParent2MobilePhone2.Location = New System.Drawing.Point(588, 446)
        Me.newParent2MobilePhone2.Mask = "(999) 000-0000"
        Me.newParent2MobilePhone2.Name = "newParent2MobilePhone2"
        Me.newParent2MobilePhone2.Size = New System.Drawing.Size(140, 20)
        Me.newParent2MobilePhone2.TabIndex = 47
        '
        'newParent2MobilePhone1
        '
        Me.newParent2MobilePhone1.Location = New System.Drawing.Point(588, 366)
        Me.newParent2MobilePhone1.Mask = "(999) 000-0000"
        Me.newParent2MobilePhone1.Name = "newParent2MobilePhone1"
        Me.newParent2MobilePhone1.Size = New System.Drawing.Size(140, 20)
        Me.newParent2MobilePhone1.TabIndex = 44
        '
        'newParentMobilePhone2
        '
        Me.newParentMobilePhone2.Location = New System.Drawing.Point(398, 446)
        Me.newParentMobilePhone2.Mask = "(999) 000-0000"
        Me.newParentMobilePhone2.Name = "newParentMobilePhone2"
        Me.newParentMobilePhone2.Size = New System.Drawing.Size(140, 20)
        Me.newParentMobilePhone2.TabIndex = 30
        '
        'newParentMobilePhone1
        '
        Me.newParentMobilePhone1.Location = New System.Drawing.Point(398, 368)
        Me.newParentMobilePhone1.Mask = "(999) 000-0000"
        Me.newParentMobilePhone1.Name = "newParentMobilePhone1"
        Me.newParentMobilePhone1.Size = New System.Drawing.Size(140, 20)
        Me.newParentMobilePhone1.TabIndex = 27
        '
        'newParent2HomePhone2
        '
        Me.newParent2HomePhone2.Location = New System.Drawing.Point(588, 420)
        Me.newParent2HomePhone2.Mask = "(999) 000-0000"
        Me.newParent2HomePhone2.Name = "newParent2HomePhone2"
        Me.newParent2HomePhone2.Size = New System.Drawing.Size(140, 20)
        Me.newParent2HomePhone2.TabIndex = 46
        '
        'newParent2WorkPhone2
        '
        Me.newParent2WorkPhone2.Location = New System.Drawing.Point(588, 394)
        Me.newParent2WorkPhone2.Mask = "(999) 000-0000"
        Me.newParent2WorkPhone2.Name = "newParent2WorkPhone2"
        Me.newParent2WorkPhone2.Size = New System.Drawing.Size(140, 20)
        Me.newParent2WorkPhone2.TabIndex = 45
        '
        'newParent2HomePhone1
        '
        Me.newParent2HomePhone1.Location = New System.Drawing.Point(588, 340)
        Me.newParent2HomePhone1.Mask = "(999) 000-0000"
        Me.newParent2HomePhone1.Name = "newParent2HomePhone1"
        Me.newParent2HomePhone1.Size = New System.Drawing.Size(140, 20)
        Me.newParent2HomePhone1.TabIndex = 43
        '
        'newParent2WorkPhone1
        '
        Me.newParent2WorkPhone1.Location = New System.Drawing.Point(588, 314)
        Me.newParent2WorkPhone1.Mask = "(999) 000-0000"
        Me.newParent2WorkPhone1.Name = "newParent2WorkPhone1"
        Me.newParent2WorkPhone1.Size = New System.Drawing.Size(140, 20)
        Me.newParent2WorkPhone1.TabIndex = 42
        '
        'Parents2Phone
        '
        Me.Parents2Phone.Location = New System.Drawing.Point(588, 158)
        Me.Parents2Phone.Mask = "(999) 000-0000"
        Me.Parents2Phone.Name = "Parents2Phone"
        Me.Parents2Phone.Size = New System.Drawing.Size(140, 20)
        Me.Parents2Phone.TabIndex = 36
        '
        'newParentHomePhone2
        '
        Me.newParentHomePhone2.Location = New System.Drawing.Point(398, 420)
        Me.newParentHomePhone2.Mask = "(999) 000-0000"
        Me.newParentHomePhone2.Name = "newParentHomePhone2"
        Me.newParentHomePhone2.Size = New System.Drawing.Size(140, 20)
        Me.newParentHomePhone2.TabIndex = 29
        '
        'newParentWorkPhone2
        '
        Me.newParentWorkPhone2.Location = New System.Drawing.Point(398, 394)
        Me.newParentWorkPhone2.Mask = "(999) 000-0000"
        Me.newParentWorkPhone2.Name = "newParentWorkPhone2"
        Me.newParentWorkPhone2.Size = New System.Drawing.Size(140, 20)
        Me.newParentWorkPhone2.TabIndex = 28
        '
        'newParentHomePhone1
        '
        Me.newParentHomePhone1.Location = New System.Drawing.Point(398, 342)
        Me.newParentHomePhone1.Mask = "(999) 000-0000"
        Me.newParentHomePhone1.Name = "newParentHomePhone1"
        Me.newParentHomePhone1.Size = New System.Drawing.Size(140, 20)
        Me.newParentHomePhone1.TabIndex = 26
        '
        'newParentWorkPhone1
        '
        Me.newParentWorkPhone1.Location = New System.Drawing.Point(398, 316)
        Me.newParentWorkPhone1.Mask = "(999) 000-0000"
        Me.newParentWorkPhone1.Name = "newParentWorkPhone1"
        Me.newParentWorkPhone1.Size = New System.Drawing.Size(140, 20)
        Me.newParentWorkPhone1.TabIndex = 25
        '
        'ParentsPhone
        '
        Me.ParentsPhone.Location = New System.Drawing.Point(398, 158)
        Me.ParentsPhone.Mask = "(999) 000-0000"
        Me.ParentsPhone.Name = "ParentsPhone"
        Me.ParentsPhone.Size = New System.Drawing.Size(140, 20)
        Me.ParentsPhone.TabIndex = 19
        '
        'PhotoNextButton
        '
        Me.PhotoNextButton.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PhotoNextButton.BackColor = System.Drawing.Color.Transparent
        Me.PhotoNextButton.BackgroundImage = My.Resources.Resources.btn_next
        Me.PhotoNextButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PhotoNextButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PhotoNextButton.FlatAppearance.BorderSize = 0
        Me.PhotoNextButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PhotoNextButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PhotoNextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PhotoNextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhotoNextButton.Location = New System.Drawing.Point(500, 12)
        Me.PhotoNextButton.Name = "PhotoNextButton"
        Me.PhotoNextButton.Size = New System.Drawing.Size(54, 20)
        Me.PhotoNextButton.TabIndex = 76
        Me.PhotoNextButton.UseVisualStyleBackColor = False
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(26, 868)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(42, 13)
        Me.Label172.TabIndex = 0
        Me.Label172.Text = "Other 5"
        '
        'OtherPassword35
        '
        Me.OtherPassword35.Location = New System.Drawing.Point(371, 865)
        Me.OtherPassword35.MaxLength = 50
        Me.OtherPassword35.Name = "OtherPassword35"
        Me.OtherPassword35.Size = New System.Drawing.Size(167, 20)
        Me.OtherPassword35.TabIndex = 74
        '
        'OtherUserName35
        '
        Me.OtherUserName35.Location = New System.Drawing.Point(135, 868)
        Me.OtherUserName35.MaxLength = 50
        Me.OtherUserName35.Name = "OtherUserName35"
        Me.OtherUserName35.Size = New System.Drawing.Size(209, 20)
        Me.OtherUserName35.TabIndex = 73
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(26, 842)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(42, 13)
        Me.Label173.TabIndex = 0
        Me.Label173.Text = "Other 4"
        '
        'OtherPassword34
        '
        Me.OtherPassword34.Location = New System.Drawing.Point(371, 839)
        Me.OtherPassword34.MaxLength = 50
        Me.OtherPassword34.Name = "OtherPassword34"
        Me.OtherPassword34.Size = New System.Drawing.Size(167, 20)
        Me.OtherPassword34.TabIndex = 72
        '
        'OtherUserName34
        '
        Me.OtherUserName34.Location = New System.Drawing.Point(135, 839)
        Me.OtherUserName34.MaxLength = 50
        Me.OtherUserName34.Name = "OtherUserName34"
        Me.OtherUserName34.Size = New System.Drawing.Size(209, 20)
        Me.OtherUserName34.TabIndex = 71
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(26, 816)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(42, 13)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "Other 3"
        '
        'OtherPassword33
        '
        Me.OtherPassword33.Location = New System.Drawing.Point(371, 813)
        Me.OtherPassword33.MaxLength = 50
        Me.OtherPassword33.Name = "OtherPassword33"
        Me.OtherPassword33.Size = New System.Drawing.Size(167, 20)
        Me.OtherPassword33.TabIndex = 70
        '
        'OtherUserName33
        '
        Me.OtherUserName33.Location = New System.Drawing.Point(135, 813)
        Me.OtherUserName33.MaxLength = 50
        Me.OtherUserName33.Name = "OtherUserName33"
        Me.OtherUserName33.Size = New System.Drawing.Size(209, 20)
        Me.OtherUserName33.TabIndex = 69
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(26, 790)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(42, 13)
        Me.Label170.TabIndex = 0
        Me.Label170.Text = "Other 2"
        '
        'OtherPassword32
        '
        Me.OtherPassword32.Location = New System.Drawing.Point(371, 787)
        Me.OtherPassword32.MaxLength = 50
        Me.OtherPassword32.Name = "OtherPassword32"
        Me.OtherPassword32.Size = New System.Drawing.Size(167, 20)
        Me.OtherPassword32.TabIndex = 68
        '
        'OtherUserName32
        '
        Me.OtherUserName32.Location = New System.Drawing.Point(135, 787)
        Me.OtherUserName32.MaxLength = 50
        Me.OtherUserName32.Name = "OtherUserName32"
        Me.OtherUserName32.Size = New System.Drawing.Size(209, 20)
        Me.OtherUserName32.TabIndex = 67
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(737, 559)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(0, 13)
        Me.Label153.TabIndex = 257
        '
        'newParent2EmailAlt
        '
        Me.newParent2EmailAlt.Location = New System.Drawing.Point(588, 526)
        Me.newParent2EmailAlt.MaxLength = 50
        Me.newParent2EmailAlt.Name = "newParent2EmailAlt"
        Me.newParent2EmailAlt.Size = New System.Drawing.Size(140, 20)
        Me.newParent2EmailAlt.TabIndex = 50
        '
        'newParent2EmailWork
        '
        Me.newParent2EmailWork.Location = New System.Drawing.Point(588, 500)
        Me.newParent2EmailWork.MaxLength = 50
        Me.newParent2EmailWork.Name = "newParent2EmailWork"
        Me.newParent2EmailWork.Size = New System.Drawing.Size(140, 20)
        Me.newParent2EmailWork.TabIndex = 49
        '
        'newParent2EmailHome
        '
        Me.newParent2EmailHome.Location = New System.Drawing.Point(588, 474)
        Me.newParent2EmailHome.MaxLength = 50
        Me.newParent2EmailHome.Name = "newParent2EmailHome"
        Me.newParent2EmailHome.Size = New System.Drawing.Size(140, 20)
        Me.newParent2EmailHome.TabIndex = 48
        '
        'Parents2State
        '
        Me.Parents2State.Location = New System.Drawing.Point(588, 264)
        Me.Parents2State.MaxLength = 50
        Me.Parents2State.Name = "Parents2State"
        Me.Parents2State.Size = New System.Drawing.Size(140, 20)
        Me.Parents2State.TabIndex = 40
        '
        'Parents2City
        '
        Me.Parents2City.Location = New System.Drawing.Point(588, 238)
        Me.Parents2City.MaxLength = 50
        Me.Parents2City.Name = "Parents2City"
        Me.Parents2City.Size = New System.Drawing.Size(140, 20)
        Me.Parents2City.TabIndex = 39
        '
        'Parents2Address2
        '
        Me.Parents2Address2.Location = New System.Drawing.Point(588, 212)
        Me.Parents2Address2.MaxLength = 50
        Me.Parents2Address2.Name = "Parents2Address2"
        Me.Parents2Address2.Size = New System.Drawing.Size(140, 20)
        Me.Parents2Address2.TabIndex = 38
        '
        'Parents2Address1
        '
        Me.Parents2Address1.Location = New System.Drawing.Point(588, 186)
        Me.Parents2Address1.MaxLength = 50
        Me.Parents2Address1.Name = "Parents2Address1"
        Me.Parents2Address1.Size = New System.Drawing.Size(140, 20)
        Me.Parents2Address1.TabIndex = 37
        '
        'Parents2Name2
        '
        Me.Parents2Name2.Location = New System.Drawing.Point(588, 132)
        Me.Parents2Name2.MaxLength = 50
        Me.Parents2Name2.Name = "Parents2Name2"
        Me.Parents2Name2.Size = New System.Drawing.Size(140, 20)
        Me.Parents2Name2.TabIndex = 35
        '
        'Parents2Name1
        '
        Me.Parents2Name1.Location = New System.Drawing.Point(588, 106)
        Me.Parents2Name1.MaxLength = 50
        Me.Parents2Name1.Name = "Parents2Name1"
        Me.Parents2Name1.Size = New System.Drawing.Size(140, 20)
        Me.Parents2Name1.TabIndex = 34
        '
        'XangaPassword3
        '
        Me.XangaPassword3.Location = New System.Drawing.Point(371, 735)
        Me.XangaPassword3.MaxLength = 50
        Me.XangaPassword3.Name = "XangaPassword3"
        Me.XangaPassword3.Size = New System.Drawing.Size(167, 20)
        Me.XangaPassword3.TabIndex = 64
        '
        'XangaUserName3
        '
        Me.XangaUserName3.Location = New System.Drawing.Point(135, 735)
        Me.XangaUserName3.MaxLength = 50
        Me.XangaUserName3.Name = "XangaUserName3"
        Me.XangaUserName3.Size = New System.Drawing.Size(209, 20)
        Me.XangaUserName3.TabIndex = 63
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Location = New System.Drawing.Point(26, 738)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(38, 13)
        Me.Label135.TabIndex = 0
        Me.Label135.Text = "Xanga"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Location = New System.Drawing.Point(294, 449)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(87, 13)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "Alt Mobile Phone"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(200, 893)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(0, 13)
        Me.Label134.TabIndex = 236
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(26, 764)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(33, 13)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "Other"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(26, 712)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(55, 13)
        Me.Label117.TabIndex = 0
        Me.Label117.Text = "Facebook"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Transparent
        Me.Label116.Location = New System.Drawing.Point(26, 687)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(52, 13)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "MySpace"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Location = New System.Drawing.Point(26, 660)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(42, 13)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "Hotmail"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Location = New System.Drawing.Point(26, 638)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(31, 13)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "MSN"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Location = New System.Drawing.Point(26, 608)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(38, 13)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "Yahoo"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Location = New System.Drawing.Point(26, 582)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 13)
        Me.Label112.TabIndex = 0
        Me.Label112.Text = "AOL"
        '
        'OtherPassword3
        '
        Me.OtherPassword3.Location = New System.Drawing.Point(371, 761)
        Me.OtherPassword3.MaxLength = 50
        Me.OtherPassword3.Name = "OtherPassword3"
        Me.OtherPassword3.Size = New System.Drawing.Size(167, 20)
        Me.OtherPassword3.TabIndex = 66
        '
        'OtherUserName3
        '
        Me.OtherUserName3.Location = New System.Drawing.Point(135, 761)
        Me.OtherUserName3.MaxLength = 50
        Me.OtherUserName3.Name = "OtherUserName3"
        Me.OtherUserName3.Size = New System.Drawing.Size(209, 20)
        Me.OtherUserName3.TabIndex = 65
        '
        'FacebookPassword3
        '
        Me.FacebookPassword3.Location = New System.Drawing.Point(371, 709)
        Me.FacebookPassword3.MaxLength = 50
        Me.FacebookPassword3.Name = "FacebookPassword3"
        Me.FacebookPassword3.Size = New System.Drawing.Size(167, 20)
        Me.FacebookPassword3.TabIndex = 62
        '
        'FacebookUserName3
        '
        Me.FacebookUserName3.Location = New System.Drawing.Point(135, 709)
        Me.FacebookUserName3.MaxLength = 50
        Me.FacebookUserName3.Name = "FacebookUserName3"
        Me.FacebookUserName3.Size = New System.Drawing.Size(209, 20)
        Me.FacebookUserName3.TabIndex = 61
        '
        'MySpacePassword3
        '
        Me.MySpacePassword3.Location = New System.Drawing.Point(371, 683)
        Me.MySpacePassword3.MaxLength = 50
        Me.MySpacePassword3.Name = "MySpacePassword3"
        Me.MySpacePassword3.Size = New System.Drawing.Size(167, 20)
        Me.MySpacePassword3.TabIndex = 60
        '
        'MySpaceUserName3
        '
        Me.MySpaceUserName3.Location = New System.Drawing.Point(135, 683)
        Me.MySpaceUserName3.MaxLength = 50
        Me.MySpaceUserName3.Name = "MySpaceUserName3"
        Me.MySpaceUserName3.Size = New System.Drawing.Size(209, 20)
        Me.MySpaceUserName3.TabIndex = 59
        '
        'HotmailPassword3
        '
        Me.HotmailPassword3.Location = New System.Drawing.Point(371, 657)
        Me.HotmailPassword3.MaxLength = 50
        Me.HotmailPassword3.Name = "HotmailPassword3"
        Me.HotmailPassword3.Size = New System.Drawing.Size(167, 20)
        Me.HotmailPassword3.TabIndex = 58
        '
        'HotmailUserName3
        '
        Me.HotmailUserName3.Location = New System.Drawing.Point(135, 657)
        Me.HotmailUserName3.MaxLength = 50
        Me.HotmailUserName3.Name = "HotmailUserName3"
        Me.HotmailUserName3.Size = New System.Drawing.Size(209, 20)
        Me.HotmailUserName3.TabIndex = 57
        '
        'MSNPassword3
        '
        Me.MSNPassword3.Location = New System.Drawing.Point(371, 631)
        Me.MSNPassword3.MaxLength = 50
        Me.MSNPassword3.Name = "MSNPassword3"
        Me.MSNPassword3.Size = New System.Drawing.Size(167, 20)
        Me.MSNPassword3.TabIndex = 56
        '
        'MSNUserName3
        '
        Me.MSNUserName3.Location = New System.Drawing.Point(135, 631)
        Me.MSNUserName3.MaxLength = 50
        Me.MSNUserName3.Name = "MSNUserName3"
        Me.MSNUserName3.Size = New System.Drawing.Size(209, 20)
        Me.MSNUserName3.TabIndex = 55
        '
        'YahooPassword3
        '
        Me.YahooPassword3.Location = New System.Drawing.Point(371, 605)
        Me.YahooPassword3.MaxLength = 50
        Me.YahooPassword3.Name = "YahooPassword3"
        Me.YahooPassword3.Size = New System.Drawing.Size(167, 20)
        Me.YahooPassword3.TabIndex = 54
        '
        'AOLPassword3
        '
        Me.AOLPassword3.Location = New System.Drawing.Point(371, 579)
        Me.AOLPassword3.MaxLength = 50
        Me.AOLPassword3.Name = "AOLPassword3"
        Me.AOLPassword3.Size = New System.Drawing.Size(167, 20)
        Me.AOLPassword3.TabIndex = 52
        '
        'YahooUserName3
        '
        Me.YahooUserName3.Location = New System.Drawing.Point(135, 605)
        Me.YahooUserName3.MaxLength = 50
        Me.YahooUserName3.Name = "YahooUserName3"
        Me.YahooUserName3.Size = New System.Drawing.Size(209, 20)
        Me.YahooUserName3.TabIndex = 53
        '
        'AOLUserName3
        '
        Me.AOLUserName3.Location = New System.Drawing.Point(135, 579)
        Me.AOLUserName3.MaxLength = 50
        Me.AOLUserName3.Name = "AOLUserName3"
        Me.AOLUserName3.Size = New System.Drawing.Size(209, 20)
        Me.AOLUserName3.TabIndex = 51
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(368, 559)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(76, 16)
        Me.Label111.TabIndex = 0
    End Sub
End Class
