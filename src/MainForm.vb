Imports System.Data.SqlClient
Imports System.Math
Imports Microsoft.Win32
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports itextsharp.text
Imports itextsharp.text.pdf
Imports System.Collections
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses bind to these controls. Assigning a new object to one
    ''' of these fields detaches its handlers from the old object and attaches them to the new one.
    ''' Renaming a field here means renaming it in every Handles clause and in InitializeComponent,
    ''' or the build fails. The Windows Forms designer rewrites this region, so hand edits to these
    ''' declarations can be lost the next time the form is saved in the designer.
    ''' </summary>
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    ''' <summary>
    ''' MenuStrip1 and MenuStrip2 are both MenuStrip instances. A form uses only the strip named in
    ''' its MainMenuStrip property for Alt-key activation and MDI menu merging, so that property
    ''' decides which of the two gets keyboard access.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem appears only after it is added to a strip's Items or to a parent item's
    ''' DropDownItems. Declaring the field alone puts nothing on screen.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' File-menu items raise only Click and related events. New, Open, Close, Save and Save As do
    ''' nothing unless a handler is bound to them.
    ''' </summary>
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' SaveToolStripMenuItem and SaveToolStripButton are separate objects with separate Click
    ''' events. Saving from both places needs both handled, either by one method listing both in its
    ''' Handles clause or by two handlers.
    ''' </summary>
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripMenuItem has no built-in clipboard behaviour. Cut, Copy and Paste act on a text box
    ''' only if a handler calls methods such as TextBox.Cut, Copy or Paste on the control that has
    ''' focus.
    ''' </summary>
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' EmergencyToolStripMenuItem and EmergencyButton are independent controls. Enabling, hiding or
    ''' handling one has no effect on the other.
    ''' </summary>
    Friend WithEvents EmergencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangePasswordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateProfileRegistrationInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LifePrintsApplicationHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LifePrintsOnTheWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TermsAndConditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutTheLifePrintsApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each OpenFileDialog keeps its FileName, Filter and InitialDirectory between ShowDialog
    ''' calls. Reusing one dialog carries the previous choice forward, and FileName should be read
    ''' only after ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenMyPicturesFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' SaveFileDialog prompts before overwriting an existing file when OverwritePrompt is True,
    ''' which is the default. Like the open dialogs, its FileName is meaningful only after an OK
    ''' result.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ImportFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' PrintDialog only lets the user pick a printer and settings. Nothing is printed until a
    ''' PrintDocument using those settings has Print called on it.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' A single ToolTip component can serve many controls. Text is stored per control through
    ''' SetToolTip and read back with GetToolTip, not kept on the control itself.
    ''' </summary>
    Friend WithEvents RaceToolTip As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Items in ToolStrip1 are ToolStripItems rather than Controls. They are not in the form's
    ''' Controls collection, so a search of Controls will not find them.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' SplitterDistance must stay between Panel1MinSize and the container width minus Panel2MinSize
    ''' and SplitterWidth. Setting it outside that range throws, which matters if the form is
    ''' resized or the value is restored from saved settings.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the old one. An Image loaded with
    ''' Image.FromFile also keeps its file locked until disposed, so swapped-out images should be
    ''' disposed by the code that created them.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ImportFingerprintsFrom2ndEFTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A generic name such as TextBox11 links to its on-screen caption only through layout. The
    ''' number means nothing in code, so locate the box by its Location or TabIndex before editing
    ''' it.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' There are six Add buttons but only four Remove buttons. Code that pairs them by index must
    ''' not assume every Add has a matching Remove.
    ''' </summary>
    Friend WithEvents Remove4 As System.Windows.Forms.Button
    Friend WithEvents Remove3 As System.Windows.Forms.Button
    Friend WithEvents Remove2 As System.Windows.Forms.Button
    Friend WithEvents Add1 As System.Windows.Forms.Button
    Friend WithEvents Add6 As System.Windows.Forms.Button
    Friend WithEvents Add5 As System.Windows.Forms.Button
    Friend WithEvents Add4 As System.Windows.Forms.Button
    Friend WithEvents Add3 As System.Windows.Forms.Button
    Friend WithEvents Add2 As System.Windows.Forms.Button
    Friend WithEvents Remove1 As System.Windows.Forms.Button
    ''' <summary>
    ''' These PictureBoxes follow the same Image-disposal rule as PictureBox1. Clearing one with
    ''' Image = Nothing still leaves the previous Image to be disposed separately.
    ''' </summary>
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Controls on a TabPage exist and keep their Text and selection whether or not that page is
    ''' showing. Values on hidden tabs can therefore be read or written at any time after
    ''' InitializeComponent runs.
    ''' </summary>
    Friend WithEvents IdentityTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These are plain TextBox controls. Any password masking set on them affects only what is
    ''' drawn, and Text still returns the typed characters.
    ''' </summary>
    Friend WithEvents XangaPassword3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each UserName box pairs with the Password box that has the same service word in its name.
    ''' The trailing 3 appears on every name here and is not a position in any sequence.
    ''' </summary>
    Friend WithEvents XangaUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    ''' <summary>
    ''' OtherUserName3 and OtherPassword3 begin the Other series that continues with suffixes 32
    ''' through 35, further down the field list.
    ''' </summary>
    Friend WithEvents OtherPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents OtherUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents FacebookPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents FacebookUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents MySpacePassword3 As System.Windows.Forms.TextBox
    Friend WithEvents MySpaceUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents HotmailPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents HotmailUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents MSNPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents MSNUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents YahooPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents AOLPassword3 As System.Windows.Forms.TextBox
    Friend WithEvents YahooUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents AOLUserName3 As System.Windows.Forms.TextBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    ''' <summary>
    ''' Fields without a 2 after Parent or Parents belong to the first parent block, and
    ''' Parent2/Parents2 fields to the second. The phone boxes carry a trailing 1 or 2 for the two
    ''' numbers in each block. newParent2HomePhone1 is the second block's first home number, not the
    ''' first block's second.
    ''' </summary>
    Friend WithEvents newParentEmailAlt As System.Windows.Forms.TextBox
    Friend WithEvents newParentEmailWork As System.Windows.Forms.TextBox
    Friend WithEvents newParentEmailHome As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox accepts any string. Nothing at the control level checks that this value or the
    ''' email boxes hold a well-formed address.
    ''' </summary>
    Friend WithEvents newWebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents newSchoolEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents newSchoolName As System.Windows.Forms.TextBox
    Friend WithEvents newEmail As System.Windows.Forms.TextBox
    Friend WithEvents WhiteWizardBar2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' A state TextBox takes free text of any length. Code reading it gets exactly what was typed,
    ''' including case and spacing.
    ''' </summary>
    Friend WithEvents ParentsState As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ParentsCity As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ParentsAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ParentsAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' ParentsName1 and ParentsName2 are the two names in the first parent block. Parents2Name1 and
    ''' Parents2Name2 hold the names in the second block.
    ''' </summary>
    Friend WithEvents ParentsName2 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ParentsName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents State As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents City As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Address2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Address1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NickName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LastName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MiddleInitial As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DescriptionTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' With nothing chosen, a ComboBox has SelectedIndex -1 and SelectedItem Nothing. Reading
    ''' SelectedItem.ToString without a check throws NullReferenceException.
    ''' </summary>
    Friend WithEvents DentalBracesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EyeGlassesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DescPrevButton As System.Windows.Forms.Button
    Friend WithEvents DescNextButton As System.Windows.Forms.Button
    Friend WithEvents WhiteWizardBar3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' With the default DropDown style, the user can type text that is not in Items. In that case
    ''' SelectedIndex stays -1 while Text holds the typed value, so choose between Text and
    ''' SelectedItem to match the style set.
    ''' </summary>
    Friend WithEvents GenderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents RaceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents WeightComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Feet and inches are separate boxes. A single height figure is feet times 12 plus inches, so
    ''' 4 and 7 give 55 inches. The pieces must be combined before they are stored or compared as
    ''' one number.
    ''' </summary>
    Friend WithEvents InchesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FeetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EyeColorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents HairColorComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' DistinguishingMarksBox is a plain TextBox, so its Text may contain line breaks if Multiline
    ''' and AcceptsReturn are on. Any flat single-line output built from it must allow for that.
    ''' </summary>
    Friend WithEvents DistinguishingMarksBox As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents FingerprintsTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' DefaultFingerButton and DefaultFingerButton2 are separate buttons with separate Click
    ''' events. Behaviour meant for both has to be bound to both.
    ''' </summary>
    Friend WithEvents DefaultFingerButton As System.Windows.Forms.Button
    Friend WithEvents DigitalPrevButton As System.Windows.Forms.Button
    Friend WithEvents DigitalNextButton As System.Windows.Forms.Button
    Friend WithEvents DefaultFingerButton2 As System.Windows.Forms.Button
    Friend WithEvents WhiteWizardBar4 As System.Windows.Forms.PictureBox
    Friend WithEvents DefaultFingerTop As System.Windows.Forms.PictureBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are ten finger boxes, one for each of thumb, index, middle, ring and little on the
    ''' left and right hands. Code looping over fingers must reach all ten, including the two thumb
    ''' boxes declared further down.
    ''' </summary>
    Friend WithEvents LeftLittle As System.Windows.Forms.PictureBox
    Friend WithEvents LeftRing As System.Windows.Forms.PictureBox
    Friend WithEvents LeftMiddle As System.Windows.Forms.PictureBox
    Friend WithEvents LeftIndex As System.Windows.Forms.PictureBox
    Friend WithEvents RightLittle As System.Windows.Forms.PictureBox
    Friend WithEvents RightRing As System.Windows.Forms.PictureBox
    Friend WithEvents RightMiddle As System.Windows.Forms.PictureBox
    Friend WithEvents RightIndex As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents RightThumb As System.Windows.Forms.PictureBox
    Friend WithEvents LeftThumb As System.Windows.Forms.PictureBox
    Friend WithEvents TabPageMedicalInformation As System.Windows.Forms.TabPage
    ''' <summary>
    ''' These fields are typed as their own classes from the BriviRio namespace rather than as
    ''' Control. Members those classes expose can be called directly, with no cast.
    ''' </summary>
    Friend WithEvents ImmunizationRecordsControl1 As BriviRio.ImmunizationRecordsControl
    Friend WithEvents MedicalPrevButton As System.Windows.Forms.Button
    Friend WithEvents WhiteWizardBar6 As System.Windows.Forms.PictureBox
    Friend WithEvents PatientHealthInformationControl1 As BriviRio.PatientHealthInformationControl
    Friend WithEvents InsuranceInformationControl1 As BriviRio.InsuranceInformationControl
    Friend WithEvents FamilyHistoryControl1 As BriviRio.FamilyHistoryControl
    Friend WithEvents CurrentHealthInformationControl1 As BriviRio.CurrentHealthInformationControl
    ''' <summary>
    ''' ToolStripContainer3 is a second container alongside ToolStripContainer1. Each has its own
    ''' top, bottom, left, right and content panels, and strips in one are not part of the other.
    ''' </summary>
    Friend WithEvents ToolStripContainer3 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' ToolStripMenuItem1 to ToolStripMenuItem4 have generic names. Only the strip or parent item
    ''' they are added to shows where they appear.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents VideosTabRead As System.Windows.Forms.Button
    Friend WithEvents VideosTabUpload As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DocumentsTabRead As System.Windows.Forms.Button
    Friend WithEvents DocumentsTabUpload As System.Windows.Forms.Button
    ''' <summary>
    ''' ListView sub-items are matched to columns by position in the Columns collection, not by
    ''' header name. Reordering or inserting a ColumnHeader shifts which sub-item each column shows.
    ''' </summary>
    Friend WithEvents DocumentsTabFileList As System.Windows.Forms.ListView
    ''' <summary>
    ''' ColumnHeader1 to ColumnHeader4 and ColumnHeader5 to ColumnHeader8 are separate objects. A
    ''' ColumnHeader can belong to only one ListView at a time, so each list needs its own headers.
    ''' </summary>
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Setting ListView.Sorting orders items by their main Text alone. Sorting by a clicked column
    ''' needs a ListViewItemSorter that implements IComparer and compares the SubItems at that
    ''' column's index.
    ''' </summary>
    Friend WithEvents VideosTabFileList As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Removing an item from a ListView's Items only takes it off the list. It does not touch any
    ''' file the item describes.
    ''' </summary>
    Friend WithEvents VideosTabDeleteFile As System.Windows.Forms.Button
    Friend WithEvents DocumentsTabDeleteFile As System.Windows.Forms.Button
    ''' <summary>
    ''' A ListView draws small icons from SmallImageList in Details view and large ones from
    ''' LargeImageList in LargeIcon view. Items point into the list by ImageIndex or ImageKey, so
    ''' removing an image shifts the index of every later one.
    ''' </summary>
    Friend WithEvents ikonos As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Switching ListView.View between Details and LargeIcon keeps the items but shows column
    ''' headers and sub-items only in Details. The menu items and the btnDetailsView and btnIconView
    ''' buttons are separate controls that each need handling.
    ''' </summary>
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A ContextMenuStrip opens only on controls whose ContextMenuStrip property points to it.
    ''' SourceControl reports which control opened it when several share the same menu.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents btnDetailsView As System.Windows.Forms.Button
    Friend WithEvents btnIconView As System.Windows.Forms.Button
    Friend WithEvents btnDetailsView2 As System.Windows.Forms.Button
    Friend WithEvents btnIconView2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Parents2 fields mirror the first parent block one for one. A field added to one block needs
    ''' its counterpart in the other to keep the two in step.
    ''' </summary>
    Friend WithEvents Parents2Name1 As System.Windows.Forms.TextBox
    Friend WithEvents newParent2EmailAlt As System.Windows.Forms.TextBox
    Friend WithEvents newParent2EmailWork As System.Windows.Forms.TextBox
    Friend WithEvents newParent2EmailHome As System.Windows.Forms.TextBox
    Friend WithEvents Parents2State As System.Windows.Forms.TextBox
    Friend WithEvents Parents2City As System.Windows.Forms.TextBox
    Friend WithEvents Parents2Address2 As System.Windows.Forms.TextBox
    Friend WithEvents Parents2Address1 As System.Windows.Forms.TextBox
    Friend WithEvents Parents2Name2 As System.Windows.Forms.TextBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents WhiteWizardBar7 As System.Windows.Forms.PictureBox
    Friend WithEvents WhiteWizardBar8 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each wizard tab has its own Next and Prev buttons, each with its own Click event. Moving
    ''' between tabs depends on how each handler changes the selected tab.
    ''' </summary>
    Friend WithEvents MedicalNextButton As System.Windows.Forms.Button
    Friend WithEvents VideoTabNextButton As System.Windows.Forms.Button
    Friend WithEvents VideoTabPrevButton As System.Windows.Forms.Button
    Friend WithEvents DocsTabPrevButton As System.Windows.Forms.Button
    Friend WithEvents Label172 As System.Windows.Forms.Label
    ''' <summary>
    ''' The extra "Other" account rows are named OtherUserName3/OtherPassword3, then 32 through 35.
    ''' Code that builds these names from a counter must start the series at 3, then continue from
    ''' 32.
    ''' </summary>
    Friend WithEvents OtherPassword35 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Other rows are declared from 35 down to 32. Declaration order has no effect on layout or
    ''' tab order, which come from Location and TabIndex.
    ''' </summary>
    Friend WithEvents OtherUserName35 As System.Windows.Forms.TextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents OtherPassword34 As System.Windows.Forms.TextBox
    Friend WithEvents OtherUserName34 As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents OtherPassword33 As System.Windows.Forms.TextBox
    Friend WithEvents OtherUserName33 As System.Windows.Forms.TextBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents OtherPassword32 As System.Windows.Forms.TextBox
    Friend WithEvents OtherUserName32 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The document-type menu items are independent entries. Each needs its own handler, or one
    ''' method listing every item in its Handles clause.
    ''' </summary>
    Friend WithEvents RepordCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AwardCertificateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiplomaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OfficeVisitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtherMedicalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsuranceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Panel3_debeseliai and Panel3 are distinct panels despite the shared prefix. Each holds its
    ''' own child controls.
    ''' </summary>
    Friend WithEvents Panel3_debeseliai As System.Windows.Forms.Panel
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    ''' <summary>
    ''' When panels overlap, z-order decides which is visible. BringToFront and SendToBack change
    ''' it, and Visible hides a panel together with every control inside it.
    ''' </summary>
    Friend WithEvents WelcomePanel As System.Windows.Forms.Panel
    Friend WithEvents PhotoNextButton As System.Windows.Forms.Button
    Friend WithEvents IdentityPrevButton As System.Windows.Forms.Button
    Friend WithEvents IdentityNextButton As System.Windows.Forms.Button
    ''' <summary>
    ''' With the default TextMaskFormat (IncludeLiterals), Text on a MaskedTextBox includes the
    ''' mask's literal characters. An untouched phone or zip box may therefore return a non-empty
    ''' string. Test MaskCompleted, or set TextMaskFormat to ExcludePromptAndLiterals, before
    ''' treating the value as entered or empty.
    ''' </summary>
    Friend WithEvents ParentsPhone As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' ParentsPhone and Parents2Phone are single boxes beside the numbered home, work and mobile
    ''' pairs. newMobilePhone, newSchoolPhone and HomePhone sit outside both parent blocks.
    ''' </summary>
    Friend WithEvents Parents2Phone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParentHomePhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParentWorkPhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParentHomePhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParentWorkPhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParent2HomePhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParent2WorkPhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParent2HomePhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParent2WorkPhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParent2MobilePhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParent2MobilePhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParentMobilePhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newParentMobilePhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newMobilePhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents newSchoolPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents HomePhone As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' btnDocsXls and btnVideoXls are separate buttons, one for each file list. A change meant for
    ''' both lists must be made in both handlers.
    ''' </summary>
    Friend WithEvents btnDocsXls As System.Windows.Forms.Button
    Friend WithEvents btnVideoXls As System.Windows.Forms.Button
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents EmergencyButton As System.Windows.Forms.Button
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    ''' <summary>
    ''' Zip, ParentsZip and Parents2Zip share the masked-text behaviour of the phone boxes. A blank
    ''' box can still return the mask's literal characters.
    ''' </summary>
    Friend WithEvents Zip As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ParentsZip As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Parents2Zip As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Like the other wizard pages, the controls on this TabPage keep their values while another
    ''' tab is selected.
    ''' </summary>
    Friend WithEvents ThirdPartyContacts As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Third-party contact fields come in ten slots, each with a two-digit suffix from 30 to 39 on
    ''' every field kind: Zip, SchoolZip, phones, names, addresses, city, state and email. The
    ''' declarations are not in slot order. Only the suffix ties a field to its slot, so a new field
    ''' kind needs all ten suffixes.
    ''' </summary>
    Friend WithEvents SchoolZip30 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' SchoolZip fields are declared as 30 and then 39 down to 31. Zip fields are declared as 30
    ''' and then 39 down to 34. Slot identity comes from the suffix, never from declaration
    ''' position.
    ''' </summary>
    Friend WithEvents SchoolZip39 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip38 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip37 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip36 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip35 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip34 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip33 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip32 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SchoolZip31 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip30 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip39 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip38 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip37 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip36 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip35 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Zip34 As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' City35, State35 and EmailAddress35 belong to slot 35, while the address and name fields
    ''' beside them belong to slot 30. Neighbouring declarations can therefore be in different
    ''' slots.
    ''' </summary>
    Friend WithEvents City35 As System.Windows.Forms.TextBox
    Friend WithEvents Address230 As System.Windows.Forms.TextBox
    Friend WithEvents State35 As System.Windows.Forms.TextBox
    Friend WithEvents Address130 As System.Windows.Forms.TextBox
    Friend WithEvents MothersName30 As System.Windows.Forms.TextBox
    Friend WithEvents FathersName30 As System.Windows.Forms.TextBox
    Friend WithEvents LastName30 As System.Windows.Forms.TextBox
    Friend WithEvents FirstName30 As System.Windows.Forms.TextBox
    Friend WithEvents EmailAddress35 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These labels only caption other controls. Their Text is drawn and does not take part in the
    ''' data read from the form.
    ''' </summary>
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents ContactsNextButton As System.Windows.Forms.Button
    Friend WithEvents ContactsPrevButton As System.Windows.Forms.Button
    Friend WithEvents WhiteWizardBar5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the phone and zip boxes, a masked date box returns its literals in Text even when
    ''' blank, and a value that fills the mask is not checked as a real date. February 30 fits a
    ''' date mask and still fails DateTime parsing. Parse with TryParse, or set ValidatingType,
    ''' before using the value.
    ''' </summary>
    Friend WithEvents dateOfBirth As System.Windows.Forms.MaskedTextBox


#Region "Settings"
    ''' <summary>
    ''' Strings start as Nothing, so until a file is opened or a save folder chosen these hold no
    ''' path. Path.Combine and File calls throw ArgumentNullException on Nothing.
    ''' </summary>
    Private sOpenedFile As String
    ''' <summary>
    ''' This WithEvents field is declared by hand outside the designer list and starts as Nothing. A
    ''' ToolStripLabel shows only once it is added to a strip's Items, and assigning a new instance
    ''' rebinds any Handles clauses to that instance.
    ''' </summary>
    Friend WithEvents tempToolStripLabel As ToolStripLabel

    ''' <summary>
    ''' A reference field that starts as Nothing. Compare it with Is or IsNot, not =, and handle the
    ''' Nothing case before reading any of its members.
    ''' </summary>
    Private m_SortingColumn As ColumnHeader

    ''' <summary>
    ''' Declare Auto binds to SHGetFileInfoW on current Windows, so the SHFILEINFO structure passed
    ''' ByRef must marshal its strings as Unicode. Otherwise the type name read back is garbled.
    ''' cbFileInfo must be the marshaled size of that structure, from Marshal.SizeOf, because the
    ''' shell writes that many bytes into it.
    ''' </summary>
    Private Declare Auto Function SHGetFileInfo Lib "shell32.dll" (ByVal pszPath As String, _
        ByVal dwFileAttributes As Integer, ByRef psfi As SHFILEINFO, ByVal cbFileInfo As Integer, _
        ByVal uFlags As Integer) As IntPtr

    ''' <summary>
    ''' &amp;H400 is 1024, the flag that asks SHGetFileInfo to fill the structure's type-name field.
    ''' With this flag and no icon or exe-type flags, a zero IntPtr return means failure, and the
    ''' structure's contents should not be read. Unless &amp;H10 (use-file-attributes) is also OR'd
    ''' into uFlags, pszPath must name a file that exists, or the call returns zero.
    ''' </summary>
    Private Const SHGFI_TYPENAME As Integer = &H400


#End Region


    ''' <summary>
    ''' These data objects start as Nothing until assigned, so any method that reads them before a
    ''' file is loaded or created must check for Nothing first.
    ''' </summary>
    Private childDescriptionData As ChildInfoDescription
    ''' <summary>
    ''' Being Private in a Partial class, these fields can be reached from every partial declaration
    ''' of MainForm but from no other type.
    ''' </summary>
    Private childFingerPrintData As ChildInfoFingerprints
    Private childInfoData As ChildInfoIdentity
    Private childPhotoData As ChildInfoPhoto
    ''' <summary>
    ''' The form field named ThirdPartyContacts is a TabPage, while childThirdPartyContacts is a
    ''' data object of a different type. Code should not treat them as the same thing.
    ''' </summary>
    Private childThirdPartyContacts As ChildThirdPartyContacts
    ''' <summary>
    ''' childMedicalInformation is separate from the BriviRio medical user controls on the form.
    ''' Values entered in those controls reach this object only if code copies them across.
    ''' </summary>
    Private childMedicalInformation As MedicalInformation

    ''' <summary>
    ''' WebBrowser hosts an ActiveX control, so it must be created and used on the UI thread, which
    ''' runs in a single-threaded apartment. Create and use it only from UI-thread handlers. It is a
    ''' Control, so it should be disposed when no longer needed.
    ''' </summary>
    Public etf As ETFInfo


    'For fingerprint tab

#Region "Hashtables"

#End Region

#Region "Printing"
    ''' <summary>
    ''' As a Byte this mask holds 0 to 255. In the KeyState value of Windows Forms drag-and-drop
    ''' events, bit 8 is the CTRL key, so (KeyState And CtrlMask) = CtrlMask is true only while CTRL
    ''' is held. KeyState is an Integer, so the Byte widens without loss when combined with it.
    ''' </summary>
    Const CtrlMask As Byte = 8

#End Region



End Class
