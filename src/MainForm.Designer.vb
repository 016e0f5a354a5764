Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabelMessage = New System.Windows.Forms.ToolStripLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.EmergencyButton = New System.Windows.Forms.Button
        Me.Label194 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PoliceBtn = New System.Windows.Forms.Button
        Me.TermsBtn = New System.Windows.Forms.Button
        Me.HelpBtn = New System.Windows.Forms.Button
        Me.UserGuide_new = New BriviRio.PictureHoverButton
        Me.btnNewChild_new = New BriviRio.PictureHoverButton
        Me.UpdateFlashButton_new = New BriviRio.PictureHoverButton
        Me.Button4_new = New BriviRio.PictureHoverButton
        Me.SaveButton_new = New BriviRio.PictureHoverButton
        Me.PrintButton_new = New BriviRio.PictureHoverButton
        Me.WelcomePanel = New System.Windows.Forms.Panel
        Me.TabControl1 = New BriviRio.CustomTabControl
        Me.IdentityTab = New System.Windows.Forms.TabPage()
        Me.dateOfBirth = New System.Windows.Forms.MaskedTextBox()
        Me.Parents2Zip = New System.Windows.Forms.MaskedTextBox()
        Me.ParentsZip = New System.Windows.Forms.MaskedTextBox()
        Me.Zip = New System.Windows.Forms.MaskedTextBox()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.HomePhone = New System.Windows.Forms.MaskedTextBox()
        Me.newMobilePhone = New System.Windows.Forms.MaskedTextBox()
        Me.newSchoolPhone = New System.Windows.Forms.MaskedTextBox()
        Me.newParent2MobilePhone2 = New System.Windows.Forms.MaskedTextBox()
        Me.newParent2MobilePhone1 = New System.Windows.Forms.MaskedTextBox()
        Me.newParentMobilePhone2 = New System.Windows.Forms.MaskedTextBox()
        Me.newParentMobilePhone1 = New System.Windows.Forms.MaskedTextBox()
        Me.newParent2HomePhone2 = New System.Windows.Forms.MaskedTextBox()
        Me.newParent2WorkPhone2 = New System.Windows.Forms.MaskedTextBox()
        Me.newParent2HomePhone1 = New System.Windows.Forms.MaskedTextBox()
        Me.newParent2WorkPhone1 = New System.Windows.Forms.MaskedTextBox()
        Me.Parents2Phone = New System.Windows.Forms.MaskedTextBox()
        Me.newParentHomePhone2 = New System.Windows.Forms.MaskedTextBox()
        Me.newParentWorkPhone2 = New System.Windows.Forms.MaskedTextBox()
        Me.newParentHomePhone1 = New System.Windows.Forms.MaskedTextBox()
        Me.newParentWorkPhone1 = New System.Windows.Forms.MaskedTextBox()
        Me.ParentsPhone = New System.Windows.Forms.MaskedTextBox()
        Me.PhotoNextButton = New System.Windows.Forms.Button()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.OtherPassword35 = New System.Windows.Forms.TextBox()
        Me.OtherUserName35 = New System.Windows.Forms.TextBox()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.OtherPassword34 = New System.Windows.Forms.TextBox()
        Me.OtherUserName34 = New System.Windows.Forms.TextBox()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.OtherPassword33 = New System.Windows.Forms.TextBox()
        Me.OtherUserName33 = New System.Windows.Forms.TextBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.OtherPassword32 = New System.Windows.Forms.TextBox()
        Me.OtherUserName32 = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.newParent2EmailAlt = New System.Windows.Forms.TextBox()
        Me.newParent2EmailWork = New System.Windows.Forms.TextBox()
        Me.newParent2EmailHome = New System.Windows.Forms.TextBox()
        Me.Parents2State = New System.Windows.Forms.TextBox()
        Me.Parents2City = New System.Windows.Forms.TextBox()
        Me.Parents2Address2 = New System.Windows.Forms.TextBox()
        Me.Parents2Address1 = New System.Windows.Forms.TextBox()
        Me.Parents2Name2 = New System.Windows.Forms.TextBox()
        Me.Parents2Name1 = New System.Windows.Forms.TextBox()
        Me.XangaPassword3 = New System.Windows.Forms.TextBox()
        Me.XangaUserName3 = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.OtherPassword3 = New System.Windows.Forms.TextBox()
        Me.OtherUserName3 = New System.Windows.Forms.TextBox()
        Me.FacebookPassword3 = New System.Windows.Forms.TextBox()
        Me.FacebookUserName3 = New System.Windows.Forms.TextBox()
        Me.MySpacePassword3 = New System.Windows.Forms.TextBox()
        Me.MySpaceUserName3 = New System.Windows.Forms.TextBox()
        Me.HotmailPassword3 = New System.Windows.Forms.TextBox()
        Me.HotmailUserName3 = New System.Windows.Forms.TextBox()
        Me.MSNPassword3 = New System.Windows.Forms.TextBox()
        Me.MSNUserName3 = New System.Windows.Forms.TextBox()
        Me.YahooPassword3 = New System.Windows.Forms.TextBox()
        Me.AOLPassword3 = New System.Windows.Forms.TextBox()
        Me.YahooUserName3 = New System.Windows.Forms.TextBox()
        Me.AOLUserName3 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.newParentEmailAlt = New System.Windows.Forms.TextBox()
        Me.newParentEmailWork = New System.Windows.Forms.TextBox()
        Me.newParentEmailHome = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.newWebsite = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.newSchoolEmail = New System.Windows.Forms.TextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.newSchoolName = New System.Windows.Forms.TextBox()
        Me.newEmail = New System.Windows.Forms.TextBox()
        Me.WhiteWizardBar2 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ParentsState = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ParentsCity = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ParentsAddress2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ParentsAddress1 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ParentsName2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ParentsName1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.State = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.City = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Address2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Address1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NickName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LastName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MiddleInitial = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FirstName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PhotosTab = New System.Windows.Forms.TabPage
        Me.IdentityNextButton = New System.Windows.Forms.Button
        Me.IdentityPrevButton = New System.Windows.Forms.Button
        Me.WhiteWizardBar1 = New System.Windows.Forms.PictureBox
        Me.Remove6 = New System.Windows.Forms.Button
        Me.Remove5 = New System.Windows.Forms.Button
        Me.Remove4 = New System.Windows.Forms.Button
        Me.Remove3 = New System.Windows.Forms.Button
        Me.Remove2 = New System.Windows.Forms.Button
        Me.Add1 = New System.Windows.Forms.Button
        Me.Add6 = New System.Windows.Forms.Button
        Me.Add5 = New System.Windows.Forms.Button
        Me.Add4 = New System.Windows.Forms.Button
        Me.Add3 = New System.Windows.Forms.Button
        Me.Add2 = New System.Windows.Forms.Button
        Me.Remove1 = New System.Windows.Forms.Button
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.DescriptionTab = New System.Windows.Forms.TabPage
        Me.DentalBracesComboBox = New System.Windows.Forms.ComboBox
        Me.EyeGlassesComboBox = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.DescPrevButton = New System.Windows.Forms.Button
        Me.DescNextButton = New System.Windows.Forms.Button
        Me.WhiteWizardBar3 = New System.Windows.Forms.PictureBox
        Me.GenderComboBox = New System.Windows.Forms.ComboBox
        Me.RaceComboBox = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.WeightComboBox = New System.Windows.Forms.ComboBox
        Me.InchesComboBox = New System.Windows.Forms.ComboBox
        Me.FeetComboBox = New System.Windows.Forms.ComboBox
        Me.EyeColorComboBox = New System.Windows.Forms.ComboBox
        Me.HairColorComboBox = New System.Windows.Forms.ComboBox
        Me.DistinguishingMarksBox = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.FingerprintsTab = New System.Windows.Forms.TabPage
        Me.DefaultFingerButton = New System.Windows.Forms.Button
        Me.DigitalPrevButton = New System.Windows.Forms.Button
        Me.DigitalNextButton = New System.Windows.Forms.Button
        Me.DefaultFingerButton2 = New System.Windows.Forms.Button
        Me.WhiteWizardBar4 = New System.Windows.Forms.PictureBox
        Me.DefaultFingerTop = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.LeftLittle = New System.Windows.Forms.PictureBox
        Me.LeftRing = New System.Windows.Forms.PictureBox
        Me.LeftMiddle = New System.Windows.Forms.PictureBox
        Me.LeftIndex = New System.Windows.Forms.PictureBox
        Me.RightLittle = New System.Windows.Forms.PictureBox
        Me.RightRing = New System.Windows.Forms.PictureBox
        Me.RightMiddle = New System.Windows.Forms.PictureBox
        Me.RightIndex = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.RightThumb = New System.Windows.Forms.PictureBox
        Me.LeftThumb = New System.Windows.Forms.PictureBox
        Me.ThirdPartyContacts = New System.Windows.Forms.TabPage
        Me.SchoolZip30 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip39 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip38 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip37 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip36 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip35 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip34 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip33 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip32 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolZip31 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip30 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip39 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip38 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip37 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip36 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip35 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip34 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip33 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip32 = New System.Windows.Forms.MaskedTextBox()
        Me.Zip31 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent30 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent39 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent38 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent37 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent36 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent35 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent34 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent33 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent32 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneParent31 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent30 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent39 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent38 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent37 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent36 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent35 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent34 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent33 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent32 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneParent31 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend30 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend39 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend38 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend37 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend36 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend35 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend34 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend33 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend32 = New System.Windows.Forms.MaskedTextBox()
        Me.MobilePhoneFriend31 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend30 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend39 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend38 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend37 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend36 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend35 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend34 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend33 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend32 = New System.Windows.Forms.MaskedTextBox()
        Me.HomePhoneFriend31 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone30 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone39 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone38 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone37 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone36 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone35 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone34 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone33 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone32 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolPhone31 = New System.Windows.Forms.MaskedTextBox()
        Me.SchoolAddress139 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson39 = New System.Windows.Forms.TextBox
        Me.SchoolAddress138 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson38 = New System.Windows.Forms.TextBox
        Me.SchoolAddress137 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson37 = New System.Windows.Forms.TextBox
        Me.SchoolAddress136 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson36 = New System.Windows.Forms.TextBox
        Me.SchoolAddress130 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson30 = New System.Windows.Forms.TextBox
        Me.SchoolState39 = New System.Windows.Forms.TextBox
        Me.SchoolState38 = New System.Windows.Forms.TextBox
        Me.SchoolState37 = New System.Windows.Forms.TextBox
        Me.SchoolState36 = New System.Windows.Forms.TextBox
        Me.SchoolState30 = New System.Windows.Forms.TextBox
        Me.SchoolCity39 = New System.Windows.Forms.TextBox
        Me.SchoolAddress239 = New System.Windows.Forms.TextBox
        Me.SchoolCity38 = New System.Windows.Forms.TextBox
        Me.SchoolAddress238 = New System.Windows.Forms.TextBox
        Me.SchoolCity37 = New System.Windows.Forms.TextBox
        Me.SchoolAddress237 = New System.Windows.Forms.TextBox
        Me.SchoolCity36 = New System.Windows.Forms.TextBox
        Me.SchoolAddress236 = New System.Windows.Forms.TextBox
        Me.SchoolCity30 = New System.Windows.Forms.TextBox
        Me.SchoolAddress230 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson31 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson35 = New System.Windows.Forms.TextBox
        Me.SchoolAddress135 = New System.Windows.Forms.TextBox
        Me.SchoolAddress134 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson34 = New System.Windows.Forms.TextBox
        Me.SchoolAddress133 = New System.Windows.Forms.TextBox
        Me.SchoolAddress132 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson33 = New System.Windows.Forms.TextBox
        Me.SchoolContactPerson32 = New System.Windows.Forms.TextBox
        Me.SchoolAddress131 = New System.Windows.Forms.TextBox
        Me.SchoolState31 = New System.Windows.Forms.TextBox
        Me.SchoolState35 = New System.Windows.Forms.TextBox
        Me.SchoolState34 = New System.Windows.Forms.TextBox
        Me.SchoolState33 = New System.Windows.Forms.TextBox
        Me.SchoolState32 = New System.Windows.Forms.TextBox
        Me.SchoolAddress231 = New System.Windows.Forms.TextBox
        Me.SchoolAddress235 = New System.Windows.Forms.TextBox
        Me.SchoolCity35 = New System.Windows.Forms.TextBox
        Me.SchoolCity34 = New System.Windows.Forms.TextBox
        Me.SchoolAddress234 = New System.Windows.Forms.TextBox
        Me.SchoolCity33 = New System.Windows.Forms.TextBox
        Me.SchoolCity32 = New System.Windows.Forms.TextBox
        Me.SchoolAddress233 = New System.Windows.Forms.TextBox
        Me.SchoolAddress232 = New System.Windows.Forms.TextBox
        Me.SchoolCity31 = New System.Windows.Forms.TextBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.EmailAddressParent39 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent38 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent37 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent36 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent30 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent31 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent32 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent33 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent34 = New System.Windows.Forms.TextBox
        Me.EmailAddressParent35 = New System.Windows.Forms.TextBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.SchoolName39 = New System.Windows.Forms.TextBox
        Me.SchoolName38 = New System.Windows.Forms.TextBox
        Me.SchoolName37 = New System.Windows.Forms.TextBox
        Me.SchoolName36 = New System.Windows.Forms.TextBox
        Me.SchoolName30 = New System.Windows.Forms.TextBox
        Me.SchoolName31 = New System.Windows.Forms.TextBox
        Me.SchoolName35 = New System.Windows.Forms.TextBox
        Me.SchoolName34 = New System.Windows.Forms.TextBox
        Me.SchoolName33 = New System.Windows.Forms.TextBox
        Me.SchoolName32 = New System.Windows.Forms.TextBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.FirstName31 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.EmailAddress39 = New System.Windows.Forms.TextBox
        Me.LastName31 = New System.Windows.Forms.TextBox
        Me.FirstName32 = New System.Windows.Forms.TextBox
        Me.FirstName33 = New System.Windows.Forms.TextBox
        Me.LastName32 = New System.Windows.Forms.TextBox
        Me.State39 = New System.Windows.Forms.TextBox
        Me.LastName33 = New System.Windows.Forms.TextBox
        Me.City39 = New System.Windows.Forms.TextBox
        Me.FathersName31 = New System.Windows.Forms.TextBox
        Me.Address239 = New System.Windows.Forms.TextBox
        Me.FathersName32 = New System.Windows.Forms.TextBox
        Me.Address139 = New System.Windows.Forms.TextBox
        Me.FathersName33 = New System.Windows.Forms.TextBox
        Me.MothersName39 = New System.Windows.Forms.TextBox
        Me.MothersName31 = New System.Windows.Forms.TextBox
        Me.FathersName39 = New System.Windows.Forms.TextBox
        Me.MothersName32 = New System.Windows.Forms.TextBox
        Me.LastName39 = New System.Windows.Forms.TextBox
        Me.MothersName33 = New System.Windows.Forms.TextBox
        Me.FirstName39 = New System.Windows.Forms.TextBox
        Me.Address131 = New System.Windows.Forms.TextBox
        Me.Address132 = New System.Windows.Forms.TextBox
        Me.Address133 = New System.Windows.Forms.TextBox
        Me.EmailAddress38 = New System.Windows.Forms.TextBox
        Me.Address231 = New System.Windows.Forms.TextBox
        Me.Address232 = New System.Windows.Forms.TextBox
        Me.Address233 = New System.Windows.Forms.TextBox
        Me.City31 = New System.Windows.Forms.TextBox
        Me.City32 = New System.Windows.Forms.TextBox
        Me.City33 = New System.Windows.Forms.TextBox
        Me.State38 = New System.Windows.Forms.TextBox
        Me.State31 = New System.Windows.Forms.TextBox
        Me.City38 = New System.Windows.Forms.TextBox
        Me.State32 = New System.Windows.Forms.TextBox
        Me.Address238 = New System.Windows.Forms.TextBox
        Me.State33 = New System.Windows.Forms.TextBox
        Me.Address138 = New System.Windows.Forms.TextBox
        Me.MothersName38 = New System.Windows.Forms.TextBox
        Me.FathersName38 = New System.Windows.Forms.TextBox
        Me.LastName38 = New System.Windows.Forms.TextBox
        Me.FirstName38 = New System.Windows.Forms.TextBox
        Me.EmailAddress37 = New System.Windows.Forms.TextBox
        Me.State37 = New System.Windows.Forms.TextBox
        Me.EmailAddress31 = New System.Windows.Forms.TextBox
        Me.City37 = New System.Windows.Forms.TextBox
        Me.EmailAddress32 = New System.Windows.Forms.TextBox
        Me.Address237 = New System.Windows.Forms.TextBox
        Me.EmailAddress33 = New System.Windows.Forms.TextBox
        Me.Address137 = New System.Windows.Forms.TextBox
        Me.MothersName37 = New System.Windows.Forms.TextBox
        Me.FathersName37 = New System.Windows.Forms.TextBox
        Me.LastName37 = New System.Windows.Forms.TextBox
        Me.FirstName37 = New System.Windows.Forms.TextBox
        Me.FirstName34 = New System.Windows.Forms.TextBox
        Me.EmailAddress36 = New System.Windows.Forms.TextBox
        Me.LastName34 = New System.Windows.Forms.TextBox
        Me.FathersName34 = New System.Windows.Forms.TextBox
        Me.MothersName34 = New System.Windows.Forms.TextBox
        Me.Address134 = New System.Windows.Forms.TextBox
        Me.Address234 = New System.Windows.Forms.TextBox
        Me.City34 = New System.Windows.Forms.TextBox
        Me.State36 = New System.Windows.Forms.TextBox
        Me.State34 = New System.Windows.Forms.TextBox
        Me.City36 = New System.Windows.Forms.TextBox
        Me.Address236 = New System.Windows.Forms.TextBox
        Me.Address136 = New System.Windows.Forms.TextBox
        Me.MothersName36 = New System.Windows.Forms.TextBox
        Me.FathersName36 = New System.Windows.Forms.TextBox
        Me.LastName36 = New System.Windows.Forms.TextBox
        Me.EmailAddress34 = New System.Windows.Forms.TextBox
        Me.FirstName36 = New System.Windows.Forms.TextBox
        Me.EmailAddress30 = New System.Windows.Forms.TextBox
        Me.FirstName35 = New System.Windows.Forms.TextBox
        Me.LastName35 = New System.Windows.Forms.TextBox
        Me.FathersName35 = New System.Windows.Forms.TextBox
        Me.MothersName35 = New System.Windows.Forms.TextBox
        Me.Address135 = New System.Windows.Forms.TextBox
        Me.State30 = New System.Windows.Forms.TextBox
        Me.Address235 = New System.Windows.Forms.TextBox
        Me.City30 = New System.Windows.Forms.TextBox
        Me.City35 = New System.Windows.Forms.TextBox
        Me.Address230 = New System.Windows.Forms.TextBox
        Me.State35 = New System.Windows.Forms.TextBox
        Me.Address130 = New System.Windows.Forms.TextBox
        Me.MothersName30 = New System.Windows.Forms.TextBox
        Me.FathersName30 = New System.Windows.Forms.TextBox
        Me.LastName30 = New System.Windows.Forms.TextBox
        Me.FirstName30 = New System.Windows.Forms.TextBox
        Me.EmailAddress35 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.ContactsNextButton = New System.Windows.Forms.Button
        Me.ContactsPrevButton = New System.Windows.Forms.Button
        Me.WhiteWizardBar5 = New System.Windows.Forms.PictureBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.TabPageMedicalInformation = New System.Windows.Forms.TabPage
        Me.MedicalNextButton = New System.Windows.Forms.Button()
        Me.ImmunizationRecordsControl1 = New BriviRio.ImmunizationRecordsControl()
        Me.MedicalPrevButton = New System.Windows.Forms.Button()
        Me.WhiteWizardBar6 = New System.Windows.Forms.PictureBox
        Me.PatientHealthInformationControl1 = New BriviRio.PatientHealthInformationControl()
        Me.InsuranceInformationControl1 = New BriviRio.InsuranceInformationControl()
        Me.FamilyHistoryControl1 = New BriviRio.FamilyHistoryControl()
        Me.CurrentHealthInformationControl1 = New BriviRio.CurrentHealthInformationControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.btnVideoXls = New System.Windows.Forms.Button
        Me.VideoTabNextButton = New System.Windows.Forms.Button
        Me.VideoTabPrevButton = New System.Windows.Forms.Button
        Me.WhiteWizardBar7 = New System.Windows.Forms.PictureBox
        Me.btnDetailsView2 = New System.Windows.Forms.Button
        Me.btnIconView2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.VideosTabDeleteFile = New System.Windows.Forms.Button
        Me.VideosTabFileList = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ikonos = New System.Windows.Forms.ImageList(Me.components)
        Me.VideosTabUpload = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnDocsXls = New System.Windows.Forms.Button
        Me.DocsTabPrevButton = New System.Windows.Forms.Button
        Me.WhiteWizardBar8 = New System.Windows.Forms.PictureBox
        Me.btnDetailsView = New System.Windows.Forms.Button
        Me.btnIconView = New System.Windows.Forms.Button
        Me.Label152 = New System.Windows.Forms.Label
        Me.DocumentsTabDeleteFile = New System.Windows.Forms.Button
        Me.DocumentsTabRead = New System.Windows.Forms.Button
        Me.DocumentsTabUpload = New System.Windows.Forms.Button
        Me.DocumentsTabFileList = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RepordCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AwardCertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiplomaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OfficeVisitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherMedicalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InsuranceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel3_debeseliai = New System.Windows.Forms.Panel
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmergencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateProfileRegistrationInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportFingerprintsFrom2ndEFTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LifePrintsApplicationHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SampleChildInformationeftFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LifePrintsOnTheWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LifePrintsSoftwareUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LifePrintsSetupMovieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutTheLifePrintsApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TermsAndConditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActivateNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenMyPicturesFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ImportFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.RaceToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.WebResourcesButton = New System.Windows.Forms.Button
        Me.UserGuide = New System.Windows.Forms.Button
        Me.UpdateFlashButton = New System.Windows.Forms.Button
        Me.PrintButton = New System.Windows.Forms.Button
        Me.SaveButton = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnNewChild = New System.Windows.Forms.Button
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.ToolStripContainer2 = New System.Windows.Forms.ToolStripContainer
        Me.panHelp = New System.Windows.Forms.Panel
        Me.HelpButtonx = New System.Windows.Forms.Button
        Me.Label34 = New System.Windows.Forms.Label
        Me.panPolice = New System.Windows.Forms.Panel
        Me.PoliceButton = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.panTerms = New System.Windows.Forms.Panel
        Me.Terms = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.ToolStripContainer3 = New System.Windows.Forms.ToolStripContainer
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.WebResourcesButton_new = New BriviRio.PictureHoverButton
        Me.ToolStripContainer1.BottomToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.IdentityTab.SuspendLayout()
        CType(Me.WhiteWizardBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PhotosTab.SuspendLayout()
        CType(Me.WhiteWizardBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DescriptionTab.SuspendLayout()
        CType(Me.WhiteWizardBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FingerprintsTab.SuspendLayout()
        CType(Me.WhiteWizardBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DefaultFingerTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftLittle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftMiddle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightLittle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightMiddle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightThumb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftThumb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThirdPartyContacts.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WhiteWizardBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMedicalInformation.SuspendLayout()
        CType(Me.WhiteWizardBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.WhiteWizardBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.WhiteWizardBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel3_debeseliai.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStripContainer2.ContentPanel.SuspendLayout()
        Me.ToolStripContainer2.SuspendLayout()
        Me.ToolStripContainer3.ContentPanel.SuspendLayout()
        Me.ToolStripContainer3.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer3.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.AutoSize = True
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 0)
        Me.Panel1.TabIndex = 0
        'ToolStripContainer1
        'ToolStripContainer1.BottomToolStripPanel
        Me.ToolStripContainer1.BottomToolStripPanel.Controls.Add(Me.StatusStrip2)
        'ToolStripContainer1.ContentPanel
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.SplitContainer1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(794, 546)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(794, 568)
        Me.ToolStripContainer1.TabIndex = 1
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        'ToolStripContainer1.TopToolStripPanel
        Me.ToolStripContainer1.TopToolStripPanel.BackgroundImage = My.Resources.Resources.toolbox_bg
        Me.ToolStripContainer1.TopToolStripPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripContainer1.TopToolStripPanelVisible = False
        'StatusStrip2
        Me.StatusStrip2.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip2.BackgroundImage = My.Resources.Resources.toolbox_bg
        Me.StatusStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip2.Location = New System.Drawing.Point(0, 0)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(794, 22)
        Me.StatusStrip2.TabIndex = 0
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'SplitContainer1
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.BackgroundImage = CType(resources.GetObject("SplitContainer1.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        'SplitContainer1.Panel1
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        'SplitContainer1.Panel2
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SplitContainer1.Panel2.Controls.Add(Me.WelcomePanel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel3_debeseliai)
        Me.SplitContainer1.Size = New System.Drawing.Size(794, 546)
        Me.SplitContainer1.SplitterDistance = 184
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 1
        Me.SplitContainer1.TabStop = False
        'SplitContainer2
        Me.SplitContainer2.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer2.BackgroundImage = My.Resources.Resources.side_bg2
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        'SplitContainer2.Panel1
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel1.Controls.Add(Me.ToolStrip1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox8)
        'SplitContainer2.Panel2
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer2.Panel2.Controls.Add(Me.EmergencyButton)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label194)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UserGuide_new)
        Me.SplitContainer2.Panel2.Controls.Add(Me.btnNewChild_new)
        Me.SplitContainer2.Panel2.Controls.Add(Me.UpdateFlashButton_new)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4_new)
        Me.SplitContainer2.Panel2.Controls.Add(Me.SaveButton_new)
        Me.SplitContainer2.Panel2.Controls.Add(Me.PrintButton_new)
        Me.SplitContainer2.Size = New System.Drawing.Size(184, 546)
        Me.SplitContainer2.SplitterDistance = 137
        Me.SplitContainer2.TabIndex = 15
        Me.SplitContainer2.TabStop = False
        'ToolStrip1
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.toolbox_bg
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.ToolStripLabelMessage})
        Me.ToolStrip1.Location = New System.Drawing.Point(6, 31)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStrip1.Size = New System.Drawing.Size(114, 31)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Visible = False
        'ToolStripButton1
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.btn0_1
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(28, 28)
        Me.ToolStripButton1.Text = "New"
        'ToolStripButton2
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.btn0_2
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(28, 28)
        Me.ToolStripButton2.Text = "Open"
        'SaveToolStripButton
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = My.Resources.Resources.btn0_3
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(28, 28)
        Me.SaveToolStripButton.Text = "Save"
        'PrintToolStripButton
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = My.Resources.Resources.btn0_4
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(28, 28)
        Me.PrintToolStripButton.Text = "Print"
        'ToolStripLabelMessage
        Me.ToolStripLabelMessage.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabelMessage.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabelMessage.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabelMessage.IsLink = True
        Me.ToolStripLabelMessage.Name = "ToolStripLabelMessage"
        Me.ToolStripLabelMessage.Size = New System.Drawing.Size(0, 28)
        Me.ToolStripLabelMessage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.Resources.Life_Prints_logo3
        Me.PictureBox1.Location = New System.Drawing.Point(12, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(162, 113)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        'PictureBox8
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.line
        Me.PictureBox8.Location = New System.Drawing.Point(2, 130)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(178, 3)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 11
        Me.PictureBox8.TabStop = False
        'EmergencyButton
        Me.EmergencyButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
