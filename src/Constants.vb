''' <summary>
''' Holds the program's shared text values as module fields: user-facing messages and captions, path
''' and file-name fragments, query-string pieces, dialog filter strings, control names, and
''' code/description pairs for form choices. The fields are Public variables rather than Const, so
''' any code can reassign one at run time and every later reader sees the new value. Callers join
''' these values by plain concatenation. AlertUtils builds the alert archive path from
''' C_ALERT_ZIP_FILE and C_FILESEP and uses C_APP_WARNING as a dialog caption, and BackendService
''' passes C_WEB_SERVICE_INITIATE_ALERT as the SOAP method name.
''' </summary>
Module Constants
    '##################
    'MESSAGING
    Public C_SETTING_LAW_ENFORCEMENT_EMAIL As String = "LawEnforcementEmail"
    Public C_ERROR As String = "ERROR"
    'Alert Initiate
    Public C_MSG_ALERT_CANCELLED As String = "Alert Cancelled."
    Public C_MSG_INITIATE_ALERT As String = "Please wait while an alert is being initiated."
    Public C_MSG_ATTEMPT_MULTIPART As String = "...Attempting to initiate alert and allow form upload of data."
    Public C_MSG_COMPLETE_ALERT_PROCESS As String = "...Please click OK and complete the steps that are listed."
    Public C_TITLE_INITIATE_ALERT As String = "Initiating Alert"
    Public C_WARN_INITIATE_ALERT As String = "You are about to initiate an alert.  Are you sure that you want to proceed?"
    'ERRORS
    Public C_ERR_NOT_CONNECTED As String = "You must be connected to the internet to use this feature."
    Public C_ERR_EFT_NOT_OPEN As String = "An EFT File Must be open before you issue an alert."
    Public C_ERR_EFT_NOT_SAVED As String = "An EFT File Must be saved before you issue an alert."
    Public C_ERR_DEMO_EFT As String = "The Demo EFT File may not be used for issuing an alert."
    ''' <summary>
    ''' AlertUtils.uploadFileUsingWebService appends the exception message directly after this text
    ''' and returns the result in place of the service reply. The two trailing spaces keep the two
    ''' sentences apart: a failed read gives this sentence, two spaces, then that exception's
    ''' message.
    ''' </summary>
    Public C_ERR_FILE_UPLOAD_NOT_COMPLETED As String = "ERROR: Web Service File Upload could not be completed.  "
    Public C_ERR_UNHANDLED_EXCEPTION As String = "The GalroVio application has experienced an error.  Please contact the GalroVio Technical Support helpline at 1 (555) 010-0100 for support."
    ''' <summary>
    ''' This text begins with a space and has no subject, so it reads correctly only when appended
    ''' to a preceding phrase. C_ERR_EMAIL below is built the same way.
    ''' </summary>
    Public C_ERR_TO_SAVE_AN_EFT As String = " to save an EFT.  Please enter this information in the Identity tab."
    Public C_ERR_FNAME_REQUIRED As String = "Correct First Name is required"
    Public C_ERR_LNAME_REQUIRED As String = "Correct Last Name is required"
    Public C_ERR_PHONE_FORMAT As String = "Person Home Phone Number must be in (###)###-#### Format"
    Public C_ERR_EMAIL As String = " Address Incorrect"
    Public C_ERR_PARENT_PHONE_FORMAT As String = "Guardians Phone Number must be in (###)###-#### Format"
    Public C_ERR_TRIAL_MODE_ALERT As String = "Emergency Alerts are not functional during the Trial period."
    '##################
    'URL Construction
    Public C_GALROVIO_DIR As String = "galrovio\"
    Public C_EFT_TMP_DIR As String = "efttempdir\"
    Public C_ALERT_DIR As String = "alert\"
    Public C_FLASH_UPDATE As String = "flashUpdate"
    ''' <summary>
    ''' AlertUtils appends this name to MainForm.getTmpPath() for the archive, and to the desktop
    ''' folder after C_FILESEP for its copy. While a file of that name exists,
    ''' FileUtils.IncrementZipFileName is applied, up to 100 times.
    ''' </summary>
    Public C_ALERT_ZIP_FILE As String = "ChildInfo.zip"
    
    ''' <summary>
    ''' Each template name starts with a backslash, so it is meant to follow a directory path that
    ''' has no trailing separator.
    ''' </summary>
    Public C_PRINTOUT_TEMPLATE1 As String = "\printout_template1.html"
    Public C_FLYER_TEMPLATE1 As String = "\flyer_template1.html"
    Public C_MEDICAL_TEMPLATE1 As String = "\medical_template1.html"
    Public C_SCHOOL_TEMPLATE1 As String = "\school_template1.html"
    Public C_NANNY_TEMPLATE1 As String = "\nanny_template1.html"
    Public C_TEST_TEMPLATE As String = "\test.html"

    Public C_GALROVIO_URL As String = "http://www.childid.example"
    Public C_GOOGLE_URL As String = "http://www.google.com"
    Public C_GALROVIO_RESOURCES_URL As String = "http://www.childid.example/resources.htm"
    
    ''' <summary>
    ''' These fields have no As clause, so their type is Object rather than String. The same holds
    ''' for the DEFAULT VALUES fields further down.
    ''' </summary>
    Public C_PRINTOUT_URL = "Profile.html"
    Public C_PRINTLIST_URL = "Documents.html"
    Public C_PRINT_FLYER = "flyer"
    Public C_PRINT_MEDICAL = "medical"
    Public C_PRINT_CARDS = "cards"
    Public C_PRINT_SCHOOL = "school"
    Public C_PRINT_NANNY = "nanny"
    Public C_PRINT_DOCS = "documents"
    Public C_PRINT_MPDF = "medpdf"
    Public C_PRINT_CPDF = "childpdf"

    'WEB SERVICE CONSTANTS
    Public C_URL_PART_WEBSERVICE As String = "&upload_type=web_service"
    Public C_URL_PART_STEP1_ACTIVATION_CODE As String = "step1?activation_code="
    Public C_URL_PART_LOCAL_LAW_ENF As String = "&local_law_enforcement="


    ''' <summary>
    ''' BackendService passes this string to Invoke, BeginInvoke and InvokeAsync.
    ''' SoapHttpClientProtocol uses it to find the proxy method of that name and read its SOAP
    ''' attributes, so it must stay equal to the name BackendService.InitiateAlert. A mismatch fails
    ''' only when the call is made.
    ''' </summary>
    Public C_WEB_SERVICE_INITIATE_ALERT As String = "InitiateAlert"


    Public C_GALROVIO_IMG As String = "lp16.png"
    ' Images on the Background Panel of Main Dialog
    Public C_BG_IMG1 As String = "bg1.png"
    Public C_BG_IMG2 As String = "bg2.png"
    Public C_BG_IMG3 As String = "bg3.png"
    Public C_BG_IMG4 As String = "bg4.png"
    Public C_BG_IMG5 As String = "bg5.png"
    Public C_BG_IMG6 As String = "bg6.png"


    Public C_EMERGENCY_BUTTON_CLICK As String = "embutton_click.png"
    Public C_EMERGENCY_BUTTON_UNCLICK As String = "embutton_unclick.png"

    Public C_GALROVIO_LOGO_IMG As String = "galrovio_logo.png"
    Public C_GALROVIO_LOGO_GIF As String = "galrovio_logo.gif"


    'Files Extension
    Public C_ZIP As String = ".zip"
    Public C_JPG As String = ".jpg"
    Public C_GIF As String = ".gif"
    Public C_BMP As String = ".bmp"
    Public C_PNG As String = ".png"
    Public C_EXE As String = ".exe"
    Public C_HTML As String = ".html"

    'File Separator
    Public C_FILESEP As String = "\"

    'Filter
    Public C_EFT_FILTER As String = "Electronic Fingerprint Transmission File|*.eft|" & "All Files|*.*"

    Public C_IMAGE_FILTER As String = "JPEG Image (*.jpg;*.jpeg)|*.jpg;*.jpeg|" & _
                                      "Bitmap Image (*.bmp)|*.bmp|" & _
                                      "Gif Image (*.gif)|*.gif"
    Public C_VIDEO_FILTER As String = "All Video Formats|*.mpg;*.mpeg;*.avi;*.mov;*.wmv|" & _
                                        "MPEG Video (*.mpg;*.mpeg)|*.mpg;*.mpeg|" & _
                                        "AVI Movie (*.avi)|*.avi|" & _
                                        "Windows Media Video (*.wmv)|*.wmv|" & _
                                        "Quick Time Movie (*.mov)|*.mov"
    Public C_DOC_FILTER As String = "All Files|*.*"

    'Name of the PictureBox on Panel1 (Name of the Image to change on Double Click) in ProfileForm
    Public C_PICTUREBOX2 As String = "PictureBox2"
    Public C_PICTUREBOX3 As String = "PictureBox3"
    Public C_PICTUREBOX4 As String = "PictureBox4"
    Public C_PICTUREBOX5 As String = "PictureBox5"
    Public C_PICTUREBOX6 As String = "PictureBox6"
    Public C_PICTUREBOX7 As String = "PictureBox7"


    'Control names on the Welcome Form
    Public C_WELCOME_HEADER As String = "imgWelcomeHeader"
    Public C_WELCOME_FRAME As String = "imgWelcomeFrame"
    Public C_WELCOME_FOOTER As String = "imgWelcomeFooter"
    Public C_WELCOME_PREFERENCE As String = "cmdWelcomePreference"
    Public C_WELCOME_GIRL As String = "GirlBox"

    'Control Key Code
    Public C_CTL_X As String = "^x"
    Public C_CTL_C As String = "^c"
    Public C_CTL_V As String = "^v"

    'Separators
    Public C_SPACE As String = " "
    Public C_R_PAREN As String = ")"
    Public C_L_PAREN As String = "("
    Public C_DASH As String = "-"

    'Button Texts
    Public C_ADD_PHOTO_TEXT As String = "Add Photo"
    Public C_CHANGE As String = "Change"

    'File Type
    Public C_IMG As String = "img"

    'Finger Type
    Public C_FACE As String = "FACE"
    Public C_RIGHT As String = "RIGHT"
    Public C_LEFT As String = "LEFT"
    Public C_MARK1 As String = "MARK1"
    Public C_MARK2 As String = "MARK2"
    Public C_BACK As String = "BACK"

    Public C_APP_INFO As String = "Application Information"
    Public C_APP_WARNING As String = "Application Warning"
    Public C_APP_ERROR As String = "Application Error"

    'Initial Comboitem Values
    Public C_CHOOSE_GENDER As String = "<Choose a Gender>"
    Public C_CHOOSE_RACE As String = "<Choose a Race>"
    Public C_CHOOSE As String = "<Choose>"

    'Color Values
    Public C_BALD_CODE As String = "BAL"
    Public C_BALD_DESC As String = "Bald"
    Public C_BLACK_CODE As String = "BLK"
    Public C_BLACK_DESC As String = "Black"
    Public C_BLONDE_CODE As String = "BLN"
    Public C_BLONDE_DESC As String = "Blond or Strawberry"
    Public C_BLUE_CODE As String = "BLU"
    Public C_BLUE_DESC As String = "Blue"
    Public C_BROWN_CODE As String = "BRO"
    Public C_BROWN_DESC As String = "Brown"
    Public C_GRAY_CODE As String = "GRY"
    Public C_GRAY_DESC As String = "Gray"
    Public C_GRAY_DESC2 As String = "Gray or Partially Gray"
    Public C_GREEN_CODE As String = "GRN"
    Public C_GREEN_DESC As String = "Green"
    Public C_HAZEL_CODE As String = "HAZ"
    Public C_HAZEL_DESC As String = "Hazel"
    Public C_MAROON_CODE As String = "MAR"
    Public C_MAROON_DESC As String = "Maroon"
    Public C_MULTI_CODE As String = "MUL"
    Public C_MULTI_DESC As String = "Multicolored"
    Public C_ORANGE_CODE As String = "ONG"
    Public C_ORANGE_DESC As String = "Orange"
    Public C_PINK_CODE As String = "PNK"
    Public C_PINK_DESC As String = "Pink"
    Public C_PURPLE_CODE As String = "PLE"
    Public C_PURPLE_DESC As String = "Purple"
    Public C_RED_CODE As String = "RED"
    Public C_RED_DESC As String = "Red or Auburn"
    Public C_SANDY_CODE As String = "SDY"
    Public C_SANDY_DESC As String = "Sandy"
    Public C_WHITE_CODE As String = "WHI"
    Public C_WHITE_DESC As String = "White"
    Public C_UNKNOWN_CODE As String = "XXX"
    Public C_UNKNOWN_DESC As String = "Unknown"

    Public C_YES_CODE As String = "Y"
    Public C_YES_DESC As String = "Yes"
    Public C_NO_CODE As String = "N"
    Public C_NO_DESC As String = "No"

    'Values
    Public G_M As String = "M"
    Public G_F As String = "F"
    Public G_M_DISPLAY As String = "M - Male"
    Public G_F_DISPLAY As String = "F - Female"

    Public C_A As String = "A"
    Public C_B As String = "B"
    Public C_H As String = "H"
    Public C_I As String = "I"
    Public C_U As String = "U"
    Public C_W As String = "W"

    Public C_A_DISPLAY As String = "A - Asian"
    Public C_B_DISPLAY As String = "B - Black"
    Public C_H_DISPLAY As String = "H - Hispanic"
    Public C_I_DISPLAY As String = "I - Native American"
    Public C_U_DISPLAY As String = "U - Unknown"
    Public C_W_DISPLAY As String = "W - Caucasian"
    Public C_NAG_SOFTWARE_UPDATE_DAYS As Integer = 182
    'DEFAULT VALUES
    Public C_MED_DETAILS_DEFAULT = "<<Enter medications, special instructions or other medical considerations here>>"
    Public C_MED_CONDITIONS_DEFAULT = "<<Enter allergies, asthma or other medical conditions here>>"
    Public C_DIST_FEATURES_DEFAULT = "<<Enter distinguishing features that might be useful in identifying your child>>"

    'Fingerprint constants
    Public C_RTHUMB As String = "rthumh"
    Public C_RINDEX As String = "rindex"
    Public C_RMIDDLE As String = "rmiddle"
    Public C_RRING As String = "rring"
    Public C_RLITTLE As String = "rlittle"
    Public C_LTHUMB As String = "lthumh"
    Public C_LINDEX As String = "lindex"
    Public C_LMIDDLE As String = "lmiddle"
    Public C_LRING As String = "lring"
    Public C_LLITTLE As String = "llittle"

End Module
