' Runs the login screen of a handheld scanner client. On load it identifies the device, picks
' per-manufacturer file paths, reads local settings and starts watching two system-state values
' that colour the input boxes for online or offline. On login it validates the user against a web
' service, picking the test or live service class by gboolTestMode, and downloads the lookup
' tables into shared globals. It then reads the device's permission flags from the server's reply,
' saves settings and opens frmWorkbook. Device data flows from frmLogin_Load into the m_str*
' globals, which btnLogin_Click later sends to the server, so Load must run before a login can
' succeed.
Imports AldaDor.AppConfig
Imports AldaDor.AppXML
Imports AldaDor.Helper

Imports System.IO
Imports System.Text
Imports System.Reflection
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Imports Microsoft.WindowsMobile
Imports Microsoft.WindowsMobile.Status

''' <summary>
''' Login form that also fills many application-wide globals (paths, device details, lookup tables,
''' permission flags, language strings) that later forms read.
''' </summary>
Public Class frmLogin

    ''' <summary>
    ''' Kept in fields so these SystemState objects stay referenced for the life of the form and
    ''' their Changed handlers stay attached.
    ''' </summary>
    Private m_State As SystemState = Nothing
    Private m_ActiveSyncState As SystemState = Nothing

    ''' <summary>
    ''' VB Declare statements set SetLastError implicitly, which is why GetDeviceID can read
    ''' Marshal.GetLastWin32Error after a failed call.
    ''' </summary>
    Public Declare Function KernelIoControl Lib "CoreDll.dll" _
    (ByVal dwIoControlCode As Integer, _
    ByVal lpInBuf As IntPtr, ByVal nInBufSize As Integer, _
    ByVal lpOutBuf() As Byte, ByVal nOutBufSize As Integer, _
    ByRef lpBytesReturned As Integer) As Boolean

    ''' <summary>
    ''' Fills the StringBuilder with a device text value selected by uiAction; a nonzero return
    ''' means success and is tested as a Boolean in frmLogin_Load.
    ''' </summary>
    <DllImport("coredll.dll", EntryPoint:="SystemParametersInfo", SetLastError:=True)> _
    Private Shared Function SystemParametersInfoString(ByVal uiAction As Integer, ByVal uiParam As Integer, ByVal pvParam As StringBuilder, ByVal fWinIni As Integer) As Integer
    End Function

    ''' <summary>
    ''' Standard Win32 error codes that GetDeviceID tests after a failed KernelIoControl call to
    ''' choose between giving up and growing the buffer.
    ''' </summary>
    Private Const ERROR_NOT_SUPPORTED As Integer = 50
    Private Const ERROR_INSUFFICIENT_BUFFER As Integer = 122

    ''' <summary>
    ''' Only SPI_OEMINFO and SPI_GETPLATFORMNAME are used in this class; the rest are declared but
    ''' not called.
    ''' </summary>
    Private Const SPI_GETPLATFORMTYPE As Integer = 257
    Private Const SPI_OEMINFO As Integer = 258
    Private Const SPI_GETPROJECTNAME As Integer = 259
    Private Const SPI_GETPLATFORMNAME As Integer = 260
    Private Const SPI_GETBOOTMENAME As Integer = 261
    Private Const SPI_GETPLATFORMMANUFACTURER As Integer = 262
    Private Const SPI_GETUUID As Integer = 263
    Private Const SPI_GETGUIDPATTERN As Integer = 264

    ''' <summary>
    ''' These Shared fields feed the IOCTL_HAL_GET_DEVICEID initializer below, and shared
    ''' initializers run in declaration order, so they must stay above it or the code would be built
    ''' from zeros.
    ''' </summary>
    Private Shared METHOD_BUFFERED As Integer = 0
    Private Shared FILE_ANY_ACCESS As Integer = 0
    Private Shared FILE_DEVICE_HAL As Integer = &H101
    ''' <summary>
    ''' Worked value: &amp;H101 * 65536 = &amp;H01010000, 0 * 16384 = 0, 21 * 4 = 84 (&amp;H54), Or
    ''' 0, giving &amp;H01010054 (16842836) as the control code passed to KernelIoControl.
    ''' </summary>
    Private Shared IOCTL_HAL_GET_DEVICEID As Integer = _
    ((FILE_DEVICE_HAL * 65536) Or (FILE_ANY_ACCESS * 16384) _
    Or (21 * 4) Or METHOD_BUFFERED)


    ''' <summary>
    ''' Designer setup must run before any control property is touched.
    ''' </summary>
    Public Sub New()
   
        InitializeComponent()
        ' With MinimizeBox off, the title-bar button closes the form instead of hiding it.
        Me.MinimizeBox = False
    End Sub

    ''' <summary>
    ''' Also reached from Form_KeyDown on Escape, so both paths show the same confirmation.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Prompt and caption come from ChangeLanguage, so they follow the language chosen on this
        ' form.
        Dim iResponse As MsgBoxResult
 
        iResponse = MsgBox(m_sLanguageExistApplication, MsgBoxStyle.Question + MsgBoxStyle.YesNo, m_sLanguageWarning)
        ' Any answer other than Yes leaves the form open and nothing changes.
        If iResponse = MsgBoxResult.Yes Then
            ' Undo the task-bar lock set in frmLogin_Load before leaving, so the device is not
            ' left locked after exit.
            If gboolLocked = True Then EnableTaskBar(True)
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Validates the fields, checks the service credentials, downloads every lookup table into
    ''' globals, registers the device and applies its server-side permission flags before opening
    ''' frmWorkbook; every early exit jumps to Exit_Click so the wait cursor is always reset.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        ' dtAuth receives the device registration result; row 0 supplies location, device id and
        ' permission flags.
        Dim dtAuth As DataTable
        ' These rows are the blank leading entries inserted into the downloaded lists; some
        ' variables are reused for a second list later in the method.
        Dim dtNewRow As DataRow
        Dim dtNewRow2 As DataRow
        Dim dtNewRow3 As DataRow
        Dim dtNewRow4 As DataRow
        Dim dtNewRow5 As DataRow
        Dim dtNewRow6 As DataRow
        Dim dtNewRow7 As DataRow

        'Check Device
        Cursor.Current = Cursors.WaitCursor

        ' Network or data errors anywhere below land in the Catch, which decides between offering
        ' a connection check and a plain error box.
        Try

            ' With the last-saved-database flag set, no credentials, device check or server calls
            ' are made; the workbook opens on whatever data is already held.
            If gboolUseLastSavedDB = True Then


                Dim frmWorkbook As New frmWorkbook()
                frmWorkbook.Show()

                GoTo Exit_Click
            End If

            ' The three fields are checked in order and only the first empty one is reported and
            ' focused, e.g. empty username and password shows only the username message.
            If txtUsername.Text = "" Or txtPassword.Text = "" Or txtAccessID.Text = "" Then
                If txtUsername.Text = "" Then
                    Label5.Text = "Username field is required."
                    txtUsername.Focus()
                ElseIf txtPassword.Text = "" Then
                    Label5.Text = "Password field is required."
                    txtPassword.Focus()
                ElseIf txtAccessID.Text = "" Then
                    Label5.Text = "Access ID field is required."
                    txtAccessID.Focus()
                End If

                GoTo Exit_Click

            End If

            ' m_strDeviceSupport stays empty when frmLogin_Load did not recognise the
            ' manufacturer, so unsupported devices can never reach the web service.
            If m_strDeviceSupport = "" Then

                ' m_strManufacturer is shown uppercased, matching the form used for the comparison
                ' in frmLogin_Load.
                Label5.Text = m_sLanguageDeviceNotSupported & " (" & UCase(m_strManufacturer) & ")"
                GoTo Exit_Click
            End If

            ' Typed values go into the globals first; later service calls use m_strAccessID while
            ' UserValidate uses the text boxes directly.
            m_strPassword = txtPassword.Text
            m_strUsername = txtUsername.Text
            m_strAccessID = txtAccessID.Text

            ' gboolTestMode selects the service class; both branches call the same operations with
            ' the same arguments.
            If gboolTestMode = True Then

                ' Test-mode service class; the live branch below uses DRASADEX.ReusablesWS
                ' instead.
                Dim ws As New AldaDor.DRASADEX_DEV.ReusablesWS()

                ' The proxy is attached only when m_bUseProxy is set; otherwise the service uses
                ' its default connection.
                If m_bUseProxy = True Then

                    ' Create proxy using default creds
                    Dim proxy As New System.Net.WebProxy(m_strProxyURL, True)
                    proxy.Credentials = System.Net.CredentialCache.DefaultCredentials

                    ' Embed proxy into ws.
                    ws.Proxy = proxy
                End If

                ' The test-mode and live branches are identical apart from the service class
                ' (DRASADEX_DEV here, DRASADEX below). Any change to the download steps must be
                ' made in both.
                If ws.UserValidate(txtAccessID.Text, txtUsername.Text, txtPassword.Text, "", "UserValidate_Scanner", txtUsername.Text) Then

                    ' These lists do not depend on location or device, so they can be fetched
                    ' right after validation and before DeviceSaveInfo.
                    dtNSContainerTypesListCompliance = ws.SKUListNonSerializedDescriptionCompliance(m_strAccessID, "", "SKUListNonSerializedDescriptionCompliance_Scanner", txtUsername.Text)
                    dtNSContainerTypesList = ws.SKUListNonSerializedDescription(m_strAccessID, "", "SKUListNonSerializedDescription_Scanner", txtUsername.Text)
                    dtContainerTypesList = ws.SKUList(m_strAccessID, "", "SKUList_Scanner", txtUsername.Text, "Login_Scanner")
                    dtLocationsList = ws.ScannerLocationList(m_strAccessID, "", "ScannerLocationList_Scanner", txtUsername.Text, "Login_Scanner")
                    dtTypeList = ws.FlagTypeList(m_strAccessID, "", "FlagTypeList_Scanner", "Login_Scanner", txtUsername.Text)
                    dtRepairTypesList = ws.RepairTypeList(m_strAccessID, "", "RepairTypeList_Scanner", txtUsername.Text, "Login_Scanner")
                    dtTimeSpentList = ws.GetTimeSpent(m_strAccessID, "", "GetTimeSpent_Scanner", txtUsername.Text, "Login_Scanner")
                    dtServiceCategoryList = ws.POCategoryList(m_strAccessID, "", "POCategoryList_Scanner", "Login_Scanner", txtUsername.Text)
                    dtTrailerSizeList = ws.TrailerSizeList(m_strAccessID, "", "TrailerSizeList_Scanner", "Login_Scanner", txtUsername.Text) 'get trailer size
                    dtShipMethodList = ws.ShipMethodList(m_strAccessID, "", "ShipMethodList_Scanner", "Login_Scanner", txtUsername.Text)
                    dtFreightTermsList = ws.FreightTermsList(m_strAccessID, "", "FreightTermsList_Scanner", "Login_Scanner", txtUsername.Text)
                    ' GetFilteredList with the "ShipmentTypes" name and zero for every numeric
                    ' filter returns the unfiltered shipment type list.
                    dtShipTypeList = ws.GetFilteredList(m_strAccessID, "ShipmentTypes", "", 0, 0, 0, 0, Nothing, "", "Login_Scanner", txtUsername.Text)

                    ' Each of these lists gets a row with id 0 and empty text inserted at index 0,
                    ' so the real entries start at index 1; the lists must have at least two
                    ' columns for the id and text writes to succeed.
                    dtNewRow4 = dtShipTypeList.NewRow
                    dtNewRow4(0) = 0
                    dtNewRow4(1) = ""
                    dtShipTypeList.Rows.InsertAt(dtNewRow4, 0)

                    dtNewRow = dtTypeList.NewRow
                    dtNewRow(0) = 0
                    dtNewRow(1) = ""
                    dtTypeList.Rows.InsertAt(dtNewRow, 0)

                    dtNewRow2 = dtLocationsList.NewRow
                    dtNewRow2(0) = 0
                    dtNewRow2(1) = ""
                    dtLocationsList.Rows.InsertAt(dtNewRow2, 0)

                    dtNewRow3 = dtTimeSpentList.NewRow
                    dtNewRow3(0) = 0
                    dtNewRow3(1) = ""
                    dtTimeSpentList.Rows.InsertAt(dtNewRow3, 0)

                    dtNewRow5 = dtServiceCategoryList.NewRow
                    dtNewRow5(0) = 0
                    dtNewRow5(1) = ""
                    dtServiceCategoryList.Rows.InsertAt(dtNewRow5, 0)

                    dtNewRow6 = dtNSContainerTypesList.NewRow
                    dtNewRow6(0) = 0
                    dtNewRow6(1) = ""
                    dtNSContainerTypesList.Rows.InsertAt(dtNewRow6, 0)

                    dtNewRow7 = dtNSContainerTypesListCompliance.NewRow
                    dtNewRow7(0) = 0
                    dtNewRow7(1) = ""
                    dtNSContainerTypesListCompliance.Rows.InsertAt(dtNewRow7, 0)

                    ' DeviceSaveInfo reports failure through this text; an empty value after the
                    ' call is taken as success.
                    Dim errorMessage1 As String = ""
                    'Insert Device information
                    dtAuth = ws.DeviceSaveInfo(m_strAccessID, m_strUsername, _
                                               m_strManufacturer, m_strModel, _
                                               m_strDeviceID, m_strSerialNumber, m_strOS, _
                                               m_strCFVersionNumber, m_strAppVersionNumber, _
                                               m_strDeviceName, _
                                               errorMessage1, "", "")

                    'Application Settings
                    If errorMessage1 = "" Then
                        ' A Nothing table and an empty table both get the
                        ' not-associated-to-location message, so a user without a location cannot
                        ' get past login.
                        If Not dtAuth Is Nothing Then
                            If dtAuth.Rows.Count <> 0 Then
                                ' Row 0 carries the identity values: column 0 location id, column
                                ' 1 device id and column 25 location name.
                                m_lLocationID = CLng(dtAuth.Rows(0).Item(0)) 'Location_ID
                                m_sLocationName = CStr(dtAuth.Rows(0).Item(25)) 'Location_name
                                m_lDeviceID = CLng(dtAuth.Rows(0).Item(1)) 'Device_ID

                                'Application Settings
                                gboolCommission = CBool(dtAuth.Rows(0).Item(2))
                                ' Columns 2 to 24 are read in order as Boolean permission flags;
                                ' CBool throws on a DBNull value, which the Catch then reports.
                                gboolShip = CBool(dtAuth.Rows(0).Item(3))
                                gboolReceive = CBool(dtAuth.Rows(0).Item(4))
                                gboolFlag = CBool(dtAuth.Rows(0).Item(5))
                                gboolCheckStatus = CBool(dtAuth.Rows(0).Item(6))
                                gboolClearFlag = CBool(dtAuth.Rows(0).Item(7))
                                gboolChangeRTI = CBool(dtAuth.Rows(0).Item(8))
                                gboolChangeSKU = CBool(dtAuth.Rows(0).Item(9))
                                gboolAssociate = CBool(dtAuth.Rows(0).Item(10))
                                gboolService = CBool(dtAuth.Rows(0).Item(11))
                                gboolAudit = CBool(dtAuth.Rows(0).Item(12))
                                gboolCompliance = CBool(dtAuth.Rows(0).Item(13))
                                gboolReceiveBlankLocation = CBool(dtAuth.Rows(0).Item(14))
                                gboolReceiveByLocation = CBool(dtAuth.Rows(0).Item(15))
                                gboolReceiveTrailer = CBool(dtAuth.Rows(0).Item(16))
                                gboolReceiveShipment = CBool(dtAuth.Rows(0).Item(17))
                                gboolShipByLocation = CBool(dtAuth.Rows(0).Item(18))
                                gboolHideHumanReadable = CBool(dtAuth.Rows(0).Item(19))
                                gboolHideRepairTypes = CBool(dtAuth.Rows(0).Item(20))
                                gboolShipASN = CBool(dtAuth.Rows(0).Item(21))
                                gboolShipASNScanner = CBool(dtAuth.Rows(0).Item(22))
                                gboolAuditShipment = CBool(dtAuth.Rows(0).Item(23))
                                gboolShipShipment = CBool(dtAuth.Rows(0).Item(24))
                                ' Column 40 is read separately, so the reply needs at least 41
                                ' columns or this line throws and the login fails through the
                                ' Catch.
                                gboolReceiveDock = CBool(dtAuth.Rows(0).Item(40))

                                'Load NonSerialized RTIs
                                dtNSRTIList = ws.NonSerializedRTIs(m_strAccessID, m_lDeviceID, "", "NonSerializedRTIs_Scanner", "Login_Scanner", txtUsername.Text)

                                'CarrierList          
                                dtCarrierList = ws.CarrierListByLocation(m_strAccessID, m_lLocationID, "", "CarrierListByLocation_Scanner", "Login_Scanner", txtUsername.Text)

                                'DockDoorList          
                                dtDockDoorList = ws.DockDoorListByLocation(m_strAccessID, m_lLocationID, txtUsername.Text, "", "DockDoorListByLocation_Scanner", "Login_Scanner")

                                'GetLocationsAllowedReceive
                                dtReceiveLocationsList = ws.LocationsAllowedReceive(m_strAccessID, m_lLocationID, m_lDeviceID, "", "LocationsAllowedReceive_Scanner", txtUsername.Text, "Login_Scanner")

                                'GetLocationsAllowedShip
                                dtShipLocationsList = ws.LocationsAllowedShip(m_strAccessID, m_lLocationID, m_lDeviceID, "", "LocationsAllowedShip_Scanner", txtUsername.Text, "Login_Scanner")

                                'Issues List
                                dtIssueList = ws.ComplianceIssueList(m_strAccessID, m_lLocationID, m_lDeviceID, "", "Login_Scanner", txtUsername.Text, "ComplianceIssueList_Scanner")

                                ' Same generic call as the shipment types, but with the location
                                ' id in the second numeric filter position.
                                dtPickUpLocationsList = ws.GetFilteredList(m_strAccessID, "PickUpLocationsByContractLocation", "", 0, m_lLocationID, 0, 0, Nothing, "", "Login_Scanner", txtUsername.Text)

                                ' dtNewRow7 is reused here; it was already inserted into the
                                ' compliance list above, so NewRow creates a fresh row for this
                                ' table.
                                dtNewRow7 = dtPickUpLocationsList.NewRow
                                dtNewRow7(0) = 0
                                dtNewRow7(1) = ""
                                dtPickUpLocationsList.Rows.InsertAt(dtNewRow7, 0)

                                'Receive Locations
                                dtNewRow6 = dtReceiveLocationsList.NewRow
                                dtNewRow6(0) = 0
                                dtNewRow6(1) = ""
                                dtReceiveLocationsList.Rows.InsertAt(dtNewRow6, 0)

                                dtNewRow = dtIssueList.NewRow
                                dtNewRow(0) = 0
                                dtNewRow(1) = ""
                                dtIssueList.Rows.InsertAt(dtNewRow, 0)

                                dtNewRow5 = dtShipLocationsList.NewRow
                                dtNewRow5(0) = 0
                                dtNewRow5(1) = ""
                                dtShipLocationsList.Rows.InsertAt(dtNewRow5, 0)

                                'Save settings in configuration file
                                AppConfig.SaveSettings()

                                ' Opened only after every list and flag is set, because
                                ' frmWorkbook may read these globals; Show is non-modal, so this
                                ' handler continues on to Exit_Click.
                                Dim frmWorkbook As New frmWorkbook()
                                frmWorkbook.Show()

                            Else
                                ' Reached when dtAuth has no rows.
                                Label5.Text = m_sLanguageLoginNotAssociatedToLocation
                                GoTo Exit_Click
                            End If
                        Else
                            Label5.Text = m_sLanguageLoginNotAssociatedToLocation
                            GoTo Exit_Click
                        End If
                    Else
                        ' The server's own text is shown as is, without translation.
                        MsgBox(errorMessage1)
                        GoTo Exit_Click
                    End If
                Else
                    'Invalid username or password
                    Label5.Text = m_sLanguageLoginNotSuccessful
                    GoTo Exit_Click
                End If

            Else

                ' Live branch: same sequence as test mode against the production service class;
                ' keep the two in step.
                Dim ws As New AldaDor.DRASADEX.ReusablesWS()

                If m_bUseProxy = True Then

                    ' Create proxy using default creds
                    Dim proxy As New System.Net.WebProxy(m_strProxyURL, True)
                    proxy.Credentials = System.Net.CredentialCache.DefaultCredentials

                    ' Embed proxy into ws.
                    ws.Proxy = proxy
                End If

                ' Validation uses the raw text box values, identical to m_strAccessID,
                ' m_strUsername and m_strPassword set above.
                If ws.UserValidate(txtAccessID.Text, txtUsername.Text, txtPassword.Text, "", "UserValidate_Scanner", txtUsername.Text) Then

                    ' No location or device is needed for these downloads.
                    dtNSContainerTypesListCompliance = ws.SKUListNonSerializedDescriptionCompliance(m_strAccessID, "", "SKUListNonSerializedDescriptionCompliance_Scanner", txtUsername.Text)
                    dtNSContainerTypesList = ws.SKUListNonSerializedDescription(m_strAccessID, "", "SKUListNonSerializedDescription_Scanner", txtUsername.Text)
                    dtContainerTypesList = ws.SKUList(m_strAccessID, "", "SKUList_Scanner", txtUsername.Text, "Login_Scanner")
                    dtLocationsList = ws.ScannerLocationList(m_strAccessID, "", "ScannerLocationList_Scanner", txtUsername.Text, "Login_Scanner")
                    dtTypeList = ws.FlagTypeList(m_strAccessID, "", "FlagTypeList_Scanner", "Login_Scanner", txtUsername.Text)
                    dtRepairTypesList = ws.RepairTypeList(m_strAccessID, "", "RepairTypeList_Scanner", txtUsername.Text, "Login_Scanner")
                    dtTimeSpentList = ws.GetTimeSpent(m_strAccessID, "", "GetTimeSpent_Scanner", txtUsername.Text, "Login_Scanner")
                    dtServiceCategoryList = ws.POCategoryList(m_strAccessID, "", "POCategoryList_Scanner", "Login_Scanner", txtUsername.Text)
                    dtTrailerSizeList = ws.TrailerSizeList(m_strAccessID, "", "TrailerSizeList_Scanner", "Login_Scanner", txtUsername.Text) 'get trailer size
                    dtShipMethodList = ws.ShipMethodList(m_strAccessID, "", "ShipMethodList_Scanner", "Login_Scanner", txtUsername.Text)
                    dtFreightTermsList = ws.FreightTermsList(m_strAccessID, "", "FreightTermsList_Scanner", "Login_Scanner", txtUsername.Text)
                    dtShipTypeList = ws.GetFilteredList(m_strAccessID, "ShipmentTypes", "", 0, 0, 0, 0, Nothing, "", "Login_Scanner", txtUsername.Text)

                    ' Same blank id 0 row as in the test branch, so both modes give callers
                    ' identical list shapes.
                    dtNewRow4 = dtShipTypeList.NewRow
                    dtNewRow4(0) = 0
                    dtNewRow4(1) = ""
                    dtShipTypeList.Rows.InsertAt(dtNewRow4, 0)

                    dtNewRow = dtTypeList.NewRow
                    dtNewRow(0) = 0
                    dtNewRow(1) = ""
                    dtTypeList.Rows.InsertAt(dtNewRow, 0)

                    dtNewRow2 = dtLocationsList.NewRow
                    dtNewRow2(0) = 0
                    dtNewRow2(1) = ""
                    dtLocationsList.Rows.InsertAt(dtNewRow2, 0)

                    dtNewRow3 = dtTimeSpentList.NewRow
                    dtNewRow3(0) = 0
                    dtNewRow3(1) = ""
                    dtTimeSpentList.Rows.InsertAt(dtNewRow3, 0)

                    dtNewRow5 = dtServiceCategoryList.NewRow
                    dtNewRow5(0) = 0
                    dtNewRow5(1) = ""
                    dtServiceCategoryList.Rows.InsertAt(dtNewRow5, 0)

                    dtNewRow6 = dtNSContainerTypesList.NewRow
                    dtNewRow6(0) = 0
                    dtNewRow6(1) = ""
                    dtNSContainerTypesList.Rows.InsertAt(dtNewRow6, 0)

                    dtNewRow7 = dtNSContainerTypesListCompliance.NewRow
                    dtNewRow7(0) = 0
                    dtNewRow7(1) = ""
                    dtNSContainerTypesListCompliance.Rows.InsertAt(dtNewRow7, 0)

                    ' Empty after DeviceSaveInfo means success; any text is shown and login stops.
                    Dim errorMessage2 As String = ""
                    'Insert Device information
                    dtAuth = ws.DeviceSaveInfo(m_strAccessID, m_strUsername, _
                                               m_strManufacturer, m_strModel, _
                                               m_strDeviceID, m_strSerialNumber, m_strOS, _
                                               m_strCFVersionNumber, m_strAppVersionNumber, _
                                               m_strDeviceName, errorMessage2, "", "")

                    'Application Settings
                    If errorMessage2 = "" Then
                        ' Nothing or zero rows both mean the user has no location.
                        If Not dtAuth Is Nothing Then
                            If dtAuth.Rows.Count <> 0 Then
                                ' Same column layout as the test branch: 0 location id, 1 device
                                ' id, 25 location name, 2 to 24 and 40 flags.
                                m_lLocationID = CLng(dtAuth.Rows(0).Item(0)) 'Location_ID
                                m_sLocationName = CStr(dtAuth.Rows(0).Item(25)) 'Location_name
                                m_lDeviceID = CLng(dtAuth.Rows(0).Item(1)) 'Device_ID

                                'Application Settings
                                gboolCommission = CBool(dtAuth.Rows(0).Item(2))
                                gboolShip = CBool(dtAuth.Rows(0).Item(3))
                                gboolReceive = CBool(dtAuth.Rows(0).Item(4))
                                gboolFlag = CBool(dtAuth.Rows(0).Item(5))
                                gboolCheckStatus = CBool(dtAuth.Rows(0).Item(6))
                                gboolClearFlag = CBool(dtAuth.Rows(0).Item(7))
                                gboolChangeRTI = CBool(dtAuth.Rows(0).Item(8))
                                gboolChangeSKU = CBool(dtAuth.Rows(0).Item(9))
                                gboolAssociate = CBool(dtAuth.Rows(0).Item(10))
                                gboolService = CBool(dtAuth.Rows(0).Item(11))
                                gboolAudit = CBool(dtAuth.Rows(0).Item(12))
                                gboolCompliance = CBool(dtAuth.Rows(0).Item(13))
                                gboolReceiveBlankLocation = CBool(dtAuth.Rows(0).Item(14))
                                gboolReceiveByLocation = CBool(dtAuth.Rows(0).Item(15))
                                gboolReceiveTrailer = CBool(dtAuth.Rows(0).Item(16))
                                gboolReceiveShipment = CBool(dtAuth.Rows(0).Item(17))
                                gboolShipByLocation = CBool(dtAuth.Rows(0).Item(18))
                                gboolHideHumanReadable = CBool(dtAuth.Rows(0).Item(19))
                                gboolHideRepairTypes = CBool(dtAuth.Rows(0).Item(20))
                                gboolShipASN = CBool(dtAuth.Rows(0).Item(21))
                                gboolShipASNScanner = CBool(dtAuth.Rows(0).Item(22))
                                gboolAuditShipment = CBool(dtAuth.Rows(0).Item(23))
                                gboolShipShipment = CBool(dtAuth.Rows(0).Item(24))
                                ' Column 40 requires at least 41 columns in the reply.
                                gboolReceiveDock = CBool(dtAuth.Rows(0).Item(40))

                                'Load NonSerialized RTIs
                                dtNSRTIList = ws.NonSerializedRTIs(m_strAccessID, m_lDeviceID, "", "NonSerializedRTIs_Scanner", "Login_Scanner", txtUsername.Text)

                                'CarrierList          
                                dtCarrierList = ws.CarrierListByLocation(m_strAccessID, m_lLocationID, "", "CarrierListByLocation_Scanner", "Login_Scanner", txtUsername.Text)

                                'DockDoorList          
                                dtDockDoorList = ws.DockDoorListByLocation(m_strAccessID, m_lLocationID, txtUsername.Text, "", "DockDoorListByLocation_Scanner", "Login_Scanner")

                                'GetLocationsAllowedReceive
                                dtReceiveLocationsList = ws.LocationsAllowedReceive(m_strAccessID, m_lLocationID, m_lDeviceID, "", "LocationsAllowedReceive_Scanner", txtUsername.Text, "Login_Scanner")

                                'GetLocationsAllowedShip
                                dtShipLocationsList = ws.LocationsAllowedShip(m_strAccessID, m_lLocationID, m_lDeviceID, "", "LocationsAllowedShip_Scanner", txtUsername.Text, "Login_Scanner")

                                'Issues List
                                dtIssueList = ws.ComplianceIssueList(m_strAccessID, m_lLocationID, m_lDeviceID, "", "Login_Scanner", txtUsername.Text, "ComplianceIssueList_Scanner")

                                'Pick Up Locations 
                                dtPickUpLocationsList = ws.GetFilteredList(m_strAccessID, "PickUpLocationsByContractLocation", "", 0, m_lLocationID, 0, 0, Nothing, "", "Login_Scanner", txtUsername.Text)

                                ' dtNewRow7 is reused for a new row in this table after having
                                ' been used for the compliance list.
                                dtNewRow7 = dtPickUpLocationsList.NewRow
                                dtNewRow7(0) = 0
                                dtNewRow7(1) = ""
                                dtPickUpLocationsList.Rows.InsertAt(dtNewRow7, 0)

                                'Receive Locations
                                dtNewRow6 = dtReceiveLocationsList.NewRow
                                dtNewRow6(0) = 0
                                dtNewRow6(1) = ""
                                dtReceiveLocationsList.Rows.InsertAt(dtNewRow6, 0)

                                dtNewRow = dtIssueList.NewRow
                                dtNewRow(0) = 0
                                dtNewRow(1) = ""
                                dtIssueList.Rows.InsertAt(dtNewRow, 0)

                                dtNewRow5 = dtShipLocationsList.NewRow
                                dtNewRow5(0) = 0
                                dtNewRow5(1) = ""
                                dtShipLocationsList.Rows.InsertAt(dtNewRow5, 0)

                                ' Settings are written only after a fully successful login, so a
                                ' failed attempt leaves the saved configuration as it was.
                                AppConfig.SaveSettings()

                                ' The login form stays open behind the workbook because Show does
                                ' not block.
                                Dim frmWorkbook As New frmWorkbook()
                                frmWorkbook.Show()
                            Else
                                ' dtAuth came back with no rows.
                                Label5.Text = m_sLanguageLoginNotAssociatedToLocation
                                GoTo Exit_Click
                            End If
                        Else
                            Label5.Text = m_sLanguageLoginNotAssociatedToLocation
                            GoTo Exit_Click
                        End If
                    Else
                        ' Server-side device registration error, shown verbatim.
                        MsgBox(errorMessage2)
                        GoTo Exit_Click
                    End If
                Else
                    'Invalid username or password
                    Label5.Text = m_sLanguageLoginNotSuccessful
                    GoTo Exit_Click
                End If


            End If

        Catch ex As Exception

            ' Exact English text comparison: these four connection failures get the
            ' connection-check prompt, while any other message, including localised or differently
            ' worded ones, falls to the generic error box.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then

                Dim iResponse As MsgBoxResult
                Dim intNewStyle As Integer
                ' The second button is the default, so pressing Enter on the prompt answers No.
                intNewStyle = MsgBoxStyle.YesNo + _
                MsgBoxStyle.Critical + _
                MsgBoxStyle.DefaultButton2 + _
                MsgBoxStyle.Question

                ' m_sLanguageCheckInternet follows the current language; the caption is a fixed
                ' string.
                iResponse = MsgBox(m_sLanguageCheckInternet, intNewStyle, "WAVE reusables")

                ' Yes opens frmSystemCheck non-modally; the login form stays where it was.
                If iResponse = MsgBoxResult.Yes Then
                    Dim frm As New frmSystemCheck
                    frm.Show()
                End If
            Else
                ' Anything not matched above, such as a missing column or a DBNull flag, is shown
                ' with its raw message.
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAVE reusables")
            End If

            ' Every caught exception is logged, whichever box was shown.
            ErrorLog("frmLogin_Button1_Click", ex.Message)

        End Try

' Common exit for every path, including the success path and the Catch.
Exit_Click:
        ' Resets the wait cursor set at the start.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Sets up language, connectivity watching, device identity, per-device file paths and stored
    ''' settings; if the manufacturer is not recognised it stops early and leaves m_strDeviceSupport
    ''' empty, which btnLogin_Click then refuses.
    ''' </summary>
    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'Check current language on configuration file
            ChangeLanguage(m_sLanguage)


            ' Watches the system property cast from 120; every change re-runs CheckWLANStatus.
            m_State = New SystemState(CType(120, SystemProperty))
            AddHandler m_State.Changed, AddressOf m_State_Changed

            ' Watches the system property cast from 3; it drives the same CheckWLANStatus as the
            ' first watcher.
            m_ActiveSyncState = New SystemState(CType(3, SystemProperty))
            AddHandler m_ActiveSyncState.Changed, AddressOf m_ActiveSyncState_Changed

            ' Changed fires only on later changes, so the boxes are coloured once now for the
            ' current state.
            CheckWLANStatus()

            'Check Device
            m_strCFVersionNumber = Environment.Version.ToString
            m_strAppVersionNumber = Assembly.GetExecutingAssembly().GetName().Version.Major & "." & Assembly.GetExecutingAssembly().GetName().Version.Minor

            'Check Device        
            Dim strManufacturer As New StringBuilder(256)
            ' On failure m_strManufacturer keeps its old value, and that value then decides the
            ' device branch below.
            If SystemParametersInfoString(SPI_OEMINFO, strManufacturer.Capacity, strManufacturer, 0) Then
                m_strManufacturer = strManufacturer.ToString
            End If

            ' Same buffer reused; its text is overwritten by this call when it succeeds.
            If SystemParametersInfoString(SPI_GETPLATFORMNAME, strManufacturer.Capacity, strManufacturer, 0) Then
                m_strModel = strManufacturer.ToString
            End If

            ' GetDeviceID throws on unsupported or unexpected errors, which leaves the rest of
            ' this method unrun and only logs the error.
            m_strDeviceID = GetDeviceID()

            ' Comparisons are uppercase exact matches, so a manufacturer string with any extra
            ' text falls through to the unsupported branch.
            If UCase(m_strManufacturer) = "HONEYWELL" Or UCase(m_strManufacturer) = "HHP" Then

                ' Each supported branch sets the serial number from its own source and points the
                ' same eight path globals at its own storage folder.
                m_strSerialNumber = HandHeldProducts.Embedded.Utility.UtilMethods.GetSerialNumber()
                m_strHelpFilePath = "ipsm\WAVEReusables_help.htm"
                m_strErrorLogPath = "ipsm\WAVEReusables_errorlog.txt"
                m_sConfigFilePath = "ipsm\WAVEReusables_appconfig.xml"
                m_sOfflineLog = "ipsm\WAVEReusables_offlinelog.txt"
                m_sSOTIFilePath = "ipsm\pdb.ini"
                m_sLogPath = "ipsm\WAVEReusables_scanlog.txt"
                m_sAuditLog = "ipsm\WAVEReusables_audit_log.txt"
                m_sComplianceLog = "ipsm\WAVEReusables_compliance_log.txt"

                ' Non-empty m_strDeviceSupport is what lets btnLogin_Click proceed.
                m_strDeviceSupport = "HONEYWELL"

            ElseIf UCase(m_strManufacturer) = "INTERMEC CK3" Or UCase(m_strManufacturer) = "INTERMEC TECHNOLOGIES ANDROMEDAIII CK71" Or UCase(m_strManufacturer) = "INTERMEC TECHNOLOGIES ANDROMEDAIII CK3X" Then

                ' Uses the ITCGetSerialNumber wrapper below, which returns a row of zeros on
                ' failure.
                m_strSerialNumber = GetSerialNumber()
                m_strHelpFilePath = "Flash File Store\WAVEReusables_help.htm"
                m_strErrorLogPath = "Flash File Store\WAVEReusables_errorlog.txt"
                m_sConfigFilePath = "Flash File Store\WAVEReusables_appconfig.xml"
                m_sOfflineLog = "Flash File Store\WAVEReusables_offlinelog.txt"
                m_sLogPath = "Flash File Store\WAVEReusables_scanlog.txt"
                m_sSOTIFilePath = "Flash File Store\pdb.ini"
                m_sAuditLog = "Flash File Store\WAVEReusables_audit_log.txt"
                m_sComplianceLog = "Flash File Store\WAVEReusables_compliance_log.txt"

                m_strDeviceSupport = "INTERMEC"

            ElseIf UCase(m_strManufacturer) = "MICROSOFT DEVICEEMULATOR" Then

                ' Fixed serial text for the emulator.
                m_strSerialNumber = "EMULATOR"
                m_strHelpFilePath = "Temp\WAVEReusables_help.htm"
                m_strErrorLogPath = "Temp\WAVEReusables_errorlog.txt"
                m_sConfigFilePath = "Temp\WAVEReusables_appconfig.xml"
                m_sOfflineLog = "Temp\WAVEReusables_offlinelog.txt"
                m_sSOTIFilePath = "Temp\pdb.ini"
                m_sLogPath = "Temp\WAVEReusables_scanlog.txt"
                m_sAuditLog = "Temp\WAVEReusables_audit_log.txt"
                m_sComplianceLog = "Temp\WAVEReusables_compliance_log.txt"

                m_strDeviceSupport = "MICROSOFT"

            ElseIf UCase(m_strManufacturer) = "SYMBOL MC9090G" Or UCase(m_strManufacturer) = "MOTOROLA MC9190G" Or UCase(m_strManufacturer) = "MOTOROLA MC95" Or UCase(m_strManufacturer) = "MOTOROLA MC92N0G" Then

                ' Serial number comes from the TerminalInfo ESN property of the referenced
                ' library.
                Dim tl As New Symbol.ResourceCoordination.TerminalInfo()

                m_strSerialNumber = tl.ESN
                m_strHelpFilePath = "Application\WAVEReusables_help.htm"
                m_strErrorLogPath = "Application\WAVEReusables_errorlog.txt"
                m_sConfigFilePath = "Application\WAVEReusables_appconfig.xml"
                m_sOfflineLog = "Application\WAVEReusables_offlinelog.txt"
                m_sSOTIFilePath = "Application\pdb.ini"
                m_sLogPath = "Application\WAVEReusables_scanlog.txt"
                m_sAuditLog = "Application\WAVEReusables_audit_log.txt"
                m_sComplianceLog = "Application\WAVEReusables_compliance_log.txt"

                m_strDeviceSupport = "MOTOROLA"

            Else

                ' Unsupported device: the early Exit Sub skips OS detection, the pdb.ini read,
                ' AppConfig.GetSettings and the task-bar handling.
                m_strDeviceSupport = ""
                Label5.Text = m_sLanguageDeviceNotSupported & " (" & UCase(m_strManufacturer) & ")"
                ' Leaving here keeps the login button blocked, since m_strDeviceSupport is empty.
                Exit Sub
            End If

            'OS
            ' Check if the OS is a desktop Windows system:
            If Environment.OSVersion.Platform <> System.PlatformID.WinCE Then
                ' Get the standard version information.
                m_strOS = "Desktop Windows " & Environment.OSVersion.Version.Major.ToString & "." & Environment.OSVersion.Version.Minor.ToString & "." & Environment.OSVersion.Version.Build.ToString
            ElseIf Environment.OSVersion.Platform = System.PlatformID.WinCE Then
                ' E.g. OS version 5.2.1235 gives "Windows CE 5.2.1235".
                m_strOS = "Windows CE " & Environment.OSVersion.Version.Major.ToString & "." & Environment.OSVersion.Version.Minor.ToString & "." & Environment.OSVersion.Version.Build.ToString
            End If

            ' The label gets the short major.minor text before the next line rewrites the
            ' variable.
            Label3.Text = "Version " & m_strAppVersionNumber & " Copyright © 2016" & vbLf & "Northbay Systems, all rights reserved"
            ' From here on m_strAppVersionNumber is "<assembly name> 2.5" style, and that longer
            ' form is what DeviceSaveInfo sends.
            m_strAppVersionNumber = Assembly.GetExecutingAssembly.GetName.Name & " " & m_strAppVersionNumber

            'Get device name from SOTI file
            If System.IO.File.Exists(m_sSOTIFilePath) Then

                ' The path was chosen by the device branch above; if the file is missing,
                ' m_strDeviceName keeps whatever it held.
                Using sReader As New StreamReader(m_sSOTIFilePath) 'reads SOTI device file
                Dim strLine As String

                ' Peek returns -1 at end of stream, so every line is read.
                Do While sReader.Peek <> -1 'read entire file

                    ' Lines are matched as read, without trimming.
                    strLine = sReader.ReadLine() 'get a line
                    ' Case-sensitive prefix; if several lines match, the last one wins.
                    If strLine.StartsWith("DeviceName=") Then 'found device name key

                        ' "DeviceName=" is 11 characters, so "DeviceName=Scanner7" gives
                        ' "Scanner7".
                        m_strDeviceName = strLine.Substring(11, strLine.Length - 11)

                    End If
                Loop
                End Using
            End If

            CheckBox2.Visible = False

            'Get settings from xml configuration file
            AppConfig.GetSettings()

            ' For numeric globals Nothing equals 0, so a stored 0 is replaced by the default as
            ' well as a missing value.
            If m_lBeepVolume = Nothing Then
                m_lBeepVolume = 2
            End If

            If m_lBeepFrequency = Nothing Then
                m_lBeepFrequency = 1500
            End If

            If m_lBeepDuration = Nothing Then
                m_lBeepDuration = 500
            End If


            ' Pre-fills the access ID with the value held after GetSettings; btnLogin_Click writes
            ' the typed value back before SaveSettings.
            txtAccessID.Text = m_strAccessID
            txtUsername.Focus()

            ' gboolLocked decides which way EnableTaskBar is called each time the form loads;
            ' btnCancel_Click reverses it on exit.
            If gboolLocked = True Then
                EnableTaskBar(False)
            Else
                EnableTaskBar(True)
            End If

        Catch ex As Exception
            ' Any failure in Load is only logged, so the form still appears with whatever was set
            ' before the error.
            ErrorLog("frmLogin_Load", ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Change language
    ''' </summary>
    Private Sub miEnglishLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miEnglishLanguage.Click
        ' Each language handler clears the other four checks, checks its own item, applies the
        ' strings, then records the choice in m_sLanguage.
        miSpanishLanguage.Checked = False
        miGermanLanguage.Checked = False
        miFrenchLanguage.Checked = False
        miPortugueseLanguage.Checked = False

        miEnglishLanguage.Checked = True
        ChangeLanguage("English")
        m_sLanguage = "English"
        
    End Sub

    ''' <summary>
    ''' Same pattern as the English handler.
    ''' </summary>
    Private Sub miSpanishLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSpanishLanguage.Click

        miEnglishLanguage.Checked = False
        miGermanLanguage.Checked = False
        miSpanishLanguage.Checked = True
        miFrenchLanguage.Checked = False
        miPortugueseLanguage.Checked = False

        ChangeLanguage("Spanish")
        m_sLanguage = "Spanish"

    End Sub

    ''' <summary>
    ''' Change language
    ''' </summary>
    Private Sub miGermanLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miGermanLanguage.Click
        ' Same pattern as the English handler.
        miEnglishLanguage.Checked = False
        miSpanishLanguage.Checked = False
        miFrenchLanguage.Checked = False
        miPortugueseLanguage.Checked = False
        miGermanLanguage.Checked = True
        ChangeLanguage("German")
        m_sLanguage = "German"
    End Sub

    ''' <summary>
    ''' Same pattern as the English handler.
    ''' </summary>
    Private Sub miFrenchLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFrenchLanguage.Click
        miEnglishLanguage.Checked = False
        miSpanishLanguage.Checked = False
        miGermanLanguage.Checked = False
        miPortugueseLanguage.Checked = False
        miFrenchLanguage.Checked = True
        ChangeLanguage("French")
        m_sLanguage = "French"
    End Sub

    ''' <summary>
    ''' Same pattern as the English handler.
    ''' </summary>
    Private Sub miPortugueseLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPortugueseLanguage.Click
        miEnglishLanguage.Checked = False
        miSpanishLanguage.Checked = False
        miFrenchLanguage.Checked = False
        miGermanLanguage.Checked = False
        miPortugueseLanguage.Checked = True
        ChangeLanguage("Portuguese")
        m_sLanguage = "Portuguese"
    End Sub

    ''' <summary>
    ''' Sets this form's captions and the shared m_sLanguage* message globals that this form and
    ''' others display; an unmatched name changes nothing, so the previous texts stay.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)

        Try

            'English default
            If sLanguage = "English" Then

                ' Only these visible labels, buttons and menu items are translated here;
                ' everything else on screen keeps its designer text.
                Label2.Text = "Username:"
                Label1.Text = "Password:"
                Label4.Text = "Access ID:"

                btnLogin.Text = "Login"
                btnCancel.Text = "Cancel"

                miLanguages.Text = "Languages"
                miHelp.Text = "Help"
                miInternetCheck.Text = "Internet Connection Check"
                miSettings.Text = "Settings"
                miSound.Text = "Sound Check"

                ' From here down every branch assigns the same set of shared message strings, so
                ' any new message must be added to all five branches.
                m_sLanguageError = "ERROR"
                m_sLanguageWarning = "WARNING"
                m_sLanguageCheckInternet = "Do you want to check your internet connection?"
                m_sLanguageNoRecordsUpload = "No records to be uploaded"
                m_sLanguageExistApplication = "Are you sure that you want to exit the application?"
                m_sLanguageDeviceNotSupported = "This device is not supported. Please contact your software provider."
                m_sLanguageYes = "Yes"
                m_sLanguageNo = "No"
                m_sLanguageEnterQuantity = "Please enter the quantity"
                m_sLanguageCannotSaveToOfflineMode = "Could not save the transaction to the offline file"
                m_sLanguageIsRequiredField = " is required field"
                m_sLanguageScannerFailure = "Scanner failure"
                m_sLanguageShipmentMustBeScannedFirst = "Shipment number is required and must be scanned first."
                m_sLanguageLoginNotAssociatedToLocation = "Your login is not associated to a location. Please contact your adminstrator."
                m_sLanguageLoginNotSuccessful = "Your login attempt was not successful. Please try again."

            ElseIf sLanguage = "Spanish" Then

                ' Spanish set; same members as the English branch.
                Label2.Text = "Nombre de usuario:"
                Label1.Text = "Contraseña:"
                Label4.Text = "Identificación de acceso:"

                btnLogin.Text = "Conexión"
                btnCancel.Text = "Cancelar"

                miLanguages.Text = "Idiomas"
                miHelp.Text = "Ayuda"
                miInternetCheck.Text = "Comprobación de la conexión a Internet"
                miSettings.Text = "Ajustes"
                miSound.Text = "Prueba de sonido"

                m_sLanguageError = "ERROR"
                m_sLanguageWarning = "AVISO"
                m_sLanguageCheckInternet = "¿Quieres comprobar la conexión a Internet?"
                m_sLanguageNoRecordsUpload = "No hay registros que pueden cargar"
                m_sLanguageExistApplication = "¿Está seguro de que desea salir de la aplicación?"
                m_sLanguageDeviceNotSupported = "Este dispositivo no es compatible. Por favor, póngase en contacto con su proveedor de software."
                m_sLanguageYes = "Sí"
                m_sLanguageNo = "No"
                m_sLanguageEnterQuantity = "Por favor, introduzca la cantidad"
                m_sLanguageCannotSaveToOfflineMode = "No se pudo guardar la transacción al archivo sin conexión."
                m_sLanguageIsRequiredField = " se requiere el artículo"
                m_sLanguageScannerFailure = "Estropear el escáner"
                m_sLanguageShipmentMustBeScannedFirst = "Número de envío es requried y debe ser escaneada en primer lugar."
                m_sLanguageLoginNotAssociatedToLocation = "Su nombre de usuario no está asociado a una ubicación . Por favor, póngase en contacto con su afministrator."
                m_sLanguageLoginNotSuccessful = "Su intento de acceso no tuvo éxito . Por favor, inténtelo de nuevo."


            ElseIf sLanguage = "German" Then

                ' German set; same members as the English branch.
                Label2.Text = "Benutzername:"
                Label1.Text = "Passwort:"
                Label4.Text = "Zugangskennung:"

                btnLogin.Text = "Anmeldung"
                btnCancel.Text = "Stornieren"

                miLanguages.Text = "Sprachen"
                miHelp.Text = "Hilfe"
                miInternetCheck.Text = "Internet Verbindungskontrolle"
                ' This caption is left as "Settings" in the German set.
                miSettings.Text = "Settings"
                miSound.Text = "Soundcheck"

                m_sLanguageError = "FEHLER"
                m_sLanguageWarning = "WARNUNG"
                m_sLanguageCheckInternet = "Wollen Sie Ihre Internet-Verbindung zu überprüfen?"
                m_sLanguageNoRecordsUpload = "Keine Datensätze hochladen"
                m_sLanguageExistApplication = "Sind Sie sicher, dass Sie die Software zu beenden möchten?"
                m_sLanguageDeviceNotSupported = "Dieses Gerät seine nicht unterstützt. Bitte kontaktieren Sie Ihren Software-Anbieter."
                m_sLanguageYes = "Ja"
                m_sLanguageNo = "Nein"
                m_sLanguageEnterQuantity = "Bitte geben Sie die Menge"
                m_sLanguageCannotSaveToOfflineMode = "Konnte die Transaktion in die Offline- Datei zu speichern."
                m_sLanguageIsRequiredField = " ist erforderlich"
                m_sLanguageScannerFailure = "Scannerfehler"
                m_sLanguageShipmentMustBeScannedFirst = "Lieferungsnummer ist erforderlich und muss zuerst gescannt werden"
                m_sLanguageLoginNotAssociatedToLocation = "Ihr Login ist nicht an einem Ort verbunden. Bitte kontaktieren Sie Ihren Administrator."
                m_sLanguageLoginNotSuccessful = "Ihr Login-Versuch war nicht erfolgreich. Bitte versuche es erneut."

            ElseIf sLanguage = "French" Then

                ' French set; same members as the English branch.
                Label2.Text = "Nom d'utilisateur:"
                Label1.Text = "Mot de passe:"
                Label4.Text = "Identification d'accès:"

                btnLogin.Text = "Entrer"
                btnCancel.Text = "Annuler"

                miLanguages.Text = "Langues"
                miHelp.Text = "Aide"
                miInternetCheck.Text = "Internet chèque de connexion"
                miSettings.Text = "Paramètres"
                miSound.Text = "Chèque de son"
                

                m_sLanguageError = "ERREUR"
                m_sLanguageWarning = "ALERTE"
                m_sLanguageCheckInternet = "Voulez-vous pour vérifier votre connexion Internet?"
                m_sLanguageNoRecordsUpload = "No records à télécharger"
                m_sLanguageExistApplication = "Êtes-vous sûr de vouloir quitter l'application?"
                m_sLanguageDeviceNotSupported = "Ce dispositif n'est pas pris en charge . S'il vous plaît contactez votre fournisseur de logiciel."
                m_sLanguageYes = "Oui"
                m_sLanguageNo = "Non"
                m_sLanguageEnterQuantity = "S'il vous plaît entrer la quantité"
                m_sLanguageCannotSaveToOfflineMode = "Impossible d'enregistrer la transaction dans le fichier hors ligne."
                m_sLanguageIsRequiredField = " est un article requis"
                m_sLanguageScannerFailure = "Échec du scanner"
                m_sLanguageShipmentMustBeScannedFirst = "Numéro d' envoi est nécessaire et doit être entré en premier."
                m_sLanguageLoginNotAssociatedToLocation = "Votre identifiant est pas associé à un emplacement. S'il vous plaît contactez votre administrateur."
                m_sLanguageLoginNotSuccessful = "Votre tentative de connexion n'a pas réussi. Veuillez réessayer."

            ElseIf sLanguage = "Portuguese" Then

                ' Portuguese set; same members as the English branch.
                Label2.Text = "Nome de usuário:"
                Label1.Text = "Senha:"
                Label4.Text = "Identificação de acesso:"

                btnLogin.Text = "Entrar"
                btnCancel.Text = "Cancelar"

                miLanguages.Text = "Idiomas"
                miHelp.Text = "Socorro"
                miInternetCheck.Text = "Verificação de conexão com a Internet"
                miSettings.Text = "Configuraçoes"
                miSound.Text = "Checagem de som"
                m_sLanguageError = "ERRO"
                m_sLanguageWarning = "AVISO"
                m_sLanguageCheckInternet = "Você quer verificar a sua conexão com a internet?"
                m_sLanguageNoRecordsUpload = "Não há registros para carregar"
                m_sLanguageExistApplication = "Tem certeza de que deseja sair do aplicativo?"
                m_sLanguageDeviceNotSupported = "Este dispositivo não é suportado. Entre em contato com seu fornecedor de software."
                m_sLanguageYes = "Sim"
                m_sLanguageNo = "Não"
                m_sLanguageEnterQuantity = "Por favor, indique a quantidade"
                m_sLanguageCannotSaveToOfflineMode = "Não foi possível salvar a transação para o arquivo offline."
                m_sLanguageIsRequiredField = " item é obrigatório"
                m_sLanguageScannerFailure = "Falha do scanner"
                m_sLanguageShipmentMustBeScannedFirst = "Número de embarque é necessária e deve ser digitalizada primeiro"
                m_sLanguageLoginNotAssociatedToLocation = "Seu login não está associada a uma localização. Entre em contato com o administrador."
                m_sLanguageLoginNotSuccessful = "Sua tentativa de login não foi bem sucedida. Por favor, tente novamente."

            End If

        Catch ex As Exception
            ' Errors are only logged; labels already assigned before the failure keep their new
            ' text.
            ErrorLog("frmLogin_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Check the state of the WLAN event listener
    ''' </summary>
    ''' <param name="Sender">The object that raised the event</param>
    ''' <param name="Args">Arguments for the event</param>
    Private Sub m_State_Changed(ByVal Sender As Object, ByVal Args As ChangeEventArgs)
        ' Ignores Args and re-reads both properties, so either watcher gives the same full
        ' re-check.
        CheckWLANStatus()
    End Sub

    ''' <summary>
    ''' Check the state of the ActiveSync event listener
    ''' </summary>
    ''' <param name="Sender">The object that raised the event</param>
    ''' <param name="Args">Arguments for the event</param>
    Private Sub m_ActiveSyncState_Changed(ByVal Sender As Object, ByVal Args As ChangeEventArgs)
        ' Same full re-check as the other watcher.
        CheckWLANStatus()
    End Sub

    ''' <summary>
    ''' Reads both system properties and sets the text box colours plus the m_bWifi, m_bCradle and
    ''' m_bOnline globals; the first reading takes priority over the second.
    ''' </summary>
    Private Sub CheckWLANStatus()
        Try
            Dim iWIFIState As Integer
            Dim iCradleState As Integer


            ' Read fresh each time rather than taken from the event arguments.
            iWIFIState = CType(SystemState.GetValue(CType(120, SystemProperty)), Int32)

            'Check for Network connectivity
            iCradleState = CType(SystemState.GetValue(CType(3, SystemProperty)), Int32)

            'WAN and LAN, plugged into dock with WAN connection, etc.
            If iWIFIState >= 1 Then

                ' Green boxes show the user that a login can reach the server.
                txtUsername.BackColor = Color.LimeGreen
                txtPassword.BackColor = Color.LimeGreen
                txtAccessID.BackColor = Color.LimeGreen

                ' Exactly one of m_bWifi and m_bCradle is True while online; both are False when
                ' offline.
                m_bWifi = True
                m_bCradle = False
                m_bOnline = True

            ElseIf iCradleState = 1 Then

                txtUsername.BackColor = Color.LimeGreen
                txtPassword.BackColor = Color.LimeGreen
                txtAccessID.BackColor = Color.LimeGreen

                m_bWifi = False
                m_bCradle = True
                m_bOnline = True

            Else

                ' Red boxes mark the offline state; login is still allowed and would fail in
                ' btnLogin_Click's Catch.
                txtUsername.BackColor = Color.Crimson
                txtPassword.BackColor = Color.Crimson
                txtAccessID.BackColor = Color.Crimson
                m_bWifi = False
                m_bCradle = False
                m_bOnline = False

            End If

        Catch ex As Exception
            ' On error the colours and flags keep their previous values.
            ErrorLog("frmLogin_CheckWLANStatus", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the kernel for the device ID block, growing the buffer until the call succeeds, then
    ''' hex-encodes its two ID fields into "PRESET-PLATFORM" form; throws NotSupportedException or
    ''' Win32Exception instead of returning on failure.
    ''' </summary>
    Private Shared Function GetDeviceID() As String
        ' 20 bytes of data that may or may not contain the serial 
        ' and device ids in a string format
        Dim dev_info As Byte()
        ' Flag used to indicate if the API call worked
        Dim rc As Boolean = False
        ' Size of array we allocated (holds magic numbers)
        Dim cbSize As Int32

        ' Allocate space
        ReDim dev_info(19)
        ' and put 20 into the magic number (cbSize)
        cbSize = dev_info.Length
        ' The first four bytes hold the buffer size as a little-endian Int32, e.g. 20 becomes 14
        ' 00 00 00.
        BitConverter.GetBytes(cbSize).CopyTo(dev_info, 0)

        ' Will hold # of bytes returned from the API call
        Dim bytesReturned As Integer = 0

        ' The loop ends only on success or a thrown exception.
        While Not rc ' Keep going till success or error
            ' No input buffer is needed; dev_info is both the size header and the output.
            rc = KernelIoControl(IOCTL_HAL_GET_DEVICEID, _
            IntPtr.Zero, 0, dev_info, cbSize, bytesReturned)

            If Not rc Then
                Dim lastError As Integer = Marshal.GetLastWin32Error()
                Select Case lastError
                    Case ERROR_NOT_SUPPORTED
                        ' Devices without this query end here, and frmLogin_Load's Catch logs it.
                        Throw New NotSupportedException( _
                        "IOCTL_HAL_GET_DEVICEID is not supported on this device", _
                        New Win32Exception(lastError))
                        ' Insufficient buffer - increase size based on output
                    Case ERROR_INSUFFICIENT_BUFFER
                        ' Update cbSize based on what the API call returned (first element
                        ' of array).
                        cbSize = BitConverter.ToInt32(dev_info, 0)
                        ' Reallocate the array and update the magic number
                        ReDim dev_info(cbSize)
                        ' The new size is written back into the header so the next call sees the
                        ' same value as cbSize.
                        BitConverter.GetBytes(cbSize).CopyTo(dev_info, 0)
                    Case Else
                        ' Unexpected error
                        Throw New Win32Exception(lastError, "Unexpected error")
                End Select
            End If
        End While

        ' If we got this far, the API call worked and returned valid information
        Dim dwPresetIDOffset As Int32 = BitConverter.ToInt32(dev_info, 4)
        Dim dwPresetIDSize As Int32 = BitConverter.ToInt32(dev_info, 8)
        Dim dwPlatformIDOffset As Int32 = BitConverter.ToInt32(dev_info, 12)
        Dim dwPlatformIDSize As Int32 = BitConverter.ToInt32(dev_info, 16)

        ' Store all this data in a string
        Dim bldr As New StringBuilder
        ' Each byte becomes two uppercase hex digits; e.g. offset 20, size 4 over bytes 0A 1B 2C
        ' 3D gives "0A1B2C3D".
        For idx As Integer = dwPresetIDOffset To dwPresetIDOffset + dwPresetIDSize - 1
            bldr.Append(String.Format("{0:X2}", dev_info(idx)))
        Next

        ' Separator between the two parts, e.g. platform bytes 01 FF then give "0A1B2C3D-01FF".
        bldr.Append("-")

        ' A size of 0 makes this loop run zero times, leaving that side of the dash empty.
        For idx As Integer = dwPlatformIDOffset To dwPlatformIDOffset + dwPlatformIDSize - 1
            bldr.Append(String.Format("{0:X2}", dev_info(idx)))
        Next

        ' Stored in m_strDeviceID and sent to DeviceSaveInfo.
        Return bldr.ToString
    End Function

    ''' <summary>
    ''' Native serial-number call used only by the second manufacturer branch in frmLogin_Load.
    ''' </summary>
    <DllImport("itc50.dll", EntryPoint:="ITCGetSerialNumber")> _
    Private Shared Function ITCGetSerialNumber(ByVal buffer As StringBuilder, ByVal bufferSize As Integer) As Integer
    End Function

    ''' <summary>
    ''' Get serial number
    ''' </summary>
    Public Function GetSerialNumber() As String
        ' Capacity 12 is also passed as the buffer size, so the native call writes at most that
        ' many characters.
        Dim sb As New StringBuilder(12)
        ' Zero or a positive return is treated as success.
        If ITCGetSerialNumber(sb, sb.Capacity) >= 0 Then
            Return sb.ToString()
        Else
            ' Fixed fallback of eleven zeros, so callers always get a string.
            Return "00000000000"  ' couldn't get serial number
        End If
    End Function

    ''' <summary>
    ''' Show Help
    ''' </summary>
    Private Sub miSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSettings.Click
        ' This menu item opens frmHelp, non-modally.
        Dim frmHelp As New frmHelp()
        frmHelp.Show()
    End Sub

    Private Sub miInternetCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miInternetCheck.Click
        ' Same form as the Yes answer in btnLogin_Click's connection prompt.
        Dim frmSystemCheck As New frmSystemCheck()
        frmSystemCheck.Show()
    End Sub

    Private Sub miSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSound.Click

        ' Non-modal, so the login form stays usable behind it.
        Dim frmSound As New frmSound()
        frmSound.Show()

    End Sub

    ''' <summary>
    ''' Keyboard shortcuts that reuse the button handlers, so their checks and prompts run
    ''' unchanged.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Enter runs the full login flow, including validation messages and server calls.
            btnLogin_Click(Me, EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape shows the same exit confirmation as the Cancel button.
            btnCancel_Click(Me, EventArgs.Empty)
        End If
    End Sub

End Class
