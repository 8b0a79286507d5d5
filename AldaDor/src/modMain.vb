Imports System.Reflection

Module modMain

    ''through sharing with applications, these vars was used to bring back variable back to application (v3), now applications makes own decision
    ''all this variable should be removed after change is done in all the applications 
    Public m_strAccessID As String = ""
    Public m_strUsername As String = ""
    Public m_strPassword As String = ""
    Public m_bWorkOffline As Boolean = False
    Public m_sOfflineLog As String = ""
    Public m_sAuditLog As String = ""
    Public m_sLogPath As String = ""
    Public m_sComplianceLog As String = ""
    Public m_sLanguage As String = "English"
    Public gboolHideHumanReadable As Boolean = False
    Public gboolHideRepairTypes As Boolean = False
    Public gboolShipASN As Boolean = False
    Public gboolShipASNScanner As Boolean = False
    Public gboolShipShipment As Boolean = False
    
    Public m_lLocationID As Long = 0
    Public m_sLocationName As String = ""
    Public m_lDeviceID As Long = 0
    Public m_bOnline As Boolean = False
    Public m_bCradle As Boolean = False
    Public m_bWifi As Boolean = False    
    Public m_bUseProxy As Boolean = False
    Public m_strProxyURL As String = ""
    Public m_strProxyAddresForUrl As String = ""
    Public m_strSerialNumber As String = ""
    Public m_strDeviceID As String = ""
    Public m_strDeviceName As String = ""
    Public m_strManufacturer As String = ""
    Public m_strDeviceSupport As String = ""
    Public m_strModel As String = ""
    Public m_strCFVersionNumber As String = ""
    Public m_strAppVersionNumber As String = ""
    Public m_strOS As String = ""

    Public gboolShip As Boolean = False
    Public gboolReceive As Boolean = False
    Public gboolCheckStatus As Boolean = False
    Public gboolFlag As Boolean = False
    Public gboolCommission As Boolean = False
    Public gboolClearFlag As Boolean = False
    Public gboolChangeRTI As Boolean = False
    Public gboolChangeSKU As Boolean = False
    Public gboolAssociate As Boolean = False
    Public gboolService As Boolean = False 'V3 Changes 
    Public gboolAudit As Boolean = False  'V3 Changes 
    Public gboolAuditShipment As Boolean = False  'V3 Changes 

    Public gboolCompliance As Boolean = False 'V3 Changes 

    Public gboolReceiveBlankLocation As Boolean = False
    Public gboolReceiveByLocation As Boolean = False
    Public gboolShipByLocation As Boolean = False
    Public gboolReceiveTrailer As Boolean = False
    Public gboolReceiveShipment As Boolean = False 'The Restrict receiving to Shipment is checked and user tries to receive against a trailer. 
    Public gboolReceiveDock As Boolean = False 'Add Dock Door to Receive Home Screen When "Restrict Receiving to Shipment" is set to True


    ''' <summary>
    ''' The device starts in the locked state until code sets this to False.
    ''' </summary>
    Public gboolLocked As Boolean = True
    Public gboolUseLastSavedDB As Boolean = False
    Public gboolTestMode As Boolean = False
    Public gboolAutoSubmit As Boolean = True
   
    Public m_lReceiveLocationID As Long = 0
    Public m_lShipLocationID As Long = 0
    Public m_lReceiveTrailerID As Long = 0
    Public m_strHelpFilePath As String = ""
    Public m_strErrorLogPath As String = "" 'Give each Voyager application ability to create detailed log of activities
    Public m_sConfigFilePath As String = ""
    Public m_sSOTIFilePath As String = ""
    Public m_sRTIImagePath As String = ""
    ''' <summary>
    ''' Every lookup table starts as an empty DataTable rather than Nothing, so code reading one
    ''' before it is loaded gets zero rows instead of an error.
    ''' </summary>
    Public dtNSRTIList As DataTable = New DataTable() 'Warehouse DB
    Public dtNSContainerTypesList As DataTable = New DataTable() 'Warehouse DB
    Public dtNSContainerTypesListCompliance As DataTable = New DataTable 'Warehouse DB
    Public dtContainerTypesList As DataTable = New DataTable() 'Transaction DB
    Public dtLocationsList As DataTable = New DataTable()  'Master DB
    Public dtPickUpLocationsList As DataTable = New DataTable() 'Master DB 'Multiple Pick Up Locations
    Public dtReceiveLocationsList As DataTable = New DataTable() 'Master DB
    Public dtShipLocationsList As DataTable = New DataTable() 'Master DB
    Public dtTypeList As DataTable = New DataTable() 'Master DB
    Public dtRepairTypesList As DataTable = New DataTable() 'Master DB
    Public dtTimeSpentList As DataTable = New DataTable() 'Master DB
    Public dtServiceCategoryList As DataTable = New DataTable() 'Master DB
    Public dtCarrierList As DataTable = New DataTable() 'Master DB
    Public dtTrailerSizeList As DataTable = New DataTable() 'Master DB
    Public dtShipMethodList As DataTable = New DataTable() 'Master DB
    Public dtShipTypeList As DataTable = New DataTable() 'Master DB
    Public dtFreightTermsList As DataTable = New DataTable() 'Master DB
    Public dtDockDoorList As DataTable = New DataTable() 'Master DB Add Dock Door capability in Ships and BOL
    Public dtIssueList As DataTable = New DataTable 'Warehouse Db

    ''' <summary>
    ''' These defaults are only stored here; PlayGoodSound reads none of them, so a caller must pass
    ''' duration and frequency in.
    ''' </summary>
    Public m_lBeepDuration As Integer = 500
    Public m_lBeepFrequency As Integer = 1500
    Public m_lBeepVolume As Integer = 2

    ''' <summary>
    ''' The translated message texts stay empty until a language is loaded, so a message shown
    ''' before then has blank text.
    ''' </summary>
    Public m_sLanguageError As String = ""
    Public m_sLanguageWarning As String = ""
    Public m_sLanguageCheckInternet As String = ""
    Public m_sLanguageNoRecordsUpload As String = ""
    Public m_sLanguageExistApplication As String = ""
    Public m_sLanguageDeviceNotSupported As String = ""
    Public m_sLanguageYes As String = ""
    Public m_sLanguageNo As String = ""
    Public m_sLanguageEnterQuantity As String = ""
    Public m_sLanguageCannotSaveToOfflineMode As String = ""
    Public m_sLanguageIsRequiredField As String = ""
    Public m_sLanguageScannerFailure As String = ""
    Public m_sLanguageShipmentMustBeScannedFirst As String = ""
    Public m_sLanguageLoginNotAssociatedToLocation As String = ""
    Public m_sLanguageLoginNotSuccessful As String = ""


    Sub Main()
        Dim MainForm As New frmLogin
        ' Run blocks until the login form closes, so Application.Exit runs only after the login
        ' form and its message loop have ended.
        Application.Run(MainForm)
        Application.Exit()
    End Sub
End Module


''helper class to manage windows form handle
Public Class Helper


    ''' <summary>
    ''' These functions come from coredll.dll, which exists only on Windows CE, so calling them on
    ''' desktop Windows fails.
    ''' </summary>
    Public Declare Function FindWindow Lib "coredll.dll" Alias "FindWindow" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Public Declare Function EnableWindow Lib "coredll.dll" Alias "EnableWindow" (ByVal hwnd As IntPtr, ByVal benable As Boolean) As Integer


    ''''for windows mobile , this method will disable/enable whole screen taskbar
    Public Shared Function EnableTaskBar(ByVal enable As Boolean)
        Dim taskbar As IntPtr
        ' HHTaskBar is the class name of the Windows Mobile shell taskbar window, so only that
        ' window is disabled or enabled.
        taskbar = FindWindow("HHTaskBar", "")

        ' A zero handle means no taskbar window was found; the call then does nothing and the
        ' taskbar keeps its current state.
        If taskbar.ToInt32 <> 0 Then
            EnableWindow(taskbar, enable)
        End If


    End Function


    ''''for windows CE , this method will play good sound
    Public Shared Sub PlayGoodSound(ByVal frequency As Integer, ByVal duration As Integer)
        ' A new hardware object is built on every call. frequency and duration are those of
        ' the success beep, as the callers pass them.
        Dim hhdevices As New HandHeldProducts.Embedded.Hardware.DeviceHardwareAssembly()
        'Duration and frequency
        hhdevices.Sound.BeepSuccessDuration() = duration  '{50, 300}
        ' Both duration and frequency are set before Play so the good-sound beep uses the values
        ' passed in rather than the device's current ones.
        hhdevices.Sound.BeepSuccessFrequency() = frequency
        hhdevices.[Sound].Play(HandHeldProducts.Embedded.Hardware.Sound.SoundTypes.Good)

    End Sub


    
End Class
