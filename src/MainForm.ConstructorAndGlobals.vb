Imports System
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports log4net
Imports Microsoft.VisualBasic
imports System.Collections
imports System.Math
Imports System.Net.NetworkInformation
Imports System.Security.Cryptography


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Field initializers such as wb and the lookup tables run before this body, so they already
    ''' exist when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Windows Form Designer

#End Region

#Region " Dispose "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose; during finalization they
        ' may already be collected.
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Always called, whether disposing or not, so the base form releases its window handle and
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Set Directory Information "
    Dim initialDirDocuments As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
    ''' <summary>
    ''' Starts in My Documents, the same as initialDirDocuments.
    ''' </summary>
    Dim initialDirVideos As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments
#End Region

#Region " Form and Global Variables "
    Dim docCheck As Boolean = False

    Public BrowserFormId As Integer = -1
    ''' <summary>
    ''' GetTempPath already ends with a separator, so the folder constant is appended directly.
    ''' </summary>
    Private sTmpPath As String = Path.GetTempPath + Constants.C_GALROVIO_DIR
    ''' <summary>
    ''' Field initializers run in declaration order, so this must stay below sTmpPath or it would be
    ''' built from Nothing and give only the EFT folder name.
    ''' </summary>
    Private sTmpEFTPath As String = sTmpPath + Constants.C_EFT_TMP_DIR

    ''' <summary>
    ''' GetFolderPath returns no trailing separator, hence the leading backslash here; the value is
    ''' a String even though the field is typed Object.
    ''' </summary>
    Public AppDataDir As Object = Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\Life-Prints"
    ''' <summary>
    ''' Exported fingerprint files default to My Documents until another folder is chosen.
    ''' </summary>
    Private EFTSaveDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments

    Public showPreferencesFormOnStartup As Boolean = False
    Public demoMode As Boolean = False
    Public reminderFormOpen As Boolean = False          'Global variable that is True when the reminder form is open else False
                                                        'This variable is used to stop the Life-Prints application from popping up Connection Errors when attempting to connect to camera/printer
                                                        'or any other operations when the reminder form is open blocking connectivity / SD card access

    Public sTmpImageDir As String = My.Application.Info.DirectoryPath & My.Settings.ImageDirectory    'Directory will be used to set the default DB Camera image directory settings

    Public wb As New System.Windows.Forms.WebBrowser            'Used to capture IE browser

    Public image1Set As Boolean = False         'Used to determine if image1 has been set from the CameraForm
    Public image2Set As Boolean = False         'Used to determine if image2 has been set from the CameraForm
    Public image3Set As Boolean = False         'Used to determine if image3 has been set from the CameraForm
    Public image4Set As Boolean = False         'Used to determine if image4 has been set from the CameraForm
    Public image5Set As Boolean = False         'Used to determine if image5 has been set from the CameraForm
    Public image6Set As Boolean = False         'Used to determine if image6 has been set from the CameraForm
    Public image1File As String = String.Empty  'Stores the filename of image 1
    Public image2File As String = String.Empty  'Stores the filename of image 2
    Public image3File As String = String.Empty  'Stores the filename of image 3
    Public image4File As String = String.Empty  'Stores the filename of image 4
    Public image5File As String = String.Empty  'Stores the filename of image 5
    Public image6File As String = String.Empty  'Stores the filename of image 6

    Public fpImage_RThumbSet As Boolean = False
    Public fpImage_RIndexSet As Boolean = False
    Public fpImage_RMiddleSet As Boolean = False
    Public fpImage_RRingSet As Boolean = False
    Public fpImage_RLittleSet As Boolean = False

    Public fpImage_LThumbSet As Boolean = False
    Public fpImage_LIndexSet As Boolean = False
    Public fpImage_LMiddleSet As Boolean = False
    Public fpImage_LRingSet As Boolean = False
    Public fpImage_LLittleSet As Boolean = False

    Public fpImage_RThumbFile As String = String.Empty
    Public fpImage_RIndexFile As String = String.Empty
    Public fpImage_RMiddleFile As String = String.Empty
    Public fpImage_RRingFile As String = String.Empty
    Public fpImage_RLittleFile As String = String.Empty

    Public fpImage_LThumbFile As String = String.Empty
    Public fpImage_LIndexFile As String = String.Empty
    Public fpImage_LMiddleFile As String = String.Empty
    Public fpImage_LRingFile As String = String.Empty
    Public fpImage_LLittleFile As String = String.Empty


    '##### NEFT CHANGES - S #####
    Public fpImage_RThumbPSet As Boolean = False
    ''' <summary>
    ''' Each P flag sits beside the matching non-P flag of the same finger, so the two sets are
    ''' tracked separately.
    ''' </summary>
    Public fpImage_RIndexPSet As Boolean = False
    Public fpImage_RMiddlePSet As Boolean = False
    Public fpImage_RRingPSet As Boolean = False
    Public fpImage_RLittlePSet As Boolean = False

    Public fpImage_LThumbPSet As Boolean = False
    Public fpImage_LIndexPSet As Boolean = False
    Public fpImage_LMiddlePSet As Boolean = False
    Public fpImage_LRingPSet As Boolean = False
    Public fpImage_LLittlePSet As Boolean = False
    '##### NEFT CHANGES - E #####


    Public EyeColorCodeLookup As New Hashtable
    Public EyeColorDescLookup As New Hashtable
    Public HairColorCodeLookup As New Hashtable
    Public HairColorDescLookup As New Hashtable
    Public EyeGlassesCodeLookup As New Hashtable
    Public EyeGlassesDescLookup As New Hashtable
    Public DentalBracesCodeLookup As New Hashtable
    Public DentalBracesDescLookup As New Hashtable

    'Flash Driver
    Public ValidRemovableDriveList As New ArrayList             'Lists all the removable drive letters on the computer.  Used to control whether or not the value for Flash_Location field in tbsm_DWCFI_Config table can be saved.
    Public rootFlashDriveDirectory As String = String.Empty    'Used to store the flash driver root directory obtained from the registry
    ''' <summary>
    ''' Long because drive sizes in bytes pass the Integer limit of 2,147,483,647 (about 2 GB),
    ''' which most flash drives exceed.
    ''' </summary>
    Public flashDriveSize As Long = 0                           'Total legnth of the flash drive.
    ''' <summary>
    ''' Long for the same reason as flashDriveSize; free space can also pass 2 GB.
    ''' </summary>
    Public flashDriveFreeSpace As Long = 0                      'Amount of free space available on the flash drive.
    Public flashDriveIndex As Long = 0

    'Flyer
    Public FlyerTitle As String = String.Empty                  'Title information used on the flyers printed from the interface
    Public FlyerSubtitle As String = String.Empty               'Subtitle information used on the flyers printed from the interface
    Public FlyerText As String = String.Empty                   'Text information used on the flyers printed from the interface
    Public PrintFlyer As String = String.Empty                  'Full path name of the flyer file printed.  Stored here so its not overwritten, allowing user to print multiple flyers for the same case.
    Public PrintOptionChosen As Boolean = False                'Records whether the user is printing the ID number under the thumbprint

    'EFT
    Public isEftRecentlySaved As Boolean = False
    Public isEftFileOpen As Boolean = False

    'New SystemTray Menu 
    Public UpdateFlashOptionChosen As Boolean = False          'Records whether the user is updating the Flash Drive
    ''' <summary>
    ''' Options 1 and 2 start selected and options 3 to 5 start cleared.
    ''' </summary>
    Public FlashOption1 As Boolean = True                      'Records the Update Flash from options is 5 or 10
    Public FlashOption2 As Boolean = True                      'Records the Update Flash from options is 5 or 10
    Public FlashOption3 As Boolean = False                      'Records the Update Flash from options is 5 or 10
    Public FlashOption4 As Boolean = False                      'Records the Update Flash from options is 5 or 10
    Public FlashOption5 As Boolean = False                      'Records the Update Flash from options is 5 or 10

    Public NewStartOption As Integer = 0

    Dim docInfoShown As Boolean = False
#End Region
End Class
