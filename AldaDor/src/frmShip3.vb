' Posts scanned barcodes against a chosen shipment: the operator picks a destination and an open
' shipment, or scans a BOL barcode that picks both, then submits one barcode at a time to the
' ReusablesWS service or, when working offline, to an offline log. Choosing a location reloads
' that location's open shipments, and choosing a shipment fills the trailer fields and the SKU and
' exception lists from the service. Scans arrive through one of three reader paths chosen by
' m_strDeviceSupport, and all of them go through ExecuteScan, which either resolves a BOL or puts
' the barcode in the text box and may submit it. Each service call goes to DRASADEX_DEV or
' DRASADEX depending on gboolTestMode, adds a proxy when m_bUseProxy is set, and reports failure
' through a string argument that is empty on success. Completing the shipment resets the form for
' the next one.
Option Explicit On

Imports AldaDor.clsScanner
Imports AldaDor.AppXML
Imports System.Net
Imports System.Text.RegularExpressions

Public Class frmShip3

#Region "Member Data"

    ''' <summary>
    ''' Raises Scan for the reader used when m_strDeviceSupport is HONEYWELL; the Scan handler
    ''' passes the data to ExecuteScan. Closing turns the scanner off and then sets this field to
    ''' Nothing.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Delegate built once in Load on the MOTOROLA path and kept so ReaderForm_Activated can give
    ''' the same handler back to Scanning each time the form is activated. It stays Nothing on the
    ''' other device paths.
    ''' </summary>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created in Load only on the INTERMEC path. Its BarcodeRead event feeds ExecuteScan, and
    ''' Closing disposes it when it was set.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader
    ''' <summary>
    ''' True only while Load runs, so TabControl1_SelectedIndexChanged makes no service calls during
    ''' setup. The Finally in Load clears it even when setup throws.
    ''' </summary>
    Private m_bLoading As Boolean = False
    ''' <summary>
    ''' Driver value of the current shipment. No control shows it: GetShipmentDetail fills it from
    ''' column 4, every submit and log entry sends it, and Complete clears it.
    ''' </summary>
    Private m_sDriver As String = ""

#End Region

#Region "Objects"

    ''' <summary>
    ''' Does two jobs. A barcode starting with BOL, in any case because the text is upper-cased
    ''' before the test, only selects the location and shipment. Any other barcode is validated,
    ''' logged, and then posted online or saved offline. The reader is paused at the start and
    ''' resumed in Finally, which also runs on each Exit Sub, so a validation exit still re-arms the
    ''' scanner. ExecuteScan calls this directly when auto-submit is on, and so does the Enter key.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        Try

            Cursor.Current = Cursors.WaitCursor
            ' Clears the previous scan's result colour so an old green or red is not taken as the
            ' outcome of this scan.
            btnSubmit.BackColor = Color.Transparent
            Dim slcItem As DataRow()
            Dim lQuantity As Integer
            Dim lSKUID As Integer
            Dim lResult As String = ""
            lQuantity = 0
            lSKUID = 0


            'Turn off scanner so that if rti scanned, will give chance to user to process item

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' Worked example: "bol1234" upper-cases to "BOL1234", so this branch runs. Remove(0,
            ' 3) leaves "1234", which CLng turns into shipment id 1234. A suffix that is not
            ' numeric makes CLng throw, and control passes to the Catch below.
            If txtBarcodeNbr.Text.ToUpper.StartsWith("BOL") Then

                Cursor.Current = Cursors.WaitCursor

                Dim myDT As DataTable

                ' The same lookup is written once for each service variant that gboolTestMode
                ' selects, so both copies have to change together.
                If gboolTestMode = True Then
                    Dim myWS As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy Then
                        ' A proxy built from m_strProxyURL with the default credentials is
                        ' attached only when m_bUseProxy is set. Every service call in this form
                        ' repeats this setup.
                        Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myWebProxy.Credentials = CredentialCache.DefaultCredentials
                        myWS.Proxy = myWebProxy
                    End If
                    myDT = myWS.ShipToLocationByShipmentID(m_strAccessID, m_lLocationID, CLng(txtBarcodeNbr.Text.Remove(0, 3)), m_lDeviceID, lResult, "ShipToLocationByShipmentID_Scanner", "ShipRTI_Scanner", m_strUsername)
                Else
                    Dim myWS As New DRASADEX.ReusablesWS
                    If m_bUseProxy Then
                        Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myWebProxy.Credentials = CredentialCache.DefaultCredentials
                        myWS.Proxy = myWebProxy
                    End If
                    myDT = myWS.ShipToLocationByShipmentID(m_strAccessID, m_lLocationID, CLng(txtBarcodeNbr.Text.Remove(0, 3)), m_lDeviceID, lResult, "ShipToLocationByShipmentID_Scanner", "ShipRTI_Scanner", m_strUsername)
                End If

                ' Exactly one row means the BOL maps to one open shipment, and column 0 of that
                ' row is used as the location id. The location is set before the shipment because
                ' a location change runs GetShipments, which rebinds cbShipments and resets its
                ' selection. In the other order the shipment choice would be overwritten. Zero
                ' rows or several rows unlock both combos and report that there is no open
                ' shipment.
                If lResult = "" Then
                    If myDT.Rows.Count = 1 Then
                        cbLocations.SelectedValue = myDT.Rows(0)(0)
                        cbLocations.Enabled = False
                        cbShipments.SelectedValue = CLng(txtBarcodeNbr.Text.Remove(0, 3))
                        cbShipments.Enabled = False
                    Else
                        cbLocations.Enabled = True
                        cbShipments.Enabled = True
                        MessageBox.Show("There is no open shipment for this BOL#", m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    End If
                Else
                    cbLocations.Enabled = True
                    cbShipments.Enabled = True
                    MessageBox.Show(lResult, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                End If


                Cursor.Current = Cursors.Default


            Else

                ' Validation runs in this order and stops at the first gap: shipment, barcode,
                ' type, reference for type 4, stop number for type 3, then pick-up location only
                ' while that combo is visible. Shipment id 0 is the blank row that GetShipments
                ' inserts at index 0.
                If cbShipments.SelectedValue = 0 Then
                    MessageBox.Show("Shipment number field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

                    Exit Sub
                End If

                If txtBarcodeNbr.Text = "" Then
                    MessageBox.Show("Barcode # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    txtBarcodeNbr.Focus()
                    Exit Sub
                End If

                If cbType.SelectedValue = 0 Then
                    MessageBox.Show("Shipment Type field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    cbType.Focus()
                    Exit Sub
                End If

                ' Type 4 needs the reference text and type 3 needs the stop number. These match
                ' the box that cbType_SelectedIndexChanged shows for each type.
                If cbType.SelectedValue = 4 And txtReference.Text = "" Then
                    MessageBox.Show("Reference field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    cbType.Focus()
                    Exit Sub
                End If

                If cbType.SelectedValue = 3 And txtStopNbr.Text = "" Then
                    MessageBox.Show("Stop # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    cbType.Focus()
                    Exit Sub
                End If

                ' GetPickUpLocations hides this combo when its table has exactly one row, and a
                ' hidden combo skips this check.
                If cbPickUpLocation.SelectedValue = 0 And cbPickUpLocation.Visible Then
                    MessageBox.Show("Pick-Up location field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    cbPickUpLocation.Focus()
                    Exit Sub
                End If

                ' Single quotes are doubled because DataTable.Select takes a filter expression.
                ' Without that, a quote in the barcode would break the filter. A match means the
                ' item needs a quantity and SKU id. Without a match both stay 0.
                slcItem = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")
                If slcItem.Length > 0 Then

                    ' frmNB is shown modally to ask for a quantity. Cancel clears the barcode and
                    ' drops the scan before anything is logged. Using disposes the dialog, so its
                    ' text is read inside the block. TextBox1 must hold an integer, or CInt throws
                    ' and control passes to the Catch below.
                    Using myForm As New frmNB

                    myForm.ShowDialog()
                    If myForm.DialogResult = Windows.Forms.DialogResult.Cancel Then
                        txtBarcodeNbr.Text = ""
                        txtBarcodeNbr.Focus()
                        Exit Sub
                    End If

                    lQuantity = CInt(myForm.TextBox1.Text)
                    End Using

                    ' Column 1 of the matching row holds the SKU id sent with the scan.
                    lSKUID = CInt(slcItem(0)(1).ToString)

                End If

                'Save to table first and then post
                SaveLog("SHIPSHIPMENT", m_strAccessID, cbShipments.SelectedValue, txtBarcodeNbr.Text, txTrailer.Text, m_lLocationID, m_lDeviceID, m_strUsername, cbDockdoors.SelectedValue, cbCarriers.SelectedValue, cbFreightTerms.SelectedValue, m_sDriver, lSKUID, lQuantity, cbShipmentMethod.SelectedValue, cbLocations.SelectedValue, cbType.SelectedValue, txtReference.Text, cbPickUpLocation.SelectedValue)


                ' The log entry above is written in both modes. Offline, SaveOfflineLog decides
                ' the outcome and no service is contacted. A False result becomes the localized
                ' cannot-save message, so the shared result handling below reports it in the same
                ' way as a service error.
                If m_bWorkOffline Then

                    If SaveOfflineLog("SHIPSHIPMENT", m_strAccessID, cbShipments.SelectedValue, txtBarcodeNbr.Text, txTrailer.Text, m_lLocationID, m_lDeviceID, m_strUsername, cbDockdoors.SelectedValue, cbCarriers.SelectedValue, cbFreightTerms.SelectedValue, m_sDriver, lSKUID, lQuantity, cbShipmentMethod.SelectedValue, cbLocations.SelectedValue, cbType.SelectedValue, txtReference.Text, cbPickUpLocation.SelectedValue) Then
                        lResult = ""
                    Else
                        lResult = m_sLanguageCannotSaveToOfflineMode
                    End If

                Else

                    ' Online posting. lResult is read after the call as error text, and empty
                    ' means the scan was accepted. The False argument is the acknowledge flag; the
                    ' retry further down repeats this call with True, so the argument lists of all
                    ' four calls must be kept in step.
                    If gboolTestMode = True Then
                        Dim myWS As New DRASADEX_DEV.ReusablesWS
                        If m_bUseProxy Then
                            Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                            myWebProxy.Credentials = CredentialCache.DefaultCredentials
                            myWS.Proxy = myWebProxy
                        End If
                        myWS.ShipRTINoTrailerScanner(m_strAccessID, CLng(cbShipments.SelectedValue), cbLocations.SelectedValue, cbDockdoors.SelectedValue, cbCarriers.SelectedValue, cbFreightTerms.SelectedValue, txTrailer.Text, m_sDriver, txtBarcodeNbr.Text, lSKUID, lQuantity, m_lLocationID, m_lDeviceID, lResult, "ShipRTINoTrailer_Scanner", "ShipRTI_Scanner", m_strUsername, False, cbShipmentMethod.SelectedValue, "", cbType.SelectedValue, txtReference.Text, cbPickUpLocation.SelectedValue, txtStopNbr.Text)
                    Else
                        Dim myWS As New DRASADEX.ReusablesWS
                        If m_bUseProxy Then
                            Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                            myWebProxy.Credentials = CredentialCache.DefaultCredentials
                            myWS.Proxy = myWebProxy
                        End If
                        myWS.ShipRTINoTrailerScanner(m_strAccessID, CLng(cbShipments.SelectedValue), cbLocations.SelectedValue, cbDockdoors.SelectedValue, cbCarriers.SelectedValue, cbFreightTerms.SelectedValue, txTrailer.Text, m_sDriver, txtBarcodeNbr.Text, lSKUID, lQuantity, m_lLocationID, m_lDeviceID, lResult, "ShipRTINoTrailer_Scanner", "ShipRTI_Scanner", m_strUsername, False, cbShipmentMethod.SelectedValue, "", cbType.SelectedValue, txtReference.Text, cbPickUpLocation.SelectedValue, txtStopNbr.Text)
                    End If

                End If

                ' Success feedback depends on the mode: Gold when the scan was only stored
                ' offline, LimeGreen when it was posted. The counter increments through VB's late
                ' conversion of its text: "3" + 1 gives 4, which is shown as "4".
                If lResult = "" Then
                    If m_bWorkOffline Then
                        btnSubmit.BackColor = System.Drawing.Color.Gold
                    Else
                        btnSubmit.BackColor = System.Drawing.Color.LimeGreen
                    End If
                    btnCounter.Text = btnCounter.Text + 1
                    ' After the first accepted scan, destination and shipment are locked, so later
                    ' scans cannot be posted against a different shipment. Complete, disabled by
                    ' the last completion, is enabled again.
                    Me.cbLocations.Enabled = False
                    Me.cbShipments.Enabled = False
                    miComplete.Enabled = True
                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()

                    ' Each device family has its own beep call. Success passes 0 here, and failure
                    ' passes 3, or 2 on the INTERMEC path.
                    If m_strDeviceSupport = "HONEYWELL" Then
                        myBeep(0)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(0)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then
                        Scanning.myBeep(0)
                    End If
                Else
                    ' On failure the barcode stays in the box, so the same scan can be sent again
                    ' after the operator has read the error.
                    btnSubmit.BackColor = Color.Crimson
                    If m_strDeviceSupport = "HONEYWELL" Then
                        myBeep(3)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(2)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then
                        Scanning.myBeep(3)
                    End If
                    MessageBox.Show(lResult, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)

                    ' On Yes the same scan is sent again with the acknowledge flag set to True.
                    ' Its lResult is handled as the first call's: empty counts the scan and clears
                    ' the barcode, anything else is shown and the barcode is kept.
                    Dim retChoice As MsgBoxResult = MsgBox(lResult & ". Do you acknowledge that the error has been addressed?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, m_sLanguageWarning)
                    ' The retry is sent to the service whatever m_bWorkOffline holds. On success
                    ' it repeats the lock-and-clear steps of the first success path, using
                    ' LimeGreen and no beep.
                    If retChoice = MsgBoxResult.Yes Then
                        If gboolTestMode = True Then
                            Dim myWS As New DRASADEX_DEV.ReusablesWS
                            If m_bUseProxy Then
                                Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                                myWebProxy.Credentials = CredentialCache.DefaultCredentials
                                myWS.Proxy = myWebProxy
                            End If
                            myWS.ShipRTINoTrailerScanner(m_strAccessID, CLng(cbShipments.SelectedValue), cbLocations.SelectedValue, cbDockdoors.SelectedValue, cbCarriers.SelectedValue, cbFreightTerms.SelectedValue, txTrailer.Text, m_sDriver, txtBarcodeNbr.Text, lSKUID, lQuantity, m_lLocationID, m_lDeviceID, lResult, "ShipRTINoTrailer_Scanner", "ShipRTI_Scanner", m_strUsername, True, cbShipmentMethod.SelectedValue, "", cbType.SelectedValue, txtReference.Text, cbPickUpLocation.SelectedValue, txtStopNbr.Text)
                        Else

                            Dim myWS As New DRASADEX.ReusablesWS
                            If m_bUseProxy Then
                                Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                                myWebProxy.Credentials = CredentialCache.DefaultCredentials
                                myWS.Proxy = myWebProxy
                            End If
                            myWS.ShipRTINoTrailerScanner(m_strAccessID, CLng(cbShipments.SelectedValue), cbLocations.SelectedValue, cbDockdoors.SelectedValue, cbCarriers.SelectedValue, cbFreightTerms.SelectedValue, txTrailer.Text, m_sDriver, txtBarcodeNbr.Text, lSKUID, lQuantity, m_lLocationID, m_lDeviceID, lResult, "ShipRTINoTrailer_Scanner", "ShipRTI_Scanner", m_strUsername, True, cbShipmentMethod.SelectedValue, "", cbType.SelectedValue, txtReference.Text, cbPickUpLocation.SelectedValue, txtStopNbr.Text)
                        End If
                        If lResult = "" Then
                            btnSubmit.BackColor = System.Drawing.Color.LimeGreen
                            btnCounter.Text = btnCounter.Text + 1
                            Me.cbLocations.Enabled = False
                            Me.cbShipments.Enabled = False
                            miComplete.Enabled = True
                            txtBarcodeNbr.Text = ""
                            txtBarcodeNbr.Focus()
                        Else
                            MessageBox.Show(lResult, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                        End If
                    End If
                End If

            End If

        Catch ex As Exception
            ' Network failures are recognised only by exact message text. For those the operator
            ' may open frmSystemCheck, and No is the default button. Any other exception is shown
            ' as it is. Both kinds are logged, and Finally still re-arms the scanner.
            btnSubmit.BackColor = Color.Crimson
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim response As Object
                Dim style1 As Object = MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2
                response = MsgBox(m_sLanguageCheckInternet, style1, "WAVE reusables")
                If response = vbYes Then
                    Dim myForm As New frmSystemCheck
                    myForm.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If

            AppXML.ErrorLog("frmShip3_btnSubmit_Click", ex.Message)

        Finally

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If


            Cursor.Current = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Closing the form raises frmShip3_Closing, which releases the reader.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Sets captions for five language names. Any other value leaves the designer captions in
    ''' place. The form title is the same text in every branch. Exceptions are only logged, so Load
    ''' carries on.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)

        Try

            If sLanguage = "English" Then
                Me.Text = "Ship Against Shipment"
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
                Me.Text = "Ship Against Shipment"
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
                Me.Text = "Ship Against Shipment"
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
                Me.Text = "Ship Against Shipment"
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
                Me.Text = "Ship Against Shipment"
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
            AppXML.ErrorLog("frmShip3_ChangeLanguage", ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Binds every combo from the module tables first, because later steps and the selection
    ''' handlers read their values. m_bLoading is raised before anything else so the tab handler
    ''' ignores events during setup. The reader for the configured device family is then started; if
    ''' it fails to start the error is reported, but the form still opens.
    ''' </summary>
    Private Sub frmShip3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Cursor.Current = Cursors.WaitCursor
            m_bLoading = True
            GetLocations()
            GetDockDoors()
            GetCarriers()
            GetShipMethods()
            GetShipTypes()
            GetFreightTerms()
            GetTrailerSizes()
            GetPickUpLocations()

            ' The counter starts as "0" so the numeric addition in the submit handler has a number
            ' to add to.
            btnCounter.Text = 0
            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                ' The reader created here raises BarcodeRead through the WithEvents field, and
                ' bcr_BarcodeRead handles that event.
                bcr = New Intermec.DataCollection.BarcodeReader()
                bcr.ThreadedRead(True)

            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' After a successful init, this form's handler is registered with Scanning,
                ' registered again on every Activated event, and reading starts.
                If Scanning.InitReader() Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If
            End If

            ' Preselects shipment method value 1. GetShipmentDetail replaces it when a shipment is
            ' chosen.
            cbShipmentMethod.SelectedValue = 1
            txtBarcodeNbr.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_Load", ex.Message)

        Finally
            m_bLoading = False
            Cursor.Current = Cursors.Default

        End Try

    End Sub

#End Region

#Region "Orientation"

    ''' <summary>
    ''' Releases the reader of whichever device family is configured. Errors are shown and logged,
    ''' but they do not cancel the close.
    ''' </summary>
    Private Sub frmShip3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                ' Assigning Nothing to a WithEvents field also detaches its Scan handler from the
                ' old object.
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
            AppXML.ErrorLog("frmShip3_Closing", ex.Message)

        End Try

    End Sub

#End Region

#Region "Scanning"

    ''' <summary>
    ''' Common entry point for all three reader paths. Blank or whitespace-only data only beeps with
    ''' code 1. Otherwise every character outside A-Z, a-z and 0-9 is removed, so "BOL-12 34"
    ''' becomes "BOL1234". Data that starts with BOL resolves the shipment; here the test is
    ''' case-sensitive, unlike in the submit handler. Any other data goes into the barcode box and
    ''' may be submitted at once.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)

        Try

            ' Comparing Trim(...) > "" as strings is True for any non-empty trimmed text.
            If Trim(strScanData) > "" Then

                Dim objRegEx As New Regex("[^a-zA-Z0-9]")
                strScanData = objRegEx.Replace(strScanData, "")

                If strScanData.StartsWith("BOL") Then

                    Cursor.Current = Cursors.WaitCursor

                    Dim myDT As DataTable

                    Dim strErrorString As String = ""

                    If gboolTestMode = True Then

                        Dim myWS As New DRASADEX_DEV.ReusablesWS
                        If m_bUseProxy Then
                            Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                            myWebProxy.Credentials = CredentialCache.DefaultCredentials
                            myWS.Proxy = myWebProxy
                        End If
                        myDT = myWS.ShipToLocationByShipmentID(m_strAccessID, m_lLocationID, CLng(strScanData.Remove(0, 3)), m_lDeviceID, strErrorString, "ShipToLocationByShipmentID_Scanner", "ShipRTI_Scanner", m_strUsername)
                    Else
                        Dim myWS As New DRASADEX.ReusablesWS
                        If m_bUseProxy Then
                            Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                            myWebProxy.Credentials = CredentialCache.DefaultCredentials
                            myWS.Proxy = myWebProxy
                        End If
                        myDT = myWS.ShipToLocationByShipmentID(m_strAccessID, m_lLocationID, CLng(strScanData.Remove(0, 3)), m_lDeviceID, strErrorString, "ShipToLocationByShipmentID_Scanner", "ShipRTI_Scanner", m_strUsername)
                    End If

                    ' The shipment selection is cleared first, so a BOL that cannot be resolved
                    ' leaves no earlier shipment selected. With one row, the location is set
                    ' first, which reloads cbShipments; then the BOL's shipment is picked and both
                    ' combos are locked.
                    If strErrorString = "" Then
                        cbShipments.SelectedValue = 0
                        If myDT.Rows.Count = 1 Then
                            cbLocations.SelectedValue = myDT.Rows(0)(0)
                            cbLocations.Enabled = False
                            cbShipments.SelectedValue = CLng(strScanData.Remove(0, 3))
                            cbShipments.Enabled = False
                        Else
                            cbLocations.Enabled = True
                            cbShipments.Enabled = True
                            MessageBox.Show("There is no open shipment for this BOL#", m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                        End If
                    Else
                        cbLocations.Enabled = True
                        cbShipments.Enabled = True
                        MessageBox.Show(strErrorString, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    End If


                    txtBarcodeNbr.Focus()
                    Cursor.Current = Cursors.Default


                Else

                    ' The text has already lost every non-alphanumeric character, so Trim changes
                    ' nothing here. With gboolAutoSubmit set, the submit handler runs at once;
                    ' otherwise focus moves to the submit button for the operator.
                    txtBarcodeNbr.Text = Trim(strScanData)
                    btnSubmit.Focus()
                    If gboolAutoSubmit Then
                        btnSubmit_Click(Me, EventArgs.Empty)
                    End If
                End If

            ElseIf m_strDeviceSupport = "HONEYWELL" Then
                myBeep(1)
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                clsScanner.myINTBeep(1)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.myBeep(1)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_ExecuteScan", ex.Message)

        End Try

    End Sub

#End Region

#Region "Data Functions"

    ''' <summary>
    ''' Fills cbShipments with the open shipments for the given ship-to location, 0 by default, at
    ''' this device's location. A blank row with id 0 is inserted at the top, so index 0 means no
    ''' shipment is chosen; submit and Complete both test for that 0. The first selection is index 0
    ''' unless m_lShipLocationID is non-zero, in which case that value is selected.
    ''' </summary>
    Private Sub GetShipments(Optional ByVal lShipToLocationID As Integer = 0)

        Try

            Dim myList As DataTable
            Dim strErrorString As String = ""

            If gboolTestMode = True Then
                Dim myWS As New DRASADEX_DEV.ReusablesWS

                If m_bUseProxy Then
                    Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                    myWebProxy.Credentials = CredentialCache.DefaultCredentials
                    myWS.Proxy = myWebProxy
                End If
                myList = myWS.ShipmentOpenList(m_strAccessID, m_lLocationID, lShipToLocationID, strErrorString, "ShipmentOpenList_Scanner", "ShipRTI_Scanner", m_strUsername)
            Else
                Dim myWS As New DRASADEX.ReusablesWS

                If m_bUseProxy Then
                    Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                    myWebProxy.Credentials = CredentialCache.DefaultCredentials
                    myWS.Proxy = myWebProxy
                End If
                myList = myWS.ShipmentOpenList(m_strAccessID, m_lLocationID, lShipToLocationID, strErrorString, "ShipmentOpenList_Scanner", "ShipRTI_Scanner", m_strUsername)
            End If

            If Not strErrorString = "" Then
                MsgBox(strErrorString)
            Else

                Dim dr As DataRow
                dr = myList.NewRow
                dr(0) = 0
                dr(1) = ""
                myList.Rows.InsertAt(dr, 0)

                ' After the insert the table has at least one row, so this test always passes.
                If myList.Rows.Count <> 0 Then
                    cbShipments.DataSource = myList
                    cbShipments.DisplayMember = myList.Columns(1).ColumnName
                    cbShipments.ValueMember = myList.Columns(0).ColumnName
                End If

            End If

            ' This runs even when the service returned an error, and it then acts on whatever
            ' cbShipments was already bound to.
            If m_lShipLocationID = 0 Then
                cbShipments.SelectedIndex = 0
            Else
                cbShipments.SelectedValue = m_lShipLocationID
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetShipments", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Handler for objScanner.Scan. Any exception that leaves ExecuteScan is only logged here.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan

        Try

            ExecuteScan(strScanData)

        Catch ex As Exception
            AppXML.ErrorLog("frmShip2_Scan", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Scanning holds one MyEventHandler. Each activation puts this form's handler back and
    ''' restarts reading, so scans are routed here again whenever the form comes back to the front.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As EventArgs)

        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()

    End Sub

    ''' <summary>
    ''' Runs for each read notification on the MOTOROLA path. On success the data goes through
    ''' HandleData to ExecuteScan, and reading is started again for the next scan. An
    ''' incompatible-read result closes the form after two messages. Any other result does nothing
    ''' and does not restart reading.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)

        Dim TheReaderData As Symbol.Barcode.ReaderData

        TheReaderData = Scanning.MyReaderData

        If TheReaderData.Result = Symbol.Results.SUCCESS Then
            ' Data was successfully read. 
            HandleData(TheReaderData)

            Scanning.StartRead()
        ElseIf TheReaderData.Result = Symbol.Results.E_SCN_READINCOMPATIBLE Then
            Dim str As String
            str = "Read Failed" + ControlChars.CrLf + "Result = " + TheReaderData.Result.ToString
            MessageBox.Show(str, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
        End If

    End Sub

    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

    ''' <summary>
    ''' The scanned text in strDataBuffer goes to ExecuteScan. Exceptions are only logged.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead

        Try

            ExecuteScan(bre.strDataBuffer)

        Catch ex As Exception
            AppXML.ErrorLog("frmShip2_bcr_BarcodeRead", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Tapping the counter resets it to "0". It counts accepted scans since Load, since the last
    ''' tap or since the last Complete.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Skips null selections and the blank row with id 0. For a real shipment it loads the trailer
    ''' fields, then the SKU list, then the exception list. The two list loaders have no Try of
    ''' their own, so a service exception from either of them ends up in this Catch. Focus returns
    ''' to the barcode box in every case.
    ''' </summary>
    Private Sub cbShipments_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbShipments.SelectedIndexChanged

        Try

            If Not cbShipments.SelectedValue Is DBNull.Value And Not cbShipments.SelectedValue Is Nothing Then
                If CType(Me.cbShipments.SelectedItem, DataRowView).Row(0) <> 0 Then
                    Dim lShipmentID As Integer

                    'must use selectedvalue for handhelds, for windows we must use selectedItem.row
                    lShipmentID = CInt(CType(cbShipments.SelectedItem, DataRowView).Row(0))
                    GetShipmentDetail(lShipmentID)
                    GetDetailsItems(lShipmentID)
                    GetExceptionItems(lShipmentID)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_cbShipments_SelectedIndexChanged", ex.Message)
        Finally
            txtBarcodeNbr.Focus()
        End Try

    End Sub

    ''' <summary>
    ''' Copies a shipment's trailer and shipping fields into the controls and m_sDriver by fixed
    ''' column position. If several rows come back, each one overwrites the one before, so the last
    ''' row wins. A DBNull in a column assigned to a String (columns 4, 1, 16 and 17) makes that
    ''' assignment throw, and the Catch reports it.
    ''' </summary>
    Private Sub GetShipmentDetail(ByVal lID As Integer)

        Try

            Dim myList As DataTable
            Dim strErrorString As String = ""

            If gboolTestMode = True Then
                Dim myWS As New DRASADEX_DEV.ReusablesWS


                If m_bUseProxy Then
                    Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                    myWebProxy.Credentials = CredentialCache.DefaultCredentials
                    myWS.Proxy = myWebProxy
                End If
                myList = myWS.ShipmentTrailerInfo(m_strAccessID, lID, strErrorString, "ShipmentTrailerInfo_Scanner", "ShipRTI_Scanner", m_strUsername)
            Else
                Dim myWS As New DRASADEX.ReusablesWS


                If m_bUseProxy Then
                    Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                    myWebProxy.Credentials = CredentialCache.DefaultCredentials
                    myWS.Proxy = myWebProxy
                End If
                myList = myWS.ShipmentTrailerInfo(m_strAccessID, lID, strErrorString, "ShipmentTrailerInfo_Scanner", "ShipRTI_Scanner", m_strUsername)
            End If


            If Not strErrorString = "" Then
                MsgBox(strErrorString)
            Else
                If myList.Rows.Count <> 0 Then
                    For Each dr As DataRow In myList.Rows
                        ' Column map: 5 dock door, 6 carrier, 0 trailer size, 3 freight term, 2
                        ' method, 4 driver, 1 trailer, 16 reference, 17 stop number, 18 pick-up
                        ' location, 19 type. Setting cbType runs its change handler, which shows
                        ' the matching reference or stop box.
                        cbDockdoors.SelectedValue = dr(5)
                        cbCarriers.SelectedValue = dr(6)
                        cbTrailerSizes.SelectedValue = dr(0)
                        cbFreightTerms.SelectedValue = dr(3)
                        cbShipmentMethod.SelectedValue = dr(2)
                        m_sDriver = dr(4)
                        txTrailer.Text = dr(1)
                        txtReference.Text = dr(16)
                        txtStopNbr.Text = dr(17)
                        cbPickUpLocation.SelectedValue = dr(18)
                        cbType.SelectedValue = dr(19)
                    Next
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetShipmentDetail", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads ListView3 with the shipment's exceptions from the service. The view is cleared
    ''' before the call, so it stays empty after an error. There is no Try here, so exceptions go to
    ''' the calling shipment or tab handler.
    ''' </summary>
    Private Sub GetExceptionItems(ByVal lID As Integer)

        Dim myList As DataTable
        Dim strErrorString As String = ""

        ListView3.Items.Clear()

        If gboolTestMode = True Then
            Dim myWS As New DRASADEX_DEV.ReusablesWS

            If m_bUseProxy Then
                Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myWebProxy.Credentials = CredentialCache.DefaultCredentials
                myWS.Proxy = myWebProxy
            End If
            myList = myWS.ScannerShipmentExceptionsList(m_strAccessID, lID, strErrorString, "ShipmentExceptionsList_Scanner", "ShipRTI_Scanner", m_strUsername)
        Else
            Dim myWS As New DRASADEX.ReusablesWS

            If m_bUseProxy Then
                Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myWebProxy.Credentials = CredentialCache.DefaultCredentials
                myWS.Proxy = myWebProxy
            End If
            myList = myWS.ScannerShipmentExceptionsList(m_strAccessID, lID, strErrorString, "ShipmentExceptionsList_Scanner", "ShipRTI_Scanner", m_strUsername)
        End If

        If Not strErrorString = "" Then
            MsgBox(strErrorString)
        Else
            If myList.Rows.Count <> 0 Then
                For Each dr As DataRow In myList.Rows
                    ' Columns 0, 6 and 5 of each row fill the three subitems, in that order.
                    Dim listArr(2) As String
                    listArr(0) = dr(0).ToString
                    listArr(1) = dr(6).ToString
                    listArr(2) = dr(5).ToString
                    ListView3.Items.Add(New ListViewItem(listArr))

                Next
            End If
        End If


    End Sub

    ''' <summary>
    ''' Reloads ListView2 with the shipment's SKU lines. As with the exception loader, the view is
    ''' cleared first and exceptions go to the caller.
    ''' </summary>
    Private Sub GetDetailsItems(ByVal lID As Integer)

        Dim myList As DataTable
        Dim strErrorString As String = ""

        ListView2.Items.Clear()

        If gboolTestMode = True Then
            Dim myWS As New DRASADEX_DEV.ReusablesWS

            If m_bUseProxy Then
                Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myWebProxy.Credentials = CredentialCache.DefaultCredentials
                myWS.Proxy = myWebProxy
            End If
            myList = myWS.ShipmentSKUList(m_strAccessID, lID, strErrorString, "ShipmentSKUList_Scanner", "ShipRTI_Scanner", m_strUsername)
        Else
            Dim myWS As New DRASADEX.ReusablesWS

            If m_bUseProxy Then
                Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                myWebProxy.Credentials = CredentialCache.DefaultCredentials
                myWS.Proxy = myWebProxy
            End If
            myList = myWS.ShipmentSKUList(m_strAccessID, lID, strErrorString, "ShipmentSKUList_Scanner", "ShipRTI_Scanner", m_strUsername)
        End If

        Dim lvItem As ListViewItem
        If Not strErrorString = "" Then
            MsgBox(strErrorString)
        Else
            If myList.Rows.Count <> 0 Then
                For Each dr As DataRow In myList.Rows
                    ' The second column joins two fields: "ABC" and "Pallet" give "ABC - Pallet".
                    ' CStr on column 0 throws for DBNull, while the other columns use ToString.
                    Dim listArr(3) As String
                    listArr(0) = CStr(dr(0))
                    listArr(1) = dr(1).ToString & " - " & dr(2).ToString
                    listArr(2) = dr(3).ToString
                    listArr(3) = dr(4).ToString
                    lvItem = New ListViewItem(listArr)
                    ListView2.Items.Add(lvItem)

                Next
            End If
        End If


    End Sub

    ''' <summary>
    ''' This lookup and the others below bind a combo to a module table, with column 1 as display
    ''' text and column 0 as value. An empty table leaves the combo unbound, and setting
    ''' SelectedValue on it later has no effect.
    ''' </summary>
    Private Sub GetDockDoors()

        Try

            If dtDockDoorList.Rows.Count <> 0 Then
                cbDockdoors.DataSource = dtDockDoorList
                cbDockdoors.DisplayMember = dtDockDoorList.Columns(1).ColumnName
                cbDockdoors.ValueMember = dtDockDoorList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetDockDoors", ex.Message)
        End Try

    End Sub

    Private Sub GetFreightTerms()

        Try

            If dtFreightTermsList.Rows.Count <> 0 Then
                cbFreightTerms.DataSource = dtFreightTermsList
                cbFreightTerms.DisplayMember = dtFreightTermsList.Columns(1).ColumnName
                cbFreightTerms.ValueMember = dtFreightTermsList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetFreightTerms", ex.Message)
        End Try

    End Sub

    Private Sub GetCarriers()

        Try

            If dtCarrierList.Rows.Count <> 0 Then
                cbCarriers.DataSource = dtCarrierList
                cbCarriers.DisplayMember = dtCarrierList.Columns(1).ColumnName
                cbCarriers.ValueMember = dtCarrierList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetCarriers", ex.Message)
        End Try

    End Sub

    Private Sub GetShipMethods()

        Try

            If dtShipMethodList.Rows.Count <> 0 Then
                cbShipmentMethod.DataSource = dtShipMethodList
                cbShipmentMethod.DisplayMember = dtShipMethodList.Columns(1).ColumnName
                cbShipmentMethod.ValueMember = dtShipMethodList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetShipMethods", ex.Message)
        End Try

    End Sub

    Private Sub GetTrailerSizes()

        Try

            If dtTrailerSizeList.Rows.Count <> 0 Then
                cbTrailerSizes.DataSource = dtTrailerSizeList
                cbTrailerSizes.DisplayMember = dtTrailerSizeList.Columns(1).ColumnName
                cbTrailerSizes.ValueMember = dtTrailerSizeList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetTrailerSizes", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other lookups, this binds and shows the combo and its label whenever the table
    ''' does not hold exactly one row. With exactly one row both are hidden, and submit skips the
    ''' pick-up check. Example: three rows show the combo, one row hides it.
    ''' </summary>
    Private Sub GetPickUpLocations()

        Try

            If dtPickUpLocationsList.Rows.Count <> 1 Then
                cbPickUpLocation.DataSource = dtPickUpLocationsList
                cbPickUpLocation.DisplayMember = dtPickUpLocationsList.Columns(1).ColumnName
                cbPickUpLocation.ValueMember = dtPickUpLocationsList.Columns(0).ColumnName
                cbPickUpLocation.Visible = True
                Label11.Visible = True
            Else
                cbPickUpLocation.Visible = False
                Label11.Visible = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetPickUpLocations", ex.Message)
        End Try

    End Sub

    Private Sub GetShipTypes()

        Try

            If dtShipTypeList.Rows.Count <> 0 Then
                cbType.DataSource = dtShipTypeList
                cbType.DisplayMember = dtShipTypeList.Columns(1).ColumnName
                cbType.ValueMember = dtShipTypeList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetShipTypes", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Also called after a successful Complete, which rebinds the same table.
    ''' </summary>
    Private Sub GetLocations()

        Try

            If dtShipLocationsList.Rows.Count <> 0 Then
                cbLocations.DataSource = dtShipLocationsList
                cbLocations.DisplayMember = dtShipLocationsList.Columns(1).ColumnName
                cbLocations.ValueMember = dtShipLocationsList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_GetLocations", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Ignores null selections and id 0. Otherwise it reloads cbShipments with that location's open
    ''' shipments, which resets the shipment selection. Both BOL lookups rely on this by setting the
    ''' location before the shipment.
    ''' </summary>
    Private Sub cbLocations_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLocations.SelectedIndexChanged

        Try

            If Not cbLocations.SelectedValue Is DBNull.Value And Not cbLocations.SelectedValue Is Nothing Then
                If CType(Me.cbLocations.SelectedItem, DataRowView).Row(0) <> 0 Then
                    Dim lLocationID As Integer

                    'must use selectedvalue for handhelds, for windows we must use selectedItem.row
                    lLocationID = CInt(CType(cbLocations.SelectedItem, DataRowView).Row(0))
                    GetShipments(lLocationID)

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_cbLocations_SelectedIndexChanged", ex.Message)
        End Try

    End Sub


#End Region

#Region "Keyboard Shortcuts"

    ''' <summary>
    ''' Enter submits and Escape closes the form; other keys are not handled here.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Windows.Forms.Keys.Enter Then
            'Enter - Submit button
            btnSubmit_Click(Me, EventArgs.Empty)

        ElseIf e.KeyCode = Windows.Forms.Keys.Escape Then
            'Escape - Exit 
            miExit_Click(Me, EventArgs.Empty)

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Closes out the selected shipment after a Yes confirmation. The service is called whatever
    ''' m_bWorkOffline holds. On success every field, both lists and the counter are reset for the
    ''' next shipment, and Complete stays disabled until the next accepted scan enables it. Exit Sub
    ''' on a missing shipment still runs Finally, which restores the cursor.
    ''' </summary>
    Private Sub miComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miComplete.Click

        Try

            Cursor.Current = Cursors.WaitCursor

            Dim retChoice As MsgBoxResult = MsgBox("Are you sure you want to complete this shipment?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, m_sLanguageWarning)
            If retChoice = MsgBoxResult.Yes Then
                ' Clears the colour of the last scan so the colour shown afterwards reflects this
                ' completion.
                btnSubmit.BackColor = Color.Transparent

                Dim strErr As String = ""

                If cbShipments.SelectedValue = 0 Then
                    MessageBox.Show("Shipping number field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                If gboolTestMode = True Then
                    Dim myWS As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy Then
                        Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myWebProxy.Credentials = CredentialCache.DefaultCredentials
                        myWS.Proxy = myWebProxy
                    End If
                    myWS.ShipmentComplete(m_strAccessID, m_lLocationID, cbShipments.SelectedValue, m_lDeviceID, strErr, "ShipmentComplete_Scanner", "ShipRTI_Scanner", m_strUsername, "", "", 0, "")
                Else
                    Dim myWS As New DRASADEX.ReusablesWS

                    If m_bUseProxy Then
                        Dim myWebProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                        myWebProxy.Credentials = CredentialCache.DefaultCredentials
                        myWS.Proxy = myWebProxy
                    End If
                    myWS.ShipmentComplete(m_strAccessID, m_lLocationID, cbShipments.SelectedValue, m_lDeviceID, strErr, "ShipmentComplete_Scanner", "ShipRTI_Scanner", m_strUsername, "", "", 0, "")

                End If

                If strErr = "" Then
                    If m_bWorkOffline Then
                        btnSubmit.BackColor = System.Drawing.Color.Gold
                    Else
                        btnSubmit.BackColor = Color.LimeGreen
                    End If

                    ' Each combo is reset to index 0. For cbShipments that is the blank row
                    ' GetShipments inserts, so the next submit asks for a shipment again.
                    GetLocations()

                    ListView2.Items.Clear()
                    ListView3.Items.Clear()

                    btnCounter.Text = 0
                    miComplete.Enabled = False
                    cbLocations.SelectedIndex = 0
                    cbShipments.SelectedIndex = 0
                    cbDockdoors.SelectedIndex = 0
                    cbCarriers.SelectedIndex = 0
                    cbTrailerSizes.SelectedIndex = 0
                    cbFreightTerms.SelectedIndex = 0
                    cbShipmentMethod.SelectedIndex = 0
                    m_sDriver = ""
                    txTrailer.Text = ""
                    txtStopNbr.Text = ""
                    cbPickUpLocation.SelectedIndex = 0
                    cbType.SelectedIndex = 0
                    txtReference.Text = ""

                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()

                    If m_strDeviceSupport = "HONEYWELL" Then
                        myBeep(0)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(0)
                    End If

                Else
                    ' Failure keeps every field as it was, so the operator can run Complete again.
                    btnSubmit.BackColor = Color.Crimson
                    MessageBox.Show(strErr, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    If m_strDeviceSupport = "HONEYWELL" Then
                        myBeep(1)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(1)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    End If
                End If

            End If
        Catch ex As Exception
            ' Uses the same network-message test and logging as the submit handler, under its own
            ' log name.
            btnSubmit.BackColor = Color.Crimson
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim response As Object
                Dim style1 As Object = MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2
                response = MsgBox(m_sLanguageCheckInternet, style1, "WAVE reusables")
                If response = vbYes Then
                    Dim myForm As New frmSystemCheck
                    myForm.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            AppXML.ErrorLog("frmShip3_miComplete_Click", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Shows the input that submit requires for the chosen type: type 4 shows the reference box and
    ''' type 3 the stop box, and both share Label10, whose caption is switched. Other types hide
    ''' both boxes. Null selections and id 0 leave visibility as it was.
    ''' </summary>
    Private Sub cbType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbType.SelectedIndexChanged

        Try

            If Not cbType.SelectedValue Is DBNull.Value And Not cbType.SelectedValue Is Nothing Then
                If CType(Me.cbType.SelectedItem, DataRowView).Row(0) <> 0 Then
                    Dim lTypeID As Integer

                    'must use selectedvalue for handhelds, for windows we must use selectedItem.row
                    lTypeID = CInt(CType(cbType.SelectedItem, DataRowView).Row(0))
                    If lTypeID = 4 Then
                        txtReference.Visible = True
                        txtStopNbr.Visible = False
                        Label10.Text = "Reference #"
                        Label10.Visible = True
                    ElseIf lTypeID = 3 Then
                        txtReference.Visible = False
                        txtStopNbr.Visible = True
                        Label10.Text = "Stop #"
                        Label10.Visible = True
                    Else
                        txtReference.Visible = False
                        txtStopNbr.Visible = False
                        Label10.Visible = False
                    End If
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmShip3_cbType_SelectedIndexChanged", ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Skipped while Load runs. Selecting tab 0 reloads the SKU list and tab 2 the exception list
    ''' for the current shipment; tab 1 reloads nothing. With the blank row selected, id 0 is passed
    ''' to the service. Errors are shown but not logged.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        Try

            If m_bLoading = False Then
                'refresh list depending on which tab is selected
                If TabControl1.SelectedIndex = 0 Then

                    GetDetailsItems(CInt(cbShipments.SelectedValue))

                ElseIf TabControl1.SelectedIndex = 1 Then

                ElseIf TabControl1.SelectedIndex = 2 Then

                    GetExceptionItems(CInt(cbShipments.SelectedValue))

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
        End Try

    End Sub


End Class
