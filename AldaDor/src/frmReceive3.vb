' Receives returnable items against an inbound shipment on a handheld scanner. On load the form
' binds its lookup combo boxes from shared tables, fetches the shipment list from the web service
' and starts whichever scanner m_strDeviceSupport selects. All three read paths feed ExecuteScan,
' which either selects a shipment from a BOL-prefixed code or fills the RTI field and may submit
' at once. Submitting pauses the scanner and posts the receipt to the offline log or to the web
' service. It then refreshes the detail and exception lists and reports the result through the
' button colour and beeps. Selecting a shipment loads its trailer details into the lookup boxes
' and into m_sDriver and m_lShipToID, which every later ReceiveRTI call sends.
Imports Microsoft.VisualBasic
Imports Intermec.DataCollection
Imports HandHeldProducts.Embedded.Decoding.DecodeComponent
Imports HandHeldProducts.Embedded.Hardware
Imports Symbol.Barcode
Imports System.ComponentModel

Public Class frmReceive3

    Inherits System.Windows.Forms.Form

#Region " Scanning Code "


    ''' <summary>
    ''' Raises Scan for the HONEYWELL path, which ends in ExecuteScan. btnSubmit_Click turns it off
    ''' while it works and its Finally turns it back on. Closing turns it off and sets it to
    ''' Nothing.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner

    ''' <summary>
    ''' Created only in Load when the device setting is INTERMEC. Its BarcodeRead event is handled
    ''' by bcr_BarcodeRead, and Closing disposes it if it was created.
    ''' </summary>
    Friend WithEvents bcr As BarcodeReader

    ''' <summary>
    ''' Keeps the delegate to MyReader_ReadNotify so ReaderForm_Activated can assign the same
    ''' handler again each time the form is activated.
    ''' </summary>
    Private ReaderFormEventHandler As System.EventHandler = Nothing


#End Region

#Region " Class Members "
    ''' <summary>
    ''' Set from column 4 by GetShipmentDetail and sent with every ReceiveRTI call. It stays empty
    ''' until a shipment's details have loaded.
    ''' </summary>
    Private m_sDriver As String = ""
    ''' <summary>
    ''' Set from column 7 by GetShipmentDetail. It is 0 until a shipment with trailer info is
    ''' selected.
    ''' </summary>
    Private m_lShipToID As Long = 0
#End Region

#Region " Methods "

    ''' <summary>
    ''' Entry point for the button, for the Enter key through Form_KeyDown, and for auto-submit from
    ''' ExecuteScan. strErr holds a blocking error. strSilentErr holds a warning that is shown while
    ''' the item still counts as received.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        ' ----------------------------------------------------------------
        ' Procedure Name: btnSubmit_Click()
        ' Purpose: Process entered data
        '
        ' Parameters: Standard
        ' ----------------------------------------------------------------

        Try

            Cursor.Current = Cursors.WaitCursor

            ' Clears the colour of the previous result, so the colour shown afterwards always
            ' belongs to this attempt.
            btnSubmit.BackColor = Color.Transparent

            Dim strErr As String = "", strSilentErr As String = ""

            Dim rowsList() As DataRow

            Dim iQuantity As Integer = 0
            Dim iSKUID As Integer = 0

            ' Only the HONEYWELL and MOTOROLA readers are paused here; the INTERMEC threaded read
            ' keeps running. The Finally block restarts the paused reader on every exit, including
            ' the Exit Sub returns below.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If


            ' Index 0 is the placeholder row GetShipments inserts with value 0, so 0 means no
            ' shipment has been chosen.
            If cbShipments.SelectedValue = 0 Then
                MessageBox.Show("Shipment number field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbShipments.Focus()
                Exit Sub
            End If

            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' Single quotes are doubled so a barcode containing ' still forms a valid
            ' DataTable.Select filter. A match means the barcode is listed in dtNSRTIList, and the
            ' quantity has to be asked for before submitting.
            rowsList = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")
            If rowsList.Length > 0 Then
                ' frmNB is shown modally, and Using disposes it once its text has been read.
                Using frmQty As New frmNB
                frmQty.ShowDialog()
                If frmQty.DialogResult = DialogResult.Cancel Then
                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()
                    Exit Sub
                Else
                    ' A non-numeric entry in the quantity box throws here and is handled by the
                    ' Catch below, which turns the button crimson. The SKU id comes from column 1
                    ' of the first matching row; for barcodes not in the list, both values stay 0.
                    iQuantity = CInt(frmQty.TextBox1.Text)
                    iSKUID = CInt(rowsList(0)(1).ToString)
                End If
                End Using
            End If

            ' In offline mode only the shipment, barcode, location, device and user go into the
            ' log. The quantity, SKU and trailer fields are not passed. Success depends only on
            ' SaveOfflineLog's return value.
            If m_bWorkOffline Then

                If AppXML.SaveOfflineLog("RECEIVESHIPMENT", m_strAccessID, cbShipments.SelectedValue, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0L, 0L, "", 0L) Then
                    strErr = ""
                Else
                    strErr = m_sLanguageCannotSaveToOfflineMode
                End If

            Else

                ' gboolTestMode picks the development service proxy over the production one; the
                ' two branches are otherwise identical. The proxy, when enabled, bypasses local
                ' addresses and sends the default credentials.
                If gboolTestMode Then

                    Dim ws As New DRASADEX_DEV.ReusablesWS

                    If m_bUseProxy Then
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = myProxy
                    End If

                    ' After the call the code reads strSilentErr and strErr as the service's
                    ' outcome. The Catch below handles transport failures instead.
                    ws.ReceiveRTI(m_strAccessID, cbShipments.SelectedValue, m_lShipToID, cbDockdoors.SelectedValue, cbTrailerSizes.SelectedValue, cbCarriers.SelectedValue, cbShipmentMethod.SelectedValue, cbFreightTerms.SelectedValue, txTrailer.Text, m_sDriver, txtBarcodeNbr.Text, iSKUID, iQuantity, m_lLocationID, m_lDeviceID, strSilentErr, strErr, "ReceiveRTI_Scanner", "ReceiveShipment_Scanner", m_strUsername)

                Else

                    Dim ws As New DRASADEX.ReusablesWS

                    If m_bUseProxy Then
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = myProxy
                    End If

                    ws.ReceiveRTI(m_strAccessID, cbShipments.SelectedValue, m_lShipToID, cbDockdoors.SelectedValue, cbTrailerSizes.SelectedValue, cbCarriers.SelectedValue, cbShipmentMethod.SelectedValue, cbFreightTerms.SelectedValue, txTrailer.Text, m_sDriver, txtBarcodeNbr.Text, iSKUID, iQuantity, m_lLocationID, m_lDeviceID, strSilentErr, strErr, "ReceiveRTI_Scanner", "ReceiveShipment_Scanner", m_strUsername)

                End If

            End If


            ' An empty strErr means success, even when strSilentErr carries a warning that is
            ' shown before the success handling.
            If strErr = "" Then

                If strSilentErr <> "" Then
                    If m_strDeviceSupport = "HONEYWELL" Then
                        clsScanner.myBeep(3)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(2)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then
                        Scanning.myBeep(3)
                    End If
                    MessageBox.Show(strSilentErr, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                End If

                ' Gold marks a receipt saved to the offline log, and LimeGreen marks one accepted
                ' by the service.
                If m_bWorkOffline Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If

                ' VB adds a numeric string and a number arithmetically, so a counter showing "4"
                ' becomes 5. The Catch would receive the error if the text were not numeric.
                btnCounter.Text = btnCounter.Text + 1
                ' Once one item succeeds, the shipment box is locked and later scans stay on this
                ' shipment. Resetting the counter does not unlock it, though a BOL scan still sets
                ' SelectedValue in code.
                cbShipments.Enabled = False

                ' The lists are refreshed after each submit so Scanned counts and exceptions
                ' include this item. Both calls go to the web service, so they are skipped in offline mode.
                If Not m_bWorkOffline Then
                    ' These two methods have no Try of their own. A service failure here reaches
                    ' the Catch below and turns the button crimson even though ReceiveRTI has
                    ' already completed.
                    GetDetailsItems(cbShipments.SelectedValue)
                    GetExceptionItems(cbShipments.SelectedValue)
                End If
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()

                ' Each device has its own beep call. The success branch passes 0, and the error
                ' branches pass 3 or 2.
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If

            Else
                ' A blocking error from the service or the offline log shows as crimson plus an
                ' error tone and box, and the counter is not advanced.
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

        Catch ex As Exception
            ' Every exception lands here, including a non-numeric quantity and failures from the
            ' list refreshes above.
            btnSubmit.BackColor = Color.Crimson

            ' Network failures are recognised only by these exact English messages. Any other
            ' wording, such as a localised message, falls through to the generic box. A Yes answer
            ' opens frmSystemCheck without blocking.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim intAns
                Dim bttns = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2

                intAns = MsgBox(m_sLanguageCheckInternet, bttns, "WAVE reusables")

                If intAns = MsgBoxResult.Yes Then
                    Dim frmSysCheck As New frmSystemCheck
                    frmSysCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' The error is logged whichever message box was shown.
            AppXML.ErrorLog("frmReceive3_btnSubmit_Click", ex.Message)
        Finally

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If

            ' Cursor.Current is not reset in the Try, so an early Exit Sub relies on this line to
            ' clear the wait cursor.
            Cursor.Current = Cursors.Default

        End Try

    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        ' Close raises Closing, which releases the scanner for the current device setting.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets captions for five languages. Any other value of sLanguage leaves the designer text
    ''' unchanged, and an exception is only logged, never shown.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)

        Try

            If sLanguage = "English" Then

                Me.Text = "Receive Against Shipment"

                btnSubmit.Text = "SUBMIT"

                miExit.Text = "Exit"

                TabPage1.Text = "Summary"
                TabPage2.Text = "Details"
                TabPage3.Text = "Exceptions"

                Label3.Text = "Shipment Number"
                Label4.Text = "Dock Door"
                Label2.Text = "Carrier"
                Label8.Text = "Trailer"
                Label5.Text = "Trailer Size"
                Label7.Text = "Freight Term"
                Label6.Text = "Shipment Method"

            ElseIf sLanguage = "Spanish" Then

                Me.Text = "Recibe contra el envío"

                btnSubmit.Text = "ENVIAR"

                miExit.Text = "Salida"

                TabPage1.Text = "Resumen"
                TabPage2.Text = "Detalles"
                TabPage3.Text = "Excepciones"

                Label3.Text = "Numero de envío"
                Label4.Text = "Puerta de expedición"
                Label2.Text = "Portador"
                Label8.Text = "Remolque"
                Label5.Text = "Remolque tamaño"
                Label7.Text = "Plazo de mercancías"
                Label6.Text = "Método de embarque"

            ElseIf sLanguage = "German" Then

                Me.Text = "Erhalten Sie gegen Geliefert"

                btnSubmit.Text = "EINREICHEN"

                miExit.Text = "Ausgang"

                TabPage1.Text = "Zusammenfassung"
                TabPage2.Text = "Einzelheiten"
                TabPage3.Text = "Ausnahmen"

                Label3.Text = "Lieferungsnummer"
                Label4.Text = "Dock Tür"
                Label2.Text = "Der Spediteur"
                Label8.Text = "Wohnwagen"
                Label5.Text = "Wohnwagen Größe"
                Label7.Text = "Fracht Begriff"
                Label6.Text = "Verfahren zur Sendung"

            ElseIf sLanguage = "French" Then

                Me.Text = "Recevoir contre l'expédition"

                btnSubmit.Text = "ENVOYER"

                miExit.Text = "Sortie"

                TabPage1.Text = "Résumé"
                TabPage2.Text = "Détails"
                TabPage3.Text = "Exceptions"

                Label3.Text = "Numéro d'expédition"
                Label4.Text = "Porte Dock"
                Label2.Text = "Porteur"
                Label8.Text = "Remorque"
                Label5.Text = "Taille de remorque"
                Label7.Text = "Terme de marchandises"
                Label6.Text = "Mode d'expédition"

            ElseIf sLanguage = "Portuguese" Then

                Me.Text = "Receba contra embarque"

                btnSubmit.Text = "ENVIAR"

                miExit.Text = "Saída"

                TabPage1.Text = "Resumo"
                TabPage2.Text = "Detalhes"
                TabPage3.Text = "Exceções"

                Label3.Text = "Número de envio"
                Label4.Text = "Porta da doca"
                Label2.Text = "Portador"
                Label8.Text = "Reboque"
                Label5.Text = "Tamanho reboque"
                Label7.Text = "Termo de frete"
                Label6.Text = "Método de envio"

            End If

        Catch ex As Exception
            AppXML.ErrorLog("frmReceive3_ChangeLanguage", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' GetShipments runs after the lookup lists are bound. Picking a preselected shipment
    ''' there raises SelectedIndexChanged, which loads that shipment's details into those lists.
    ''' </summary>
    Private Sub frmReceive3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Cursor.Current = Cursors.WaitCursor

            ' These five lookups bind tables that already exist and make no service calls.
            ' GetShipments is the only one here that calls the web service.
            GetDockDoors()
            GetCarriers()
            GetShipMethods()
            GetFreightTerms()
            GetTrailerSizes()
            GetShipments()

            ' The counter counts successful submits and restarts at 0 each time the form opens.
            btnCounter.Text = 0

            ChangeLanguage(m_sLanguage)

            ' The reader is started only after the lists are bound. If the start fails, the form
            ' shows a message and stays open without a working scanner.
            If m_strDeviceSupport = "HONEYWELL" Then

                objScanner.InitializeNotifyObjects()

                If Not objScanner.TurnOnScanner() Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                ' ThreadedRead(True) starts continuous reading, and each read arrives through
                ' bcr_BarcodeRead.
                bcr = New BarcodeReader()
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' Assigning MyEventHandler replaces any handler already set. The Activated hook
                ' sets this form's handler again and restarts reading whenever the form regains
                ' focus.
                If Scanning.InitReader Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If

            End If

            txtBarcodeNbr.Focus()

            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_Load", ex.Message)
        Finally
            Cursor.Current = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Releases only the reader that Load started for the current device setting. An exception here
    ''' is shown and logged, but it does not cancel the close.
    ''' </summary>
    Private Sub frmReceive3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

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

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_Closing", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Common handler for the HONEYWELL, INTERMEC and MOTOROLA read paths. Its own Catch reports
    ''' and logs errors, so callers rarely see one.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)

        Try

            ' The comparison with "" is a string comparison, so any scan that is not blank after
            ' trimming takes the first branch. A blank scan plays tone 1.
            If Trim(strScanData) > "" Then

                ' Stripping also drops spaces, hyphens and trailing control characters, so "AB-12
                ' 3" plus a carriage return becomes "AB123". A scan made only of symbols becomes
                ' empty and ends at the RTI-required warning on submit.
                Dim r As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]") 'remove non a-z,0-9 chars
                strScanData = r.Replace(strScanData, "")

                ' A BOL prefix selects a shipment rather than an item. "BOL12345" sets the
                ' shipment value to 12345 and clears the RTI field.
                If strScanData.StartsWith("BOL") Then
                    ' CLng needs digits after the prefix. "BOL" alone or "BOLX1" throws and is
                    ' reported by the Catch below. Setting the value raises SelectedIndexChanged,
                    ' which loads that shipment.
                    cbShipments.SelectedValue = CLng(strScanData.Remove(0, 3))
                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()
                Else
                    ' Focus moves to the submit button so the operator can confirm. With
                    ' gboolAutoSubmit set, the handler is called directly instead.
                    txtBarcodeNbr.Text = Trim(strScanData)
                    btnSubmit.Focus()
                    If gboolAutoSubmit Then
                        btnSubmit_Click(Me, System.EventArgs.Empty)
                    End If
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

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_ExecuteScan", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Fetches the location's inbound shipments and puts a placeholder row with value 0 on top. It
    ''' then picks either the preselected shipment or the placeholder.
    ''' </summary>
    Private Sub GetShipments()

        Try

            Dim dtShipmentList As DataTable

            Dim strError As String = ""

            If gboolTestMode Then

                Dim ws As New DRASADEX_DEV.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = myProxy
                End If

                dtShipmentList = ws.InboundShipmentList(m_strAccessID, m_lLocationID, strError, "InboundShipmentList_Scanner", "ReceiveShipment_Scanner", m_strUsername)

            Else

                Dim ws As New DRASADEX.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = myProxy
                End If

                dtShipmentList = ws.InboundShipmentList(m_strAccessID, m_lLocationID, strError, "InboundShipmentList_Scanner", "ReceiveShipment_Scanner", m_strUsername)

            End If

            ' On a service error the box is not bound, but the selection step below still runs
            ' against it.
            If strError <> "" Then
                MsgBox(strError)
            Else

                ' The placeholder has 0 in column 0 and an empty string in column 1.
                ' btnSubmit_Click reads 0 as no choice, and SelectedIndexChanged skips it.
                Dim objNewRow As DataRow = dtShipmentList.NewRow()

                objNewRow(0) = 0

                objNewRow(1) = ""

                dtShipmentList.Rows.InsertAt(objNewRow, 0)

                ' Rows.Count is used as a Boolean. After the insert it is at least 1, so the box
                ' is bound whenever the service call succeeded.
                If dtShipmentList.Rows.Count Then
                    cbShipments.DataSource = dtShipmentList
                    ' Column 1 is shown to the user, and column 0 becomes SelectedValue.
                    cbShipments.DisplayMember = dtShipmentList.Columns(1).ColumnName
                    cbShipments.ValueMember = dtShipmentList.Columns(0).ColumnName
                End If

            End If

            ' A nonzero m_lShipLocationID selects that shipment and raises SelectedIndexChanged,
            ' which loads its trailer details and lists. With 0, the placeholder is selected and
            ' nothing loads.
            If m_lShipLocationID = 0 Then
                cbShipments.SelectedIndex = 0
            Else
                cbShipments.SelectedValue = m_lShipLocationID
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_GetShipments", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Binds the shared dock door table, showing column 1 and using column 0 as the value. An empty
    ''' table leaves the box unbound, so its SelectedValue stays Nothing when ReceiveRTI sends it.
    ''' </summary>
    Private Sub GetDockDoors()

        Try

            If dtDockDoorList.Rows.Count Then
                cbDockdoors.DataSource = dtDockDoorList
                cbDockdoors.DisplayMember = dtDockDoorList.Columns(1).ColumnName
                cbDockdoors.ValueMember = dtDockDoorList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_GetDockDoors", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Same binding as GetDockDoors, for the freight terms table.
    ''' </summary>
    Private Sub GetFreightTerms()

        Try

            If dtFreightTermsList.Rows.Count Then
                cbFreightTerms.DataSource = dtFreightTermsList
                cbFreightTerms.DisplayMember = dtFreightTermsList.Columns(1).ColumnName
                cbFreightTerms.ValueMember = dtFreightTermsList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_GetFreightTerms", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Same binding as GetDockDoors, for the carrier table.
    ''' </summary>
    Private Sub GetCarriers()

        Try

            If dtCarrierList.Rows.Count Then
                cbCarriers.DataSource = dtCarrierList
                cbCarriers.DisplayMember = dtCarrierList.Columns(1).ColumnName
                cbCarriers.ValueMember = dtCarrierList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_GetCarriers", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Same binding as GetDockDoors, for the shipment method table.
    ''' </summary>
    Private Sub GetShipMethods()

        Try

            If dtShipMethodList.Rows.Count Then
                cbShipmentMethod.DataSource = dtShipMethodList
                cbShipmentMethod.DisplayMember = dtShipMethodList.Columns(1).ColumnName
                cbShipmentMethod.ValueMember = dtShipMethodList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_GetShipMethods", ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Same binding as GetDockDoors, for the trailer size table.
    ''' </summary>
    Private Sub GetTrailerSizes()

        Try

            If dtTrailerSizeList.Rows.Count Then
                cbTrailerSizes.DataSource = dtTrailerSizeList
                cbTrailerSizes.DisplayMember = dtTrailerSizeList.Columns(1).ColumnName
                cbTrailerSizes.ValueMember = dtTrailerSizeList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_GetTrailerSizes", ex.Message)
        Finally

        End Try

    End Sub

#End Region

    ''' <summary>
    ''' HONEYWELL read path. ExecuteScan handles its own errors, so this Catch only logs anything
    ''' that escapes it.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan

        Try

            ExecuteScan(strScanData)

        Catch ex As Exception
            AppXML.ErrorLog("frmReceive3_Scan", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Puts this form's handler back in Scanning.MyEventHandler and starts reading again when the
    ''' form is activated.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()
    End Sub

    ''' <summary>
    ''' A successful read is processed first and then reading restarts, because each StartRead arms
    ''' a single read. FAILURE closes the form after two messages. Any other result does nothing and
    ''' does not restart reading.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)

        Dim MyReaderData As ReaderData = Scanning.MyReaderData

        'if the read was successful get the data
        If (MyReaderData.Result = Symbol.Results.SUCCESS) Then
            HandleData(MyReaderData)
            Scanning.StartRead()
        ElseIf (Symbol.Results.FAILURE = MyReaderData.Result) Then
            Dim msg As String = "Read Failed" & vbCr & vbLf & "Result = " & MyReaderData.Result.ToString()
            MessageBox.Show(msg, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
        End If
    End Sub

    Private Sub HandleData(ByVal TheReaderData As ReaderData)
        ' Passes only the decoded text on to the common scan handler.
        ExecuteScan(TheReaderData.Text)
    End Sub

    ''' <summary>
    ''' INTERMEC read path. The buffer goes to ExecuteScan unchanged, and any escaped exception is
    ''' only logged.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs) Handles bcr.BarcodeRead

        Try

            ExecuteScan(bre.strDataBuffer)

        Catch ex As Exception
            AppXML.ErrorLog("frmReceive3_bcr_BarcodeRead", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Tapping the counter resets it to 0. The shipment box stays locked.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' The null checks cover binding, when SelectedValue can be Nothing or DBNull. The id is
    ''' narrowed to Integer, so a value above Integer.MaxValue throws and is reported here.
    ''' </summary>
    Private Sub cbShipments_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShipments.SelectedIndexChanged

        Try

            If cbShipments.SelectedValue IsNot System.DBNull.Value And cbShipments.SelectedValue IsNot Nothing Then
                If CType(cbShipments.SelectedItem, DataRowView).Row(0) <> 0 Then

                    Dim iShipmentID As Integer = CType(cbShipments.SelectedItem, DataRowView).Row(0)

                    ' Details load first so the lookup boxes and driver fields are set before the
                    ' lists refresh. An exception in any of the three calls stops the ones after
                    ' it.
                    GetShipmentDetail(iShipmentID)
                    GetDetailsItems(iShipmentID)
                    GetExceptionItems(iShipmentID)

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_cbShipments_SelectedIndexChanged", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Copies one trailer-info row into the form by column position: 0 trailer size, 1 trailer, 2
    ''' method, 3 freight term, 4 driver, 5 dock door, 6 carrier, 7 ship-to. With several rows the
    ''' last one wins. With none, the previous shipment's values stay in place.
    ''' </summary>
    Private Sub GetShipmentDetail(ByVal lID As Integer)

        Try

            Dim dt As DataTable

            Dim strError As String = ""

            If gboolTestMode Then

                Dim ws As New DRASADEX_DEV.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = myProxy
                End If

                dt = ws.ShipmentTrailerInfo(m_strAccessID, lID, strError, "ShipmentTrailerInfo_Scanner", "ReceiveShipment_Scanner", m_strUsername)

            Else

                Dim ws As New DRASADEX.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = myProxy
                End If

                dt = ws.ShipmentTrailerInfo(m_strAccessID, lID, strError, "ShipmentTrailerInfo_Scanner", "ReceiveShipment_Scanner", m_strUsername)

            End If

            If strError <> "" Then
                MsgBox(strError)
                Return
            End If

            If dt.Rows.Count Then
                For Each dr As DataRow In dt.Rows
                    cbDockdoors.SelectedValue = dr(5)
                    cbCarriers.SelectedValue = dr(6)
                    cbTrailerSizes.SelectedValue = dr(0)
                    cbFreightTerms.SelectedValue = dr(3)
                    cbShipmentMethod.SelectedValue = dr(2)
                    ' A DBNull driver or trailer value cannot convert to String and throws. The
                    ' Catch then reports it, and the fields after it keep their old values.
                    m_sDriver = dr(4)
                    txTrailer.Text = dr(1)
                    m_lShipToID = dr(7)
                Next
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive3_GetShipmentDetail", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Clears ListView3 before the call, so a service error leaves the list empty. There is no Try,
    ''' so exceptions go to the caller's Catch.
    ''' </summary>
    Private Sub GetExceptionItems(ByVal lID As Integer)

        Dim dtShipExceptionsList As DataTable

        Dim strError As String = ""

        ListView3.Items.Clear()

        If gboolTestMode Then

            Dim ws As New DRASADEX_DEV.ReusablesWS

            If m_bUseProxy Then
                Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                ws.Proxy = myProxy
            End If

            dtShipExceptionsList = ws.ScannerShipmentExceptionsList(m_strAccessID, lID, strError, "ShipmentExceptionsList_Scanner", "ReceiveShipment_Scanner", m_strUsername)

        Else

            Dim ws As New DRASADEX.ReusablesWS

            If m_bUseProxy Then
                Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                ws.Proxy = myProxy
            End If

            dtShipExceptionsList = ws.ScannerShipmentExceptionsList(m_strAccessID, lID, strError, "ShipmentExceptionsList_Scanner", "ReceiveShipment_Scanner", m_strUsername)

        End If

        If strError <> "" Then
            MsgBox(strError)
        Else
            If dtShipExceptionsList.Rows.Count Then

                Dim strArrExceptions() As String

                For Each dr As DataRow In dtShipExceptionsList.Rows

                    ' Each row becomes one list item, with columns 0, 6 and 5 in that order.
                    strArrExceptions = New String() {dr.Item(0).ToString, dr.Item(6).ToString, dr.Item(5).ToString}
                    ListView3.Items.Add(New ListViewItem(strArrExceptions))

                Next

            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears ListView2 first and, like GetExceptionItems, leaves exceptions to the caller's Catch.
    ''' </summary>
    Private Sub GetDetailsItems(ByVal lID As Integer)

        Dim dt As DataTable

        Dim strError As String = ""

        ListView2.Items.Clear()

        If gboolTestMode Then

            Dim ws As New DRASADEX_DEV.ReusablesWS

            If m_bUseProxy Then
                Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                ws.Proxy = myProxy
            End If

            dt = ws.ShipmentSKUList(m_strAccessID, lID, strError, "ShipmentSKUList_Scanner", "ShipRTI_Scanner", m_strUsername)

        Else

            Dim ws As New DRASADEX.ReusablesWS

            If m_bUseProxy Then
                Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                ws.Proxy = myProxy
            End If

            dt = ws.ShipmentSKUList(m_strAccessID, lID, strError, "ShipmentSKUList_Scanner", "ShipRTI_Scanner", m_strUsername)

        End If

        If strError <> "" Then
            MsgBox(strError)
        Else
            If dt.Rows.Count Then

                Dim lvItem As ListViewItem
                Dim strArrDetails() As String

                For Each dr As DataRow In dt.Rows

                    ' Columns 1 and 2 are joined with " - ", so "1001" and "Pallet" show as "1001
                    ' - Pallet". Column 0 is used without ToString, so a DBNull there throws.
                    strArrDetails = New String() {dr(0), dr.Item(1).ToString + " - " + dr.Item(2).ToString, dr.Item(3).ToString, dr.Item(4).ToString}
                    lvItem = New ListViewItem(strArrDetails)
                    ListView2.Items.Add(lvItem)

                Next

            End If
        End If

    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Enter runs the same path as the submit button, and Escape closes the form through
        ' miExit_Click.
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If

    End Sub

End Class
