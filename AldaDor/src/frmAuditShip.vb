' Runs a shipment audit on a handheld scanner form: a first scan (or any scan prefixed "BOL")
' picks the shipment, later scans are sent as RTI barcodes for that shipment, and a Complete menu
' closes the audit. Scans from three device families (selected by m_strDeviceSupport) all go
' through ExecuteScan, which cleans the text and can auto-submit. btnSubmit_Click and
' miComplete_Click either write an offline log or call the live or test web service, then refresh
' three list views from the same service. m_lShipmentID is the shared state: 0 means no shipment
' is open, and every service call sends its current value.
Imports System
Imports System.Text.RegularExpressions
Imports Intermec.DataCollection
Imports Symbol.Barcode
Imports System.Net

Public Class frmAuditShip
    ''' <summary>
    ''' Raises Scan for the Honeywell path; the Scan handler below passes the data to ExecuteScan.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner()
    ''' <summary>
    ''' Kept in a field so ReaderForm_Activated can hand the same Motorola read callback back to
    ''' Scanning whenever the form is activated again.
    ''' </summary>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only in the Intermec branch of the Load handler; the Closing handler disposes it
    ''' only when it was created.
    ''' </summary>
    Friend WithEvents bcr As BarcodeReader
    ''' <summary>
    ''' Zero means no shipment is open, so the next submitted barcode is taken as the shipment
    ''' number instead of an RTI barcode. It is reset to 0 only by a successful Complete.
    ''' </summary>
    Private m_lShipmentID As Integer = 0

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            Cursor.Current = Cursors.WaitCursor

            btnSubmit.BackColor = Color.Transparent
            Dim strErr As String = ""

            ' The Honeywell and Motorola readers are stopped while the submit runs so a new scan
            ' cannot re-enter this method; the Finally block restarts them. The Intermec reader is
            ' not paused here.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' Finds the BOL prefix
            If txtBarcodeNbr.Text.StartsWith("BOL") Then
                ' A "BOL" scan always opens that shipment, even when one is already open. For
                ' example "BOL12345" becomes "12345" and shipment 12345. If the remainder is not a
                ' whole number, CInt throws and the Catch block shows the exception message.
                txtBarcodeNbr.Text = txtBarcodeNbr.Text.Remove(0, 3)
                m_lShipmentID = CInt(txtBarcodeNbr.Text)
                Me.Text = "Shipment# " + m_lShipmentID.ToString
                GetSummaryItems()
                GetDetailsItems()
                GetExceptionItems()

                ' Exit Sub inside Try still runs the Finally block, so the scanner restarts and
                ' the text box is cleared after a shipment is opened.
                Exit Sub
            End If

            ' With no shipment open, the scanned value is taken as the shipment number whatever
            ' its prefix, and no barcode is logged or sent for it.
            If m_lShipmentID = 0 Then
                m_lShipmentID = CInt(txtBarcodeNbr.Text)
                Me.Text = "Shipment# " + m_lShipmentID.ToString
                GetSummaryItems()
                GetDetailsItems()
                GetExceptionItems()

                Exit Sub
            End If

            If m_lShipmentID = 0 Then
                MessageBox.Show("Shipment number is required and must be scanned first.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' Log to local DB
            AppXML.SaveLog("AUDITSHIP", m_strAccessID, m_lShipmentID, txtBarcodeNbr.Text, _
                            "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0L, 0L, "", 0L)

            '' Saves the Offline LOG
            If m_bWorkOffline = True Then
                ' In offline mode nothing goes to the server; the only failure recorded is
                ' SaveOfflineLog returning False, which sets the localized error text.
                If AppXML.SaveOfflineLog("AUDITSHIP", m_strAccessID, m_lShipmentID, txtBarcodeNbr.Text, _
                                "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0L, 0L, "", 0L) = True Then

                    strErr = ""
                Else
                    strErr = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                ' The test and live services are different proxy classes with the same method, so
                ' gboolTestMode picks which endpoint receives the barcode. The service reports its
                ' failure through strErr, which is checked afterwards.
                If gboolTestMode Then
                    'Call web service
                    Dim wsAuditship As New DRASADEX_DEV.ReusablesWS
                    ' If we are behind a proxy set the proxy credentials to the default
                    If m_bUseProxy = True Then
                        ' The second WebProxy argument makes local addresses bypass the proxy, and
                        ' the device's default network credentials are passed on to it.
                        Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = CredentialCache.DefaultCredentials
                        wsAuditship.Proxy = myProxy
                    End If
                    wsAuditship.ShipmentAuditAddBarcode(m_strAccessID, m_lLocationID, m_lShipmentID, txtBarcodeNbr.Text, m_lDeviceID, strErr, "ShipmentAuditAddBarcode_Scanner", "AuditShip_Scanner", m_strUsername)
                Else
                    'Call web service
                    Dim wsAuditship As New DRASADEX.ReusablesWS
                    ' If we are behind a proxy set the proxy credentials to the default
                    If m_bUseProxy = True Then
                        Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = CredentialCache.DefaultCredentials
                        wsAuditship.Proxy = myProxy
                    End If
                    wsAuditship.ShipmentAuditAddBarcode(m_strAccessID, m_lLocationID, m_lShipmentID, txtBarcodeNbr.Text, m_lDeviceID, strErr, "ShipmentAuditAddBarcode_Scanner", "AuditShip_Scanner", m_strUsername)
                End If
            End If


            ' An empty strErr means success. The button colour shows the outcome: gold when the
            ' barcode was only queued offline, lime green when the server accepted it, crimson on
            ' any failure.
            If strErr = "" Then

                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If

                ' The lists are refreshed only online, because offline there is no server to read
                ' the updated audit from.
                If m_bWorkOffline = False Then
                    Call GetSummaryItems()
                    Call GetDetailsItems()
                    Call GetExceptionItems()
                End If

                ' With Text holding a number, VB converts the string to a number before adding, so
                ' "4" becomes 5. The counter counts accepted barcodes since the last reset.
                btnCounter.Text = btnCounter.Text + 1

                If m_strDeviceSupport = "HONEYWELL" Then
                    ' Beep argument 0 is the success tone in every branch. The failure branch
                    ' below passes 3 for Honeywell and Motorola but 2 for Intermec.
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If
            Else
                btnSubmit.BackColor = Color.Crimson
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If
                MessageBox.Show(strErr, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        Catch exp As Exception
            btnSubmit.BackColor = Color.Crimson

            ' Network failures are recognised only by these exact English exception messages. A
            ' match offers the system check form, with No as the default button; any other
            ' exception is shown as is.
            If (exp.Message = "Unable to read data from the transport connection." Or _
            exp.Message = "Unable to connect to the remote server" Or _
            exp.Message = "The remote name could not be resolved" Or _
            exp.Message = "Could not establish connection to network.") Then
                Dim vbsResult As Object
                Dim vbsStyle As Object = vbExclamation + vbYesNo + vbDefaultButton2
                vbsResult = MsgBox(m_sLanguageCheckInternet, vbsStyle, "WAVE reusables")
                If vbsResult = vbYes Then

                    Dim nextForm As New frmSystemCheck
                    nextForm.Show()
                End If
            Else
                MsgBox(exp.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If

            ' Every exception is written to the error log, whether it was a network failure or
            ' not.
            Call AppXML.ErrorLog("frmAuditShip_btnSubmit_Click", exp.Message)
        Finally
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If

            ' Runs on every exit path, so the field is always empty and focused for the next scan.
            txtBarcodeNbr.Text = ""
            txtBarcodeNbr.Focus()
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miExit.Click

        Me.Close()

    End Sub


    ''' <summary>
    ''' Completes the open audit on the server, or queues the completion offline, then resets the
    ''' form for a new shipment. Only the offline path writes a log entry here.
    ''' </summary>
    Private Sub miComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miComplete.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = Color.Transparent

            Dim strErr As String = ""

            ' Completing needs an open shipment. This menu item is also disabled until the summary
            ' list enables it.
            If m_lShipmentID = 0 Then
                MessageBox.Show("Shipping number is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' Saves the Offline LOG
            If m_bWorkOffline = True Then
                ' The empty barcode argument and the "AUDITSHIPCOMPLETE" type separate this
                ' offline entry from the per-barcode "AUDITSHIP" entries.
                If AppXML.SaveOfflineLog("AUDITSHIPCOMPLETE", m_strAccessID, m_lShipmentID, "", _
                                "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0L, 0L, "", 0L) = True Then

                    strErr = ""
                Else
                    strErr = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                If gboolTestMode Then
                    'Call web service
                    Dim wsAuditship As New DRASADEX_DEV.ReusablesWS
                    ' If we are behind a proxy set the proxy credentials to the default
                    If m_bUseProxy = True Then
                        Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = CredentialCache.DefaultCredentials
                        wsAuditship.Proxy = myProxy
                    End If
                    wsAuditship.ShipmentAuditComplete(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "ShipmentAuditComplete_Scanner", "AuditShip_Scanner", m_strUsername)
                Else
                    'Call web service
                    Dim wsAuditship As New DRASADEX.ReusablesWS
                    ' If we are behind a proxy set the proxy credentials to the default
                    If m_bUseProxy = True Then
                        Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = CredentialCache.DefaultCredentials
                        wsAuditship.Proxy = myProxy
                    End If
                    wsAuditship.ShipmentAuditComplete(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "ShipmentAuditComplete_Scanner", "AuditShip_Scanner", m_strUsername)
                End If
            End If

            ' If Error is blank, then write beep and Clear all field.
            If strErr = "" Then
                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If

                ' When online, the lists are refreshed while m_lShipmentID still holds the completed shipment.
                ' They are not cleared after the reset below.
                If m_bWorkOffline = False Then
                    Call GetSummaryItems()
                    Call GetDetailsItems()
                    Call GetExceptionItems()
                End If

                ' The reset puts the form back into the state where the next scan is taken as a
                ' shipment number: the counter is zeroed, m_lShipmentID is set to 0 and Complete
                ' is disabled until a later summary enables it again.
                Me.Text = "New Audit Shipment"
                btnCounter.Text = 0
                m_lShipmentID = 0
                miComplete.Enabled = False

                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()

                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                End If
            Else
                ' Here the error message is shown before the failure beep, and the scanner is not
                ' paused or restarted in this method.
                btnSubmit.BackColor = Color.Crimson

                MessageBox.Show(strErr, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                End If

            End If

        Catch exp As Exception
            btnSubmit.BackColor = Color.Crimson
            If (exp.Message = "Unable to read data from the transport connection." Or _
            exp.Message = "Unable to connect to the remote server" Or _
            exp.Message = "The remote name could not be resolved" Or _
            exp.Message = "Could not establish connection to network.") Then
                Dim vbsResult As Object
                Dim vbsStyle As Object = vbExclamation + vbYesNo + vbDefaultButton2
                vbsResult = MsgBox(m_sLanguageCheckInternet, vbsStyle, "WAVE reusables")
                If vbsResult = vbYes Then

                    Dim nextForm As New frmSystemCheck
                    nextForm.Show()
                End If
            Else
                MsgBox(exp.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If

            Call AppXML.ErrorLog("frmAuditShip_miComplete_Click", exp.Message)
        Finally

            Cursor.Current = Cursors.Default
        End Try


    End Sub
    ''' <summary>
    ''' Unrecognised language names leave the designer's captions unchanged. The form title set here
    ''' is replaced by "Shipment# n" once a shipment is opened.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "New Audit"
                btnSubmit.Text = "SUBMIT"
                miExit.Text = "Exit"
                miComplete.Text = "Complete"

                ' Tab pages are not numbered in display order: TabPage3 holds the summary,
                ' TabPage1 the details, TabPage2 the exceptions.
                TabPage3.Text = "Summary"
                TabPage1.Text = "Details"
                TabPage2.Text = "Exceptions"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Nueva auditoría"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Salida"
                miComplete.Text = "Completar"

                TabPage3.Text = "Resumen"
                TabPage1.Text = "Detalles"
                TabPage2.Text = "Excepciones"
            ElseIf sLanguage = "German" Then
                Me.Text = "Neue Prüfung"
                btnSubmit.Text = "EINREICHEN"
                miExit.Text = "Ausgang"
                miComplete.Text = "Komplett"

                TabPage3.Text = "Zusammenfassung"
                TabPage1.Text = "Einzelheiten"
                TabPage2.Text = "Ausnahmen"
            ElseIf sLanguage = "French" Then
                Me.Text = "Nouvelle vérification"
                btnSubmit.Text = "ENVOYER"
                miExit.Text = "Sortie"
                miComplete.Text = "Compléter"

                TabPage3.Text = "Résumé"
                TabPage1.Text = "Détails"
                TabPage2.Text = "Exceptions"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Nova auditoria"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Saída"
                miComplete.Text = "Completo"

                TabPage3.Text = "Resumo"
                TabPage1.Text = "Detalhes"
                TabPage2.Text = "Exceções"
            End If
        Catch exp As Exception
            Call AppXML.ErrorLog("frmAuditShip_ChangeLanguage", exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets each device's reader running and registers its path into ExecuteScan. Only the device
    ''' named in m_strDeviceSupport is set up, so a value matching none of the branches leaves only
    ''' typed input and the Enter key.
    ''' </summary>
    Private Sub frmAuditShip_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            btnCounter.Text = 0
            miComplete.Enabled = False

            Call ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                ' The notify objects are set up before the scanner is switched on. A False result
                ' from TurnOnScanner is reported to the user, but the form stays open.
                objScanner.InitializeNotifyObjects()
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New BarcodeReader()
                ' Threaded reading makes the reader raise BarcodeRead, which is handled by
                ' bcr_BarcodeRead below.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then

                ' The callback is registered with Scanning before the first StartRead, and
                ' Activated is hooked so the registration is repeated each time the form comes
                ' back to the front.
                If Scanning.InitReader() Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)

                    Scanning.MyEventHandler = ReaderFormEventHandler
                    AddHandler Me.Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If
            End If


            txtBarcodeNbr.Focus()

        Catch exp As Exception
            MessageBox.Show(exp.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmAuditShip_Load", exp.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Releases only the reader that Load set up for the current device. Errors are shown and
    ''' logged, and closing goes on.
    ''' </summary>
    Private Sub frmAuditShip_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                If Not bcr Is Nothing Then
                    bcr.Dispose()
                End If
            End If

        Catch exp As Exception
            MessageBox.Show(exp.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmAuditShip_Closing", exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Common path for all three readers. It keeps only ASCII letters and digits, so "BOL-123 45"
    ''' becomes "BOL12345" before it reaches the text box. When gboolAutoSubmit is on, the cleaned
    ''' value is submitted at once.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' This string comparison is true only when something is left after trimming.
            ' Whitespace-only or empty data submits nothing and plays the error tone with argument
            ' 1.
            If Trim(strScanData) > "" Then
                Dim objPattern As Regex = New Regex("[^a-zA-Z0-9]")
                strScanData = objPattern.Replace(strScanData, "")
                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, EventArgs.Empty)
                End If
            Else
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(1)
                End If
            End If

        Catch exp As Exception
            MessageBox.Show(exp.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmAuditShip_ExecuteScan", exp.Message)
        End Try
    End Sub
#Region "Handheld Scanner"
    ''' <summary>
    ''' Honeywell path: raised by objScanner and passed straight to ExecuteScan.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch exp As Exception
            Call AppXML.ErrorLog("frmReceive_Scan", exp.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Another form may have taken over the shared Scanning object, so activation assigns this
    ''' form's callback again and posts a new read.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)

        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()

    End Sub

    ' This event handler method receives a callback when a barcode is read using
    ' the scanning object's asynchronous (non-blocking) Read.
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Obtain the reader data from the calling object.
        Dim myData As ReaderData = Scanning.MyReaderData
        ' Only a successful read posts the next read. The other results leave the reader idle
        ' until the user presses the scan button again.
        If myData.Result = Symbol.Results.SUCCESS Then
            ' Update the UI.
            HandleData(myData)
            ' Post another read request.
            Scanning.StartRead()
        ElseIf myData.Result = CType(-1610612701, Symbol.Results) Then ' This feature is not available on the device
            ' For this one result code the form shows the code and then closes itself instead of
            ' waiting for another scan.
            Dim myReportString As String = "Read Failed" + Chr(13) + Chr(10) + "Result = " + myData.Result.ToString
            MessageBox.Show(myReportString, "ReadNotify")
            MessageBox.Show("The application will now exit.")



            Me.Close()
            Return
        Else
            ' Unsuccessful read
            ' Do not post another read.  This will conserve the battery.
            ' The user has to press one of the scan buttons again.
        End If
    End Sub
    ''' <summary>
    ''' Passes the Motorola read text to the same cleaning and submit path used by the other
    ''' readers.
    ''' </summary>
    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub
#End Region
#Region "Intermec Scanner"
    ''' <summary>
    ''' Intermec path: each decoded buffer is sent to ExecuteScan, and exceptions are only logged,
    ''' not shown.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs) Handles bcr.BarcodeRead

        Try

            ExecuteScan(bre.strDataBuffer)
        Catch exp As Exception
            Call AppXML.ErrorLog("frmReceive_Scan", exp.Message)
        End Try

    End Sub
#End Region


    ''' <summary>
    ''' Tapping the counter sets it back to zero without changing the open shipment.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Fills the summary list for the current m_lShipmentID and also drives whether Complete is
    ''' enabled. The list is cleared first, so it stays empty when the service reports an error.
    ''' </summary>
    Private Sub GetSummaryItems()
        Dim strErr As String = ""
        Dim ShipmentAuditSummaryTable As DataTable

        ListView1.Items.Clear()

        If gboolTestMode Then
            'Get the Shipment Summary
            Dim wsAuditship As New DRASADEX_DEV.ReusablesWS
            ' If we are behind a proxy set the proxy credentials to the default
            If m_bUseProxy = True Then
                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = CredentialCache.DefaultCredentials
                wsAuditship.Proxy = myProxy
            End If
            ShipmentAuditSummaryTable = wsAuditship.getShipmentAuditSummary(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "getShipmentAuditSummary_Scanner", "AuditShipRTI_Scanner", m_strUsername)
        Else
            'Get the Shipment Summary
            Dim wsAuditship As New DRASADEX.ReusablesWS
            ' If we are behind a proxy set the proxy credentials to the default
            If m_bUseProxy = True Then
                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = CredentialCache.DefaultCredentials
                wsAuditship.Proxy = myProxy
            End If
            ShipmentAuditSummaryTable = wsAuditship.getShipmentAuditSummary(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "getShipmentAuditSummary_Scanner", "AuditShipRTI_Scanner", m_strUsername)
        End If

        If strErr <> "" Then
            MsgBox(strErr)
        Else
            If ShipmentAuditSummaryTable.Rows.Count <> 0 Then

                For Each row As DataRow In ShipmentAuditSummaryTable.Rows
                    'Add Current Items to Summary
                    Dim aryItemData As String() = New String(3) {row(0).ToString, row(1).ToString, row(2).ToString, row(3).ToString}
                    ListView1.Items.Add(New ListViewItem(aryItemData))

                    ' Each row overwrites the flag, so only the last row counts. For example,
                    ' fifth-column values "1" then "0" leave Complete enabled, and "0" then "1"
                    ' leave it disabled. With no rows the flag keeps its previous value.
                    If row(4).ToString = "0" Then
                        miComplete.Enabled = True
                    Else
                        miComplete.Enabled = False
                    End If

                Next

            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the exceptions the service returns for the current shipment, three columns per row.
    ''' The list is cleared before the call, so an error message leaves it empty.
    ''' </summary>
    Private Sub GetExceptionItems()
        Dim strErr As String = ""
        Dim ShipmentAuditExceptionTable As DataTable

        ListView3.Items.Clear()

        If gboolTestMode Then
            'Get the Shipment Exceptions
            Dim wsAuditship As New DRASADEX_DEV.ReusablesWS
            ' If we are behind a proxy set the proxy credentials to the default
            If m_bUseProxy = True Then
                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = CredentialCache.DefaultCredentials
                wsAuditship.Proxy = myProxy
            End If
            ShipmentAuditExceptionTable = wsAuditship.getShipmentAuditException(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "getShipmentAuditException_Scanner", "AuditShipRTI_Scanner", m_strUsername)
        Else
            'Get the Shipment Exceptions
            Dim wsAuditship As New DRASADEX.ReusablesWS
            ' If we are behind a proxy set the proxy credentials to the default
            If m_bUseProxy = True Then
                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = CredentialCache.DefaultCredentials
                wsAuditship.Proxy = myProxy
            End If
            ShipmentAuditExceptionTable = wsAuditship.getShipmentAuditException(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "getShipmentAuditException_Scanner", "AuditShipRTI_Scanner", m_strUsername)
        End If

        If strErr <> "" Then
            MsgBox(strErr)
        Else
            If ShipmentAuditExceptionTable.Rows.Count <> 0 Then

                For Each row As DataRow In ShipmentAuditExceptionTable.Rows
                    'Add Current Items to Exceptions
                    Dim aryItemData As String() = New String(2) {row(0).ToString, row(1).ToString, row(2).ToString}
                    ListView3.Items.Add(New ListViewItem(aryItemData))
                Next

            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the detail rows for the current shipment in three columns, and uses a fourth column to
    ''' mark rows.
    ''' </summary>
    Private Sub GetDetailsItems()
        Dim strErr As String = ""
        Dim ShipmentAuditDetailTable As DataTable

        ListView2.Items.Clear()

        If gboolTestMode Then
            'Get the Shipment Detail
            Dim wsAuditship As New DRASADEX_DEV.ReusablesWS
            ' If we are behind a proxy set the proxy credentials to the default
            If m_bUseProxy = True Then
                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = CredentialCache.DefaultCredentials
                wsAuditship.Proxy = myProxy
            End If
            ShipmentAuditDetailTable = wsAuditship.getShipmentAuditDetail(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "getShipmentAuditDetail_Scanner", "AuditShipRTI_Scanner", m_strUsername)
        Else
            'Get the Shipment Detail
            Dim wsAuditship As New DRASADEX.ReusablesWS
            ' If we are behind a proxy set the proxy credentials to the default
            If m_bUseProxy = True Then
                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = CredentialCache.DefaultCredentials
                wsAuditship.Proxy = myProxy
            End If
            ShipmentAuditDetailTable = wsAuditship.getShipmentAuditDetail(m_strAccessID, m_lLocationID, m_lShipmentID, m_lDeviceID, strErr, "getShipmentAuditDetail_Scanner", "AuditShipRTI_Scanner", m_strUsername)
        End If

        If strErr <> "" Then
            MsgBox(strErr)
        Else
            If ShipmentAuditDetailTable.Rows.Count <> 0 Then

                For Each row As DataRow In ShipmentAuditDetailTable.Rows
                    'Add Current Items to Details
                    Dim aryItemData As String() = New String(2) {row(0).ToString, row(1).ToString, row(2).ToString}

                    Dim item As New ListViewItem(aryItemData)

                    ' A fourth-column value of "1" colours that row green; any other value keeps
                    ' the default background.
                    If row(3).ToString = "1" Then

                        item.BackColor = Color.Green
                    End If
                    ListView2.Items.Add(item)

                Next

            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter runs the same submit as the button, which is how typed barcodes are sent, and Escape
    ''' closes the form through the Exit handler.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, EventArgs.Empty)
        End If
    End Sub


End Class
