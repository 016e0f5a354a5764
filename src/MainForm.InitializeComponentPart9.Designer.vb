Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'LoadPhotoIdleTimer
        '
        Me.LoadPhotoIdleTimer = New System.Windows.Forms.Timer(Me.components)
        Me.LoadPhotoIdleTimer.Interval = 60000
        '
        'Fingerprint boxes take dropped image files
        '
        Me.RightThumb.AllowDrop = True
        Me.RightIndex.AllowDrop = True
        Me.RightMiddle.AllowDrop = True
        Me.RightRing.AllowDrop = True
        Me.RightLittle.AllowDrop = True
        Me.LeftThumb.AllowDrop = True
        Me.LeftIndex.AllowDrop = True
        Me.LeftMiddle.AllowDrop = True
        Me.LeftRing.AllowDrop = True
        Me.LeftLittle.AllowDrop = True
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(135, 124)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(133, 20)
        Me.TextBox85.TabIndex = 133
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(25, 128)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(54, 13)
        Me.Label92.TabIndex = 132
        Me.Label92.Text = "Address 2"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New System.Drawing.Point(435, 105)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(133, 20)
        Me.TextBox86.TabIndex = 131
        '
        'TextBox87
        '
        Me.TextBox87.Location = New System.Drawing.Point(284, 105)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(133, 20)
        Me.TextBox87.TabIndex = 130
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(135, 105)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(133, 20)
        Me.TextBox88.TabIndex = 129
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(25, 109)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(54, 13)
        Me.Label93.TabIndex = 128
        Me.Label93.Text = "Address 1"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(435, 85)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(133, 20)
        Me.TextBox89.TabIndex = 127
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(284, 85)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(133, 20)
        Me.TextBox90.TabIndex = 126
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(135, 85)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(133, 20)
        Me.TextBox91.TabIndex = 125
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(25, 88)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(78, 13)
        Me.Label94.TabIndex = 124
        Me.Label94.Text = "Mother's Name"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(435, 66)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(133, 20)
        Me.TextBox92.TabIndex = 123
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(284, 66)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(133, 20)
        Me.TextBox93.TabIndex = 122
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(135, 66)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(133, 20)
        Me.TextBox94.TabIndex = 121
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(25, 69)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(75, 13)
        Me.Label95.TabIndex = 120
        Me.Label95.Text = "Father's Name"
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(435, 46)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(133, 20)
        Me.TextBox95.TabIndex = 119
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(284, 46)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(133, 20)
        Me.TextBox96.TabIndex = 118
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(435, 28)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(133, 20)
        Me.TextBox97.TabIndex = 117
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(284, 28)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(133, 20)
        Me.TextBox98.TabIndex = 115
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(135, 46)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(133, 20)
        Me.TextBox99.TabIndex = 114
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(496, 3)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(16, 16)
        Me.Label96.TabIndex = 113
        Me.Label96.Text = "3"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(340, 3)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 16)
        Me.Label97.TabIndex = 112
        Me.Label97.Text = "2"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(194, 3)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(16, 16)
        Me.Label98.TabIndex = 111
        Me.Label98.Text = "1"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(5, 4)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(60, 16)
        Me.Label99.TabIndex = 102
        Me.Label99.Text = "Friends"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(25, 49)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(58, 13)
        Me.Label100.TabIndex = 101
        Me.Label100.Text = "Last Name"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(135, 28)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(133, 20)
        Me.TextBox100.TabIndex = 97
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(25, 31)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(57, 13)
        Me.Label101.TabIndex = 99
        Me.Label101.Text = "First Name"
        '
        'ToolStripContainer2
        '
        Me.ToolStripContainer2.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer2.ContentPanel
        '
        Me.ToolStripContainer2.ContentPanel.AutoScroll = True
        Me.ToolStripContainer2.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripContainer2.ContentPanel.BackgroundImage = My.Resources.Resources.toolbox_bg1
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.ToolStripContainer1)
        Me.ToolStripContainer2.ContentPanel.Controls.Add(Me.Panel1)
        Me.ToolStripContainer2.ContentPanel.Size = New System.Drawing.Size(794, 568)
        Me.ToolStripContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer2.LeftToolStripPanelVisible = False
        Me.ToolStripContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer2.Name = "ToolStripContainer2"
        Me.ToolStripContainer2.RightToolStripPanelVisible = False
        Me.ToolStripContainer2.Size = New System.Drawing.Size(794, 568)
        Me.ToolStripContainer2.TabIndex = 2
        Me.ToolStripContainer2.Text = "ToolStripContainer2"
        '
        'ToolStripContainer2.TopToolStripPanel
        '
        Me.ToolStripContainer2.TopToolStripPanel.BackgroundImage = My.Resources.Resources.toolbox_bg
        Me.ToolStripContainer2.TopToolStripPanelVisible = False
        '
        'panHelp
        '
        Me.panHelp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.panHelp.Location = New System.Drawing.Point(26, 373)
        Me.panHelp.Name = "panHelp"
        Me.panHelp.Size = New System.Drawing.Size(45, 69)
        Me.panHelp.TabIndex = 12
        '
        'HelpButtonx
        '
        Me.HelpButtonx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HelpButtonx.BackgroundImage = CType(resources.GetObject("HelpButtonx.BackgroundImage"), System.Drawing.Image)
        Me.HelpButtonx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.HelpButtonx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HelpButtonx.ForeColor = System.Drawing.SystemColors.Control
        Me.HelpButtonx.Location = New System.Drawing.Point(3, 5)
        Me.HelpButtonx.Name = "HelpButtonx"
        Me.HelpButtonx.Size = New System.Drawing.Size(38, 39)
        Me.HelpButtonx.TabIndex = 7
        Me.HelpButtonx.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(5, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 13)
        Me.Label34.TabIndex = 8
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panPolice
        '
        Me.panPolice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.panPolice.Location = New System.Drawing.Point(95, 376)
        Me.panPolice.Name = "panPolice"
        Me.panPolice.Size = New System.Drawing.Size(45, 69)
        Me.panPolice.TabIndex = 12
        '
        'PoliceButton
        '
        Me.PoliceButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PoliceButton.BackgroundImage = CType(resources.GetObject("PoliceButton.BackgroundImage"), System.Drawing.Image)
        Me.PoliceButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PoliceButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PoliceButton.ForeColor = System.Drawing.SystemColors.Control
        Me.PoliceButton.Location = New System.Drawing.Point(3, 8)
        Me.PoliceButton.Name = "PoliceButton"
        Me.PoliceButton.Size = New System.Drawing.Size(38, 39)
        Me.PoliceButton.TabIndex = 8
        Me.PoliceButton.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(0, 50)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 9
        '
        'panTerms
        '
        Me.panTerms.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panTerms.Location = New System.Drawing.Point(158, 372)
        Me.panTerms.Name = "panTerms"
        Me.panTerms.Size = New System.Drawing.Size(45, 70)
        Me.panTerms.TabIndex = 13
        '
        'Terms
        '
        Me.Terms.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Terms.BackgroundImage = CType(resources.GetObject("Terms.BackgroundImage"), System.Drawing.Image)
        Me.Terms.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Terms.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Terms.ForeColor = System.Drawing.SystemColors.Control
        Me.Terms.Location = New System.Drawing.Point(3, 8)
        Me.Terms.Name = "Terms"
        Me.Terms.Size = New System.Drawing.Size(38, 39)
        Me.Terms.TabIndex = 9
        Me.Terms.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(0, 50)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 10
        '
        'ToolStripContainer3
        '
        Me.ToolStripContainer3.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer3.ContentPanel
        '
        Me.ToolStripContainer3.ContentPanel.AutoScroll = True
        Me.ToolStripContainer3.ContentPanel.Controls.Add(Me.ToolStripContainer2)
        Me.ToolStripContainer3.ContentPanel.Size = New System.Drawing.Size(794, 568)
        Me.ToolStripContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer3.LeftToolStripPanelVisible = False
        Me.ToolStripContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer3.Name = "ToolStripContainer3"
        Me.ToolStripContainer3.RightToolStripPanelVisible = False
        Me.ToolStripContainer3.Size = New System.Drawing.Size(794, 616)
        Me.ToolStripContainer3.TabIndex = 3
        Me.ToolStripContainer3.Text = "ToolStripContainer3"
        '
        'ToolStripContainer3.TopToolStripPanel
        '
        Me.ToolStripContainer3.TopToolStripPanel.BackColor = System.Drawing.Color.Gray
        Me.ToolStripContainer3.TopToolStripPanel.BackgroundImage = My.Resources.Resources.toolbox_bg1
        Me.ToolStripContainer3.TopToolStripPanel.CausesValidation = False
        Me.ToolStripContainer3.TopToolStripPanel.Controls.Add(Me.MenuStrip1)
        Me.ToolStripContainer3.TopToolStripPanel.Controls.Add(Me.MenuStrip2)
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackgroundImage = My.Resources.Resources.toolbox_bg2
        Me.MenuStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 24)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.ShowItemToolTips = True
        Me.MenuStrip2.Size = New System.Drawing.Size(794, 24)
        Me.MenuStrip2.TabIndex = 1
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.btn0_1
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(28, 20)
        Me.ToolStripMenuItem1.ToolTipText = "Enter a New Person"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.btn0_2
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(28, 20)
        Me.ToolStripMenuItem2.ToolTipText = "Update an Existing Person"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.btn0_3
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(28, 20)
        Me.ToolStripMenuItem3.ToolTipText = "Save"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.btn0_4
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(28, 20)
        Me.ToolStripMenuItem4.ToolTipText = "Print"
        '
        'WebResourcesButton_new
        '
        Me.WebResourcesButton_new.BorderColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.WebResourcesButton_new.GroupKey = Nothing
        Me.WebResourcesButton_new.HoverColor = System.Drawing.Color.Empty
        Me.WebResourcesButton_new.HoverForeColor = System.Drawing.Color.Empty
        Me.WebResourcesButton_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WebResourcesButton_new.Location = New System.Drawing.Point(6, 256)
        Me.WebResourcesButton_new.Name = "WebResourcesButton_new"
        Me.WebResourcesButton_new.Selected = False
        Me.WebResourcesButton_new.SelectedColor = System.Drawing.Color.LightGray
        Me.WebResourcesButton_new.Size = New System.Drawing.Size(167, 23)
        Me.WebResourcesButton_new.TabIndex = 12
        Me.WebResourcesButton_new.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.toolbox_bg
        Me.ClientSize = New System.Drawing.Size(794, 616)
        Me.Controls.Add(Me.ToolStripContainer3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip2
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 648)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GalroVio Child Safety Software"
        Me.ToolStripContainer1.BottomToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.BottomToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.IdentityTab.ResumeLayout(False)
        Me.IdentityTab.PerformLayout()
        CType(Me.WhiteWizardBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PhotosTab.ResumeLayout(False)
        Me.PhotosTab.PerformLayout()
        CType(Me.WhiteWizardBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DescriptionTab.ResumeLayout(False)
        Me.DescriptionTab.PerformLayout()
        CType(Me.WhiteWizardBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FingerprintsTab.ResumeLayout(False)
        Me.FingerprintsTab.PerformLayout()
        CType(Me.WhiteWizardBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DefaultFingerTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftLittle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftMiddle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftIndex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightLittle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightMiddle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightIndex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightThumb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftThumb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThirdPartyContacts.ResumeLayout(False)
        Me.ThirdPartyContacts.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WhiteWizardBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMedicalInformation.ResumeLayout(False)
        Me.TabPageMedicalInformation.PerformLayout()
        CType(Me.WhiteWizardBar6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.WhiteWizardBar7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.WhiteWizardBar8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel3_debeseliai.ResumeLayout(False)
        Me.Panel3_debeseliai.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStripContainer2.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer2.ContentPanel.PerformLayout()
        Me.ToolStripContainer2.ResumeLayout(False)
        Me.ToolStripContainer2.PerformLayout()
        Me.ToolStripContainer3.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer3.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer3.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer3.ResumeLayout(False)
        Me.ToolStripContainer3.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
