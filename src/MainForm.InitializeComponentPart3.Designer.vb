Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label111
        '
        Me.Label111.Text = "Password"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(132, 560)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(140, 16)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "User/Screen Name"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(6, 560)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(111, 16)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "Online Account"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Location = New System.Drawing.Point(294, 529)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(50, 13)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "Alt E-mail"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Location = New System.Drawing.Point(294, 504)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 13)
        Me.Label131.TabIndex = 0
        Me.Label131.Text = "E-mail Work"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Location = New System.Drawing.Point(294, 477)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(66, 13)
        Me.Label130.TabIndex = 0
        Me.Label130.Text = "E-mail Home"
        '
        'newParentEmailAlt
        '
        Me.newParentEmailAlt.Location = New System.Drawing.Point(398, 526)
        Me.newParentEmailAlt.MaxLength = 50
        Me.newParentEmailAlt.Name = "newParentEmailAlt"
        Me.newParentEmailAlt.Size = New System.Drawing.Size(140, 20)
        Me.newParentEmailAlt.TabIndex = 33
        '
        'newParentEmailWork
        '
        Me.newParentEmailWork.Location = New System.Drawing.Point(398, 500)
        Me.newParentEmailWork.MaxLength = 50
        Me.newParentEmailWork.Name = "newParentEmailWork"
        Me.newParentEmailWork.Size = New System.Drawing.Size(140, 20)
        Me.newParentEmailWork.TabIndex = 32
        '
        'newParentEmailHome
        '
        Me.newParentEmailHome.Location = New System.Drawing.Point(398, 474)
        Me.newParentEmailHome.MaxLength = 50
        Me.newParentEmailHome.Name = "newParentEmailHome"
        Me.newParentEmailHome.Size = New System.Drawing.Size(140, 20)
        Me.newParentEmailHome.TabIndex = 31
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Location = New System.Drawing.Point(294, 423)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(84, 13)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "Alt Home Phone"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.Location = New System.Drawing.Point(294, 397)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(82, 13)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "Alt Work Phone"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Location = New System.Drawing.Point(294, 371)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(72, 13)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "Mobile Phone"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Location = New System.Drawing.Point(294, 345)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(69, 13)
        Me.Label126.TabIndex = 0
        Me.Label126.Text = "Home Phone"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(294, 319)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(67, 13)
        Me.Label125.TabIndex = 0
        Me.Label125.Text = "Work Phone"
        '
        'newWebsite
        '
        Me.newWebsite.Location = New System.Drawing.Point(121, 444)
        Me.newWebsite.Name = "newWebsite"
        Me.newWebsite.Size = New System.Drawing.Size(140, 20)
        Me.newWebsite.TabIndex = 13
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(18, 447)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(90, 13)
        Me.Label124.TabIndex = 0
        Me.Label124.Text = "Personal Website"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Location = New System.Drawing.Point(17, 525)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(71, 13)
        Me.Label123.TabIndex = 0
        Me.Label123.Text = "School E-mail"
        '
        'newSchoolEmail
        '
        Me.newSchoolEmail.Location = New System.Drawing.Point(121, 522)
        Me.newSchoolEmail.Name = "newSchoolEmail"
        Me.newSchoolEmail.Size = New System.Drawing.Size(140, 20)
        Me.newSchoolEmail.TabIndex = 16
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Location = New System.Drawing.Point(17, 499)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(74, 13)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "School Phone"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Location = New System.Drawing.Point(17, 476)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(71, 13)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "School Name"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(17, 421)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(78, 13)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "Mobile Number"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(18, 395)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(35, 13)
        Me.Label119.TabIndex = 0
        Me.Label119.Text = "E-mail"
        '
        'newSchoolName
        '
        Me.newSchoolName.Location = New System.Drawing.Point(121, 470)
        Me.newSchoolName.MaxLength = 50
        Me.newSchoolName.Name = "newSchoolName"
        Me.newSchoolName.Size = New System.Drawing.Size(140, 20)
        Me.newSchoolName.TabIndex = 14
        '
        'newEmail
        '
        Me.newEmail.Location = New System.Drawing.Point(121, 392)
        Me.newEmail.MaxLength = 50
        Me.newEmail.Name = "newEmail"
        Me.newEmail.Size = New System.Drawing.Size(140, 20)
        Me.newEmail.TabIndex = 11
        '
        'WhiteWizardBar2
        '
        Me.WhiteWizardBar2.BackColor = System.Drawing.Color.Transparent
        Me.WhiteWizardBar2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WhiteWizardBar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.WhiteWizardBar2.Image = Global.BriviRio.My.Resources.Resources.step1
        Me.WhiteWizardBar2.Location = New System.Drawing.Point(3, 3)
        Me.WhiteWizardBar2.Margin = New System.Windows.Forms.Padding(0)
        Me.WhiteWizardBar2.Name = "WhiteWizardBar2"
        Me.WhiteWizardBar2.Size = New System.Drawing.Size(731, 60)
        Me.WhiteWizardBar2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.WhiteWizardBar2.TabIndex = 109
        Me.WhiteWizardBar2.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(17, 369)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Date of Birth"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(294, 81)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(122, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Legal Guardians"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(18, 81)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(57, 16)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Person"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(294, 292)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Zip"
        '
        'ParentsState
        '
        Me.ParentsState.Location = New System.Drawing.Point(398, 264)
        Me.ParentsState.MaxLength = 50
        Me.ParentsState.Name = "ParentsState"
        Me.ParentsState.Size = New System.Drawing.Size(140, 20)
        Me.ParentsState.TabIndex = 23
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(294, 267)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "State"
        '
        'ParentsCity
        '
        Me.ParentsCity.Location = New System.Drawing.Point(398, 238)
        Me.ParentsCity.MaxLength = 50
        Me.ParentsCity.Name = "ParentsCity"
        Me.ParentsCity.Size = New System.Drawing.Size(140, 20)
        Me.ParentsCity.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(294, 241)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "City"
        '
        'ParentsAddress2
        '
        Me.ParentsAddress2.Location = New System.Drawing.Point(398, 212)
        Me.ParentsAddress2.MaxLength = 50
        Me.ParentsAddress2.Name = "ParentsAddress2"
        Me.ParentsAddress2.Size = New System.Drawing.Size(140, 20)
        Me.ParentsAddress2.TabIndex = 21
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(294, 215)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Address 2"
        '
        'ParentsAddress1
        '
        Me.ParentsAddress1.Location = New System.Drawing.Point(398, 186)
        Me.ParentsAddress1.MaxLength = 50
        Me.ParentsAddress1.Name = "ParentsAddress1"
        Me.ParentsAddress1.Size = New System.Drawing.Size(140, 20)
        Me.ParentsAddress1.TabIndex = 20
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(294, 189)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(54, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Address 1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(294, 161)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Phone"
        '
        'ParentsName2
        '
        Me.ParentsName2.Location = New System.Drawing.Point(398, 132)
        Me.ParentsName2.MaxLength = 50
        Me.ParentsName2.Name = "ParentsName2"
        Me.ParentsName2.Size = New System.Drawing.Size(140, 20)
        Me.ParentsName2.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(294, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Relationship"
        '
        'ParentsName1
        '
        Me.ParentsName1.Location = New System.Drawing.Point(398, 106)
        Me.ParentsName1.MaxLength = 50
        Me.ParentsName1.Name = "ParentsName1"
        Me.ParentsName1.Size = New System.Drawing.Size(140, 20)
        Me.ParentsName1.TabIndex = 17
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(294, 109)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(54, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Full Name"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(17, 343)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Zip"
        '
        'State
        '
        Me.State.Location = New System.Drawing.Point(121, 314)
        Me.State.MaxLength = 50
        Me.State.Name = "State"
        Me.State.Size = New System.Drawing.Size(140, 20)
        Me.State.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(17, 317)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "State"
        '
        'City
        '
        Me.City.Location = New System.Drawing.Point(121, 288)
        Me.City.MaxLength = 50
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(140, 20)
        Me.City.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(17, 291)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "City"
        '
        'Address2
        '
        Me.Address2.Location = New System.Drawing.Point(121, 262)
        Me.Address2.MaxLength = 50
        Me.Address2.Name = "Address2"
        Me.Address2.Size = New System.Drawing.Size(140, 20)
        Me.Address2.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(17, 265)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Address 2"
        '
        'Address1
        '
        Me.Address1.Location = New System.Drawing.Point(121, 236)
        Me.Address1.MaxLength = 50
        Me.Address1.Name = "Address1"
        Me.Address1.Size = New System.Drawing.Size(140, 20)
        Me.Address1.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(17, 241)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Address 1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(17, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Home Phone"
        '
        'NickName
        '
        Me.NickName.Location = New System.Drawing.Point(121, 184)
        Me.NickName.MaxLength = 50
        Me.NickName.Name = "NickName"
        Me.NickName.Size = New System.Drawing.Size(140, 20)
        Me.NickName.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(18, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Nickname"
        '
        'LastName
        '
        Me.LastName.Location = New System.Drawing.Point(121, 158)
        Me.LastName.MaxLength = 50
        Me.LastName.Name = "LastName"
        Me.LastName.Size = New System.Drawing.Size(140, 20)
        Me.LastName.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Last Name"
        '
        'MiddleInitial
        '
        Me.MiddleInitial.Location = New System.Drawing.Point(121, 132)
        Me.MiddleInitial.MaxLength = 50
        Me.MiddleInitial.Name = "MiddleInitial"
        Me.MiddleInitial.Size = New System.Drawing.Size(140, 20)
        Me.MiddleInitial.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(18, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Middle Initial"
        '
        'FirstName
        '
        Me.FirstName.Location = New System.Drawing.Point(121, 106)
        Me.FirstName.MaxLength = 50
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Size = New System.Drawing.Size(140, 20)
        Me.FirstName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "First Name"
        '
        'PhotosTab
        '
        Me.PhotosTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PhotosTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PhotosTab.Controls.Add(Me.IdentityNextButton)
        Me.PhotosTab.Controls.Add(Me.IdentityPrevButton)
        Me.PhotosTab.Controls.Add(Me.WhiteWizardBar1)
        Me.PhotosTab.Controls.Add(Me.Remove6)
        Me.PhotosTab.Controls.Add(Me.Remove5)
        Me.PhotosTab.Controls.Add(Me.Remove4)
        Me.PhotosTab.Controls.Add(Me.Remove3)
        Me.PhotosTab.Controls.Add(Me.Remove2)
        Me.PhotosTab.Controls.Add(Me.Add1)
        Me.PhotosTab.Controls.Add(Me.Add6)
        Me.PhotosTab.Controls.Add(Me.Add5)
        Me.PhotosTab.Controls.Add(Me.Add4)
        Me.PhotosTab.Controls.Add(Me.Add3)
        Me.PhotosTab.Controls.Add(Me.Add2)
        Me.PhotosTab.Controls.Add(Me.Remove1)
        Me.PhotosTab.Controls.Add(Me.PictureBox7)
        Me.PhotosTab.Controls.Add(Me.PictureBox6)
        Me.PhotosTab.Controls.Add(Me.PictureBox5)
        Me.PhotosTab.Controls.Add(Me.PictureBox4)
        Me.PhotosTab.Controls.Add(Me.PictureBox3)
        Me.PhotosTab.Controls.Add(Me.PictureBox2)
        Me.PhotosTab.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PhotosTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.PhotosTab.Location = New System.Drawing.Point(4, 19)
        Me.PhotosTab.Name = "PhotosTab"
        Me.PhotosTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PhotosTab.Size = New System.Drawing.Size(598, 525)
        Me.PhotosTab.TabIndex = 0
        Me.PhotosTab.Text = "Photos"
        Me.PhotosTab.UseVisualStyleBackColor = True
        '
        'IdentityNextButton
        '
        Me.IdentityNextButton.BackColor = System.Drawing.Color.Transparent
        Me.IdentityNextButton.BackgroundImage = Global.BriviRio.My.Resources.Resources.btn_next
        Me.IdentityNextButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.IdentityNextButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IdentityNextButton.FlatAppearance.BorderSize = 0
        Me.IdentityNextButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IdentityNextButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IdentityNextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IdentityNextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdentityNextButton.Location = New System.Drawing.Point(500, 12)
        Me.IdentityNextButton.Margin = New System.Windows.Forms.Padding(1)
        Me.IdentityNextButton.Name = "IdentityNextButton"
        Me.IdentityNextButton.Size = New System.Drawing.Size(54, 20)
        Me.IdentityNextButton.TabIndex = 1
        Me.IdentityNextButton.UseVisualStyleBackColor = False
        '
        'IdentityPrevButton
        '
        Me.IdentityPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.IdentityPrevButton.BackgroundImage = Global.BriviRio.My.Resources.Resources.btn_prev
        Me.IdentityPrevButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.IdentityPrevButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IdentityPrevButton.FlatAppearance.BorderSize = 0
        Me.IdentityPrevButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.IdentityPrevButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.IdentityPrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IdentityPrevButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdentityPrevButton.Location = New System.Drawing.Point(500, 36)
        Me.IdentityPrevButton.Margin = New System.Windows.Forms.Padding(1)
        Me.IdentityPrevButton.Name = "IdentityPrevButton"
        Me.IdentityPrevButton.Size = New System.Drawing.Size(54, 20)
        Me.IdentityPrevButton.TabIndex = 2
        Me.IdentityPrevButton.UseVisualStyleBackColor = False
        '
        'WhiteWizardBar1
        '
        Me.WhiteWizardBar1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.WhiteWizardBar1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WhiteWizardBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.WhiteWizardBar1.Image = Global.BriviRio.My.Resources.Resources.step2
        Me.WhiteWizardBar1.Location = New System.Drawing.Point(3, 3)
        Me.WhiteWizardBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.WhiteWizardBar1.Name = "WhiteWizardBar1"
        Me.WhiteWizardBar1.Size = New System.Drawing.Size(592, 69)
        Me.WhiteWizardBar1.TabIndex = 14
        Me.WhiteWizardBar1.TabStop = False
        '
        'Remove6
        '
        Me.Remove6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Remove6.AutoSize = True
        Me.Remove6.BackColor = System.Drawing.Color.Transparent
        Me.Remove6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Remove6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Remove6.FlatAppearance.BorderSize = 0
        Me.Remove6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Remove6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Remove6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Remove6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Remove6.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Remove6.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Remove6.Location = New System.Drawing.Point(502, 473)
        Me.Remove6.Name = "Remove6"
        Me.Remove6.Size = New System.Drawing.Size(86, 41)
        Me.Remove6.TabIndex = 0
        Me.Remove6.Text = "Remove"
        Me.Remove6.UseVisualStyleBackColor = False
        Me.Remove6.Visible = False
        '
        'Remove5
        '
        Me.Remove5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Remove5.AutoSize = True
        Me.Remove5.BackColor = System.Drawing.Color.Transparent
        Me.Remove5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Remove5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Remove5.FlatAppearance.BorderSize = 0
        Me.Remove5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Remove5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Remove5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Remove5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Remove5.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Remove5.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Remove5.Location = New System.Drawing.Point(295, 473)
        Me.Remove5.Name = "Remove5"
        Me.Remove5.Size = New System.Drawing.Size(86, 41)
        Me.Remove5.TabIndex = 12
        Me.Remove5.Text = "Remove"
        Me.Remove5.UseVisualStyleBackColor = False
        Me.Remove5.Visible = False
        '
        'Remove4
        '
        Me.Remove4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Remove4.AutoSize = True
        Me.Remove4.BackColor = System.Drawing.Color.Transparent
        Me.Remove4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Remove4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Remove4.FlatAppearance.BorderSize = 0
        Me.Remove4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Remove4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Remove4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Remove4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Remove4.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Remove4.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Remove4.Location = New System.Drawing.Point(94, 473)
        Me.Remove4.Name = "Remove4"
        Me.Remove4.Size = New System.Drawing.Size(86, 41)
        Me.Remove4.TabIndex = 10
        Me.Remove4.Text = "Remove"
        Me.Remove4.UseVisualStyleBackColor = False
        Me.Remove4.Visible = False
        '
        'Remove3
        '
        Me.Remove3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Remove3.AutoSize = True
        Me.Remove3.BackColor = System.Drawing.Color.Transparent
        Me.Remove3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Remove3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Remove3.FlatAppearance.BorderSize = 0
        Me.Remove3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Remove3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Remove3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Remove3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Remove3.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Remove3.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Remove3.Location = New System.Drawing.Point(502, 241)
        Me.Remove3.Name = "Remove3"
        Me.Remove3.Size = New System.Drawing.Size(86, 41)
        Me.Remove3.TabIndex = 8
        Me.Remove3.Text = "Remove"
        Me.Remove3.UseVisualStyleBackColor = False
        Me.Remove3.Visible = False
        '
        'Remove2
        '
        Me.Remove2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Remove2.AutoSize = True
        Me.Remove2.BackColor = System.Drawing.Color.Transparent
        Me.Remove2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Remove2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Remove2.FlatAppearance.BorderSize = 0
        Me.Remove2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Remove2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Remove2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Remove2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Remove2.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Remove2.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Remove2.Location = New System.Drawing.Point(295, 241)
        Me.Remove2.Name = "Remove2"
        Me.Remove2.Size = New System.Drawing.Size(86, 41)
        Me.Remove2.TabIndex = 6
        Me.Remove2.Text = "Remove"
        Me.Remove2.UseVisualStyleBackColor = False
        Me.Remove2.Visible = False
        '
        'Add1
        '
        Me.Add1.AutoSize = True
        Me.Add1.BackColor = System.Drawing.Color.Transparent
        Me.Add1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Add1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Add1.FlatAppearance.BorderSize = 0
        Me.Add1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Add1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Add1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Add1.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Add1.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Add1.Location = New System.Drawing.Point(5, 240)
        Me.Add1.Name = "Add1"
        Me.Add1.Size = New System.Drawing.Size(86, 42)
        Me.Add1.TabIndex = 3
        Me.Add1.Text = "Add Photo"
        Me.Add1.UseVisualStyleBackColor = False
        '
        'Add6
        '
        Me.Add6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Add6.AutoSize = True
        Me.Add6.BackColor = System.Drawing.Color.Transparent
        Me.Add6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Add6.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Add6.FlatAppearance.BorderSize = 0
        Me.Add6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Add6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Add6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Add6.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Add6.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Add6.Location = New System.Drawing.Point(413, 473)
        Me.Add6.Name = "Add6"
        Me.Add6.Size = New System.Drawing.Size(86, 41)
        Me.Add6.TabIndex = 13
        Me.Add6.Text = "Add Photo"
        Me.Add6.UseVisualStyleBackColor = False
        '
        'Add5
        '
        Me.Add5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Add5.AutoSize = True
        Me.Add5.BackColor = System.Drawing.Color.Transparent
        Me.Add5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Add5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Add5.FlatAppearance.BorderSize = 0
        Me.Add5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Add5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Add5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Add5.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Add5.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Add5.Location = New System.Drawing.Point(206, 473)
        Me.Add5.Name = "Add5"
        Me.Add5.Size = New System.Drawing.Size(86, 41)
        Me.Add5.TabIndex = 11
        Me.Add5.Text = "Add Photo"
        Me.Add5.UseVisualStyleBackColor = False
        '
        'Add4
        '
        Me.Add4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Add4.AutoSize = True
        Me.Add4.BackColor = System.Drawing.Color.Transparent
        Me.Add4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Add4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Add4.FlatAppearance.BorderSize = 0
        Me.Add4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Add4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Add4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Add4.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Add4.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Add4.Location = New System.Drawing.Point(5, 473)
        Me.Add4.Name = "Add4"
        Me.Add4.Size = New System.Drawing.Size(86, 41)
        Me.Add4.TabIndex = 9
        Me.Add4.Text = "Add Photo"
        Me.Add4.UseVisualStyleBackColor = False
        '
        'Add3
        '
        Me.Add3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Add3.AutoSize = True
        Me.Add3.BackColor = System.Drawing.Color.Transparent
        Me.Add3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Add3.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Add3.FlatAppearance.BorderSize = 0
        Me.Add3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Add3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Add3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Add3.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Add3.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Add3.Location = New System.Drawing.Point(413, 241)
        Me.Add3.Name = "Add3"
        Me.Add3.Size = New System.Drawing.Size(86, 41)
        Me.Add3.TabIndex = 7
        Me.Add3.Text = "Add Photo"
        Me.Add3.UseVisualStyleBackColor = False
        '
        'Add2
        '
        Me.Add2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Add2.AutoSize = True
        Me.Add2.BackColor = System.Drawing.Color.Transparent
        Me.Add2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Add2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Add2.FlatAppearance.BorderSize = 0
        Me.Add2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Add2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Add2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Add2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Add2.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Add2.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Add2.Location = New System.Drawing.Point(206, 241)
        Me.Add2.Name = "Add2"
        Me.Add2.Size = New System.Drawing.Size(86, 41)
        Me.Add2.TabIndex = 5
        Me.Add2.Text = "Add Photo"
        Me.Add2.UseVisualStyleBackColor = False
        '
        'Remove1
        '
        Me.Remove1.AutoSize = True
        Me.Remove1.BackColor = System.Drawing.Color.Transparent
        Me.Remove1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Remove1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Remove1.FlatAppearance.BorderSize = 0
        Me.Remove1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Remove1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Remove1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Remove1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Remove1.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Remove1.Image = Global.BriviRio.My.Resources.Resources.button_add
        Me.Remove1.Location = New System.Drawing.Point(94, 241)
        Me.Remove1.Name = "Remove1"
        Me.Remove1.Size = New System.Drawing.Size(86, 41)
        Me.Remove1.TabIndex = 4
        Me.Remove1.Text = "Remove"
        Me.Remove1.UseVisualStyleBackColor = False
        Me.Remove1.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.BackgroundImage = Global.BriviRio.My.Resources.Resources.photo_box
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(418, 304)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(170, 159)
        Me.PictureBox7.TabIndex = 11
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.BackgroundImage = Global.BriviRio.My.Resources.Resources.photo_box
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(206, 304)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(170, 159)
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = Global.BriviRio.My.Resources.Resources.photo_box
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(5, 304)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(170, 159)
        Me.PictureBox5.TabIndex = 9
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = Global.BriviRio.My.Resources.Resources.photo_box
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(418, 75)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(170, 159)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = Global.BriviRio.My.Resources.Resources.photo_box
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(206, 75)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(170, 159)
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = Global.BriviRio.My.Resources.Resources.photo_box
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(5, 75)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(170, 159)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'DescriptionTab
        '
        Me.DescriptionTab.AutoScroll = True
        Me.DescriptionTab.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DescriptionTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DescriptionTab.Controls.Add(Me.DentalBracesComboBox)
        Me.DescriptionTab.Controls.Add(Me.EyeGlassesComboBox)
        Me.DescriptionTab.Controls.Add(Me.Label12)
        Me.DescriptionTab.Controls.Add(Me.Label11)
        Me.DescriptionTab.Controls.Add(Me.DescPrevButton)
        Me.DescriptionTab.Controls.Add(Me.DescNextButton)
        Me.DescriptionTab.Controls.Add(Me.WhiteWizardBar3)
        Me.DescriptionTab.Controls.Add(Me.GenderComboBox)
        Me.DescriptionTab.Controls.Add(Me.RaceComboBox)
        Me.DescriptionTab.Controls.Add(Me.Label38)
        Me.DescriptionTab.Controls.Add(Me.WeightComboBox)
        Me.DescriptionTab.Controls.Add(Me.InchesComboBox)
        Me.DescriptionTab.Controls.Add(Me.FeetComboBox)
        Me.DescriptionTab.Controls.Add(Me.EyeColorComboBox)
        Me.DescriptionTab.Controls.Add(Me.HairColorComboBox)
        Me.DescriptionTab.Controls.Add(Me.DistinguishingMarksBox)
        Me.DescriptionTab.Controls.Add(Me.Label22)
        Me.DescriptionTab.Controls.Add(Me.Label23)
        Me.DescriptionTab.Controls.Add(Me.Label24)
        Me.DescriptionTab.Controls.Add(Me.Label25)
        Me.DescriptionTab.Controls.Add(Me.Label26)
        Me.DescriptionTab.Controls.Add(Me.Label27)
        Me.DescriptionTab.Controls.Add(Me.Label28)
        Me.DescriptionTab.Controls.Add(Me.Label29)
        Me.DescriptionTab.Controls.Add(Me.Label30)
        Me.DescriptionTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.DescriptionTab.Location = New System.Drawing.Point(4, 19)
        Me.DescriptionTab.Name = "DescriptionTab"
        Me.DescriptionTab.Padding = New System.Windows.Forms.Padding(3)
        Me.DescriptionTab.Size = New System.Drawing.Size(598, 525)
        Me.DescriptionTab.TabIndex = 2
        Me.DescriptionTab.Text = "Description"
        Me.DescriptionTab.UseVisualStyleBackColor = True
        '
        'DentalBracesComboBox
        '
        Me.DentalBracesComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DentalBracesComboBox.FormattingEnabled = True
        Me.DentalBracesComboBox.Items.AddRange(New Object() {"<Choose>", "Yes", "No"})
        Me.DentalBracesComboBox.Location = New System.Drawing.Point(152, 321)
        Me.DentalBracesComboBox.Name = "DentalBracesComboBox"
        Me.DentalBracesComboBox.Size = New System.Drawing.Size(140, 21)
        Me.DentalBracesComboBox.TabIndex = 8
        '
        'EyeGlassesComboBox
        '
        Me.EyeGlassesComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EyeGlassesComboBox.FormattingEnabled = True
        Me.EyeGlassesComboBox.Items.AddRange(New Object() {"<Choose>", "Yes", "No"})
        Me.EyeGlassesComboBox.Location = New System.Drawing.Point(152, 289)
        Me.EyeGlassesComboBox.Name = "EyeGlassesComboBox"
        Me.EyeGlassesComboBox.Size = New System.Drawing.Size(140, 21)
        Me.EyeGlassesComboBox.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(30, 324)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 113
        Me.Label12.Text = "Dental Braces"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(30, 292)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 112
        Me.Label11.Text = "Eyeglasses"
        '
        'DescPrevButton
        '
        Me.DescPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.DescPrevButton.BackgroundImage = Global.BriviRio.My.Resources.Resources.btn_prev
        Me.DescPrevButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DescPrevButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DescPrevButton.FlatAppearance.BorderSize = 0
        Me.DescPrevButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DescPrevButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.DescPrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DescPrevButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescPrevButton.Location = New System.Drawing.Point(500, 36)
        Me.DescPrevButton.Margin = New System.Windows.Forms.Padding(1)
        Me.DescPrevButton.Name = "DescPrevButton"
        Me.DescPrevButton.Size = New System.Drawing.Size(54, 20)
        Me.DescPrevButton.TabIndex = 111
        Me.DescPrevButton.UseVisualStyleBackColor = False
        '
        'DescNextButton
        '
        Me.DescNextButton.BackColor = System.Drawing.Color.Transparent
        Me.DescNextButton.BackgroundImage = Global.BriviRio.My.Resources.Resources.btn_next
        Me.DescNextButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DescNextButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DescNextButton.FlatAppearance.BorderSize = 0
        Me.DescNextButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DescNextButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.DescNextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DescNextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescNextButton.Location = New System.Drawing.Point(500, 12)
        Me.DescNextButton.Margin = New System.Windows.Forms.Padding(1)
        Me.DescNextButton.Name = "DescNextButton"
        Me.DescNextButton.Size = New System.Drawing.Size(54, 20)
        Me.DescNextButton.TabIndex = 110
        Me.DescNextButton.UseVisualStyleBackColor = False
        '
        'WhiteWizardBar3
        '
        Me.WhiteWizardBar3.BackColor = System.Drawing.Color.Transparent
        Me.WhiteWizardBar3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WhiteWizardBar3.Dock = System.Windows.Forms.DockStyle.Top
        Me.WhiteWizardBar3.Image = Global.BriviRio.My.Resources.Resources.step3
        Me.WhiteWizardBar3.Location = New System.Drawing.Point(3, 3)
        Me.WhiteWizardBar3.Margin = New System.Windows.Forms.Padding(0)
        Me.WhiteWizardBar3.Name = "WhiteWizardBar3"
        Me.WhiteWizardBar3.Size = New System.Drawing.Size(592, 60)
        Me.WhiteWizardBar3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.WhiteWizardBar3.TabIndex = 109
        Me.WhiteWizardBar3.TabStop = False
        '
        'GenderComboBox
        '
        Me.GenderComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GenderComboBox.FormattingEnabled = True
        Me.GenderComboBox.Items.AddRange(New Object() {"<Choose>", "M - Male", "F - Female"})
        Me.GenderComboBox.Location = New System.Drawing.Point(152, 74)
        Me.GenderComboBox.Name = "GenderComboBox"
        Me.GenderComboBox.Size = New System.Drawing.Size(140, 21)
        Me.GenderComboBox.TabIndex = 0
        '
        'RaceComboBox
        '
        Me.RaceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RaceComboBox.FormattingEnabled = True
    End Sub
End Class
