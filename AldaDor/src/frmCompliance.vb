' Records compliance entries for containers on a handheld device. Scanned and typed values fill
' part number, quantity, percent full, either an RTI barcode or a non-barcode container type, PO
' number and notes, and btnSubmit_Click validates and saves them. Scan text arrives through one of
' three reader paths: objScanner's Scan event, the Scanning module's read notify, or bcr's
' BarcodeRead. Each path feeds ExecuteScan, which routes the text to a field by prefix or by focus
' and can trigger an automatic submit. A submit writes a local log through AppXML.SaveLog, then
' either stores an offline copy or calls ReusablesWS, and on success appends a CSV line to
' m_sComplianceLog and resets the form. The reader chosen by m_strDeviceSupport is set up on load,
' paused during each submit and torn down on closing.
Imports System.IO
Imports System.Threading
Imports System.Text.RegularExpressions
Imports Symbol.Barcode
Imports Intermec.DataCollection

Public Class frmCompliance

    '#Region "Variables and Objects"

    Private WithEvents objScanner As New clsScanner

    'Motorola Scanner
    Dim ReaderFormEventHandler As EventHandler = Nothing

    'Intermec Scanner
    Friend WithEvents bcr As BarcodeReader

    '#End Region

    '#Region "Button Events"

    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        ' Validation and saving sit inside this Try so the Finally block restarts the reader even
        ' after the early Exit Sub or Return paths.
        Try

            Cursor.Current = Cursors.WaitCursor

            'Reset button color to transparent
            btnSubmit.BackColor = Color.Transparent
            ' Stays empty unless an offline save fails or the web service reports a problem. The
            ' outcome block after the save branches treats an empty string as success.
            Dim sErrorMessage As String = ""

            'Check for Scanner and turn off.
            If m_strDeviceSupport = "HONEYWELL" Then
                ' Reading is paused while the fields are validated and sent, and restarted in
                ' Finally. The bcr reader is not paused here.
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            'VERIFY FIELDS HAVE VALUES

            'Verify Part Nbr is not nothing
            If txtPartNbr.Text = "" Then
                ' Each required-field check shows the field's label text plus a localized suffix,
                ' moves focus to the empty field and leaves. Finally still restarts the reader.
                MessageBox.Show(Label2.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtPartNbr.Focus()
                Exit Sub
            End If

            'Verify Quantity is not nothing
            If txtQuantity.Text = "" Then
                MessageBox.Show(Label1.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtQuantity.Focus()
                Exit Sub
            End If

            'Verify Barcode or Non-barcode is not nothing
            If txtBarcodeNbr.Text = "" And cbNonBarcode.Text = "" Then
                ' Only one of RTI # and non-barcode type is needed. The TextChanged and
                ' SelectedIndexChanged handlers keep the two mutually exclusive.
                MessageBox.Show("RTI # or Non-Barcode" & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            'SAVE DATA

            'Save Transaction to Temp Access Table
            If txtBarcodeNbr.Text <> "" Then
                ' This local log is written for every submit that passes validation, before the
                ' online/offline decision, so it is written even when the later save fails.
                AppXML.SaveLog("COMPLIANCE", m_strAccessID, cbNonBarcode.SelectedValue, txtBarcodeNbr.Text, txtPartNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, cbIssues.SelectedValue, 0, "", 0)
            Else
                ' Without an RTI #, the last six characters of the selected non-barcode entry's
                ' display text go in the barcode position. For display text "Tote 004512" that
                ' gives "004512"; text shorter than six characters is passed whole.
                AppXML.SaveLog("COMPLIANCE", m_strAccessID, cbNonBarcode.SelectedValue, Microsoft.VisualBasic.Right(cbNonBarcode.Text, 6), txtPartNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, cbIssues.SelectedValue, 0, "", 0)
            End If

            'WORK OFFLINE
            If m_bWorkOffline = True Then

                If txtBarcodeNbr.Text <> "" Then
                    ' In offline mode only a False return from SaveOfflineLog produces an error,
                    ' and nothing is sent to the web service.
                    If AppXML.SaveOfflineLog("COMPLIANCE", m_strAccessID, cbNonBarcode.SelectedValue, txtBarcodeNbr.Text, txtPartNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, cbIssues.SelectedValue, 0, "", 0) = True Then
                        sErrorMessage = ""
                    Else
                        sErrorMessage = m_sLanguageCannotSaveToOfflineMode
                    End If
                Else
                    'SCAN TRANSACTION
                    If AppXML.SaveOfflineLog("COMPLIANCE", m_strAccessID, cbNonBarcode.SelectedValue, Microsoft.VisualBasic.Right(cbNonBarcode.Text, 6), txtPartNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, cbIssues.SelectedValue, 0, "", 0) = True Then
                        sErrorMessage = ""
                    Else
                        sErrorMessage = m_sLanguageCannotSaveToOfflineMode
                    End If
                End If

                'WORK ONLINE
                'TEST MODE
            ElseIf gboolTestMode = True Then
                ' Test mode uses the DRASADEX_DEV proxy class. The test and production branches
                ' differ only in that class.
                Dim WS As New DRASADEX_DEV.ReusablesWS

                'SELECT PROXY
                If m_bUseProxy = True Then
                    ' The proxy is built on each submit from m_strProxyURL, with local addresses
                    ' bypassed (the True argument) and the device's default credentials.
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    WS.Proxy = myProxy
                End If

                'Web service will save Access table to SQL table as well
                If txtBarcodeNbr.Text <> "" Then
                    ' sErrorMessage goes in as an empty string, and the success check below relies
                    ' on it still being empty after the call.
                    WS.ComplianceRTI(m_strAccessID, txtBarcodeNbr.Text, txtPartNbr.Text, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, cbNonBarcode.SelectedValue, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, m_lLocationID, m_lDeviceID, cbIssues.SelectedValue, 0, sErrorMessage, "ComplianceRTI_Scanner", "ComplianceRTI_Scanner", m_strUsername)
                Else
                    WS.ComplianceRTI(m_strAccessID, Microsoft.VisualBasic.Right(cbNonBarcode.Text, 6), txtPartNbr.Text, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, cbNonBarcode.SelectedValue, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, m_lLocationID, m_lDeviceID, cbIssues.SelectedValue, 0, sErrorMessage, "ComplianceRTI_Scanner", "ComplianceRTI_Scanner", m_strUsername)
                End If
                'PROD
            Else
                ' Makes the same calls as the test branch, against the production proxy class.
                Dim WS As New DRASADEX.ReusablesWS

                'SELECT PROXY
                If m_bUseProxy = True Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    WS.Proxy = myProxy
                End If

                'Web service will save Access table to SQL table as well
                If txtBarcodeNbr.Text <> "" Then
                    WS.ComplianceRTI(m_strAccessID, txtBarcodeNbr.Text, txtPartNbr.Text, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, cbNonBarcode.SelectedValue, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, m_lLocationID, m_lDeviceID, cbIssues.SelectedValue, 0, sErrorMessage, "ComplianceRTI_Scanner", "ComplianceRTI_Scanner", m_strUsername)
                Else
                    WS.ComplianceRTI(m_strAccessID, Microsoft.VisualBasic.Right(cbNonBarcode.Text, 6), txtPartNbr.Text, txtQuantity.Text, cbPercentFull.Text, txtPONbr.Text, cbNonBarcode.SelectedValue, txtComments.Text, txtLength.Text, txtWidth.Text, txtHeight.Text, m_lLocationID, m_lDeviceID, cbIssues.SelectedValue, 0, sErrorMessage, "ComplianceRTI_Scanner", "ComplianceRTI_Scanner", m_strUsername)
                End If

            End If

            'Will only be equal to blank if no errors in submitting to SQL

            If sErrorMessage = "" Then
                'USE ALTERNATIVE SAVE DATA METHOD
                'Save transaction data
                Dim myLogfile As New System.IO.StreamWriter(m_sComplianceLog, True)
                ' Writes one comma-separated line per successful submit: quantity, non-barcode
                ' text, RTI #, part, percent, comments, length, width, height, issue text and the
                ' current time. Display texts are written here, not SelectedValue.
                myLogfile.WriteLine(txtQuantity.Text & "," & cbNonBarcode.Text & "," & txtBarcodeNbr.Text & "," & txtPartNbr.Text & "," & cbPercentFull.Text & "," & txtComments.Text & "," & txtLength.Text & "," & txtWidth.Text & "," & txtHeight.Text & "," & cbIssues.Text & "," & DateTime.Now.ToString)
                myLogfile.Flush()
                myLogfile.Close()

                'Update Page with Transaction Counter
                If m_bWorkOffline = True Then
                    ' Gold marks a submit kept offline and LimeGreen one accepted online. The
                    ' color is reset to Transparent at the start of the next submit.
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' With late-bound arithmetic the counter text is converted to a number,
                ' incremented and written back, so "4" becomes "5".
                btnCounter.Text = btnCounter.Text + 1

                'Clear and set focus
                ResetControls()

                'Beep to confirm action
                If m_strDeviceSupport = "HONEYWELL" Then
                    ' Beep code 0 confirms success. The error branch uses 3 (2 for myINTBeep), and
                    ' a blank scan uses 1.
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If

            Else

                'Else Error Submitting to SQL
                btnSubmit.BackColor = Color.Crimson

                'Check for Scanner and beep error.
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If
                MessageBox.Show(sErrorMessage, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                ' Return leaves the fields filled so the user can resubmit. The Finally block
                ' still restarts the reader.
                Return
            End If

        Catch ex As Exception

            'Reset button color to transparent
            btnSubmit.BackColor = Color.Crimson

            ' Connection failures are recognized only by these exact message texts and lead to a
            ' yes/no prompt that offers frmSystemCheck. Any other exception message is shown as it
            ' is.
            If ex.Message = "Unable to read data from the transport connection." Or _
            ex.Message = "Unable to connect to the remote server" Or _
            ex.Message = "The remote name could not be resolved" Or _
            ex.Message = "Could not establish connection to network." Then
                Dim intResponse As Integer
                Dim intStyle As MsgBoxStyle
                intStyle = MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Exclamation Or _
                MsgBoxStyle.YesNo
                intResponse = MsgBox(m_sLanguageCheckInternet, intStyle, "WAVE reusables")
                If intResponse = vbYes Then
                    Dim frmSystemCheck As New frmSystemCheck
                    frmSystemCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' Every caught exception is logged, whichever dialog was shown.
            AppXML.ErrorLog("frmCompliance_btnSubmit_Click", ex.Message)

        Finally

            'Check for Scanner and turn on.
            If m_strDeviceSupport = "HONEYWELL" Then
                ' Runs on every exit from the Try, including validation failures and the error
                ' Return, so reading resumes after each submit attempt.
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If

            Cursor.Current = Cursors.Default

        End Try

    End Sub

    '#End Region

    '#Region "Menu Events"

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click

        ' Closing the form raises Closing, which shuts down whichever reader is in use.
        Me.Close()
        Return

    End Sub

   
    '#Region "Control Functions"

    Private Sub ChangeLanguage(ByVal sLanguage As String)

        Try

            ' Only these five exact language names are handled. Any other value leaves the
            ' designer texts unchanged, and message-box strings come from the m_sLanguage globals
            ' instead.
            If sLanguage = "English" Then

                Me.Text = "Compliance RTI"
                btnSubmit.Text = "SUBMIT"
                Label1.Text = "Quantity"
                Label2.Text = "Part Nbr"
                Label3.Text = "% Full"
                Label7.Text = "PO Nbr"
                Label6.Text = "Non-Serialized"
                Label5.Text = "Issues"
                Label8.Text = "Notes"
                miExit.Text = "Exit"
                miViewFile.Text = "View File"
                TabPage1.Text = "Details"
                TabPage2.Text = "Notes"

            ElseIf sLanguage = "Spanish" Then

                Me.Text = "Conformidad RTI"
                btnSubmit.Text = "ENVIAR"
                Label1.Text = "Cantidad"
                Label2.Text = "Número de pieza"
                Label3.Text = "% Capacidad"
                Label7.Text = "Número de orden de compra"
                Label6.Text = "Non-Barcode"
                Label5.Text = "Cuestiones"
                Label8.Text = "Notas"
                miExit.Text = "Salida"
                miViewFile.Text = "Ver archivo"
                TabPage1.Text = "Detalles"
                TabPage2.Text = "Notas"

            ElseIf sLanguage = "German" Then

                Me.Text = "Warten RTI"
                btnSubmit.Text = "EINREICHEN"
                Label1.Text = "Menge"
                Label2.Text = "Artikelnummer"
                Label3.Text = "% Voll"
                Label7.Text = "Bestellnummer"
                Label6.Text = "Sin código de barras"
                Label5.Text = "Probleme"
                Label8.Text = "Aufzeichnungen"
                miExit.Text = "Ausgang"
                miViewFile.Text = "Datei ansehen"
                TabPage1.Text = "Einzelheiten"
                TabPage2.Text = "Aufzeichnungen"

            ElseIf sLanguage = "French" Then

                Me.Text = "Conformité RTI"
                btnSubmit.Text = "ENVOYER"
                Label1.Text = "Quantité"
                Label2.Text = "Part Nbr"
                Label3.Text = "% Complet"
                Label7.Text = "Numéro de commande"
                Label6.Text = "Non-Barcode"
                Label5.Text = "Problemes"
                Label8.Text = "Remarques"
                miExit.Text = "Sortie"
                miViewFile.Text = "Voir la fiche"
                TabPage1.Text = "Détails"
                TabPage2.Text = "Remarques"

            ElseIf sLanguage = "Portuguese" Then

                Me.Text = "Conformidade RTI"
                btnSubmit.Text = "ENVIAR"
                Label1.Text = "Quantidade"
                Label2.Text = "Part Nbr"
                Label3.Text = "% Cheio"
                Label7.Text = "Número do pedido"
                Label6.Text = "Não Barcode"
                Label5.Text = "Problemas"
                Label8.Text = "Notas"
                miExit.Text = "Saída"
                miViewFile.Text = "Visualizar arquivo"
                TabPage1.Text = "Detalhes"
                TabPage2.Text = "Notas"

            End If

        Catch ex As Exception

            AppXML.ErrorLog("frmCompliance_ChangeLanguage", ex.Message)

        End Try

    End Sub

    Private Sub frmCompliance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The combos are bound before ChangeLanguage and before ResetControls. The reset at
            ' the end therefore clears whatever selection the binding produced and leaves focus on
            ' Part Nbr.
            Cursor.Current = Cursors.WaitCursor

            'Get non-serialized container list
            GetNonSerializedSKUs()

            'Get issues list
            GetIssues()

            'Update form with daily counter
            btnCounter.Text = 0

            'Change to current Language
            ChangeLanguage(m_sLanguage)

            'Check for Scanner and Start Notify if HONEYWELL.
            If m_strDeviceSupport = "HONEYWELL" Then

                ' Notification objects are set up before the reader is switched on. A False return
                ' only warns and beeps, and the form still opens.
                objScanner.InitializeNotifyObjects()

                If objScanner.TurnOnScanner = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New BarcodeReader
                ' bcr is created here and started with ThreadedRead. Its BarcodeRead event feeds
                ' bcr_BarcodeRead.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then

                'Motorola Scanner
                If Scanning.InitReader() = True Then
                    ' The delegate is kept in a field so ReaderForm_Activated can hand the same
                    ' handler back to Scanning on each activation.
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    ' The Activated hook is added in code rather than through Handles, so it
                    ' exists only when the Scanning reader initialized.
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If

            End If

            'Reset all values to blank
            ResetControls()

        Catch ex As Exception

            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmCompliance_Load", ex.Message)

        Finally

            Cursor.Current = Cursors.Default

        End Try

    End Sub

    Private Sub frmCompliance_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try

            'Check for Scanner and turn off.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                ' objScanner is released after being switched off. No other reader state is reset
                ' here.
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                'Motorola Scanner
                Scanning.TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                ' bcr exists only if its branch in the Load handler ran, hence the Nothing check.
                If bcr IsNot Nothing Then bcr.Dispose()
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmCompliance_Closing", ex.Message)

        End Try

    End Sub

    Private Sub ExecuteScan(ByVal strScanData As String)
        Try

            ' A string comparison with > is True for any non-empty trimmed text. Blank or
            ' whitespace-only scans drop to the Else branch and get beep code 1.
            If Trim(strScanData) > "" Then

                Dim r2 As Regex = New Regex("[^a-zA-Z0-9]")
                ' Everything except ASCII letters and digits is removed before the prefix tests;
                ' only the (P), (K) and % checks look at the original text. A
                ' scan such as "p-123 45" therefore arrives as "p12345", and the p rule below sets
                ' Part Nbr to "12345".
                Dim strRawData As String = Trim(strScanData)
                strScanData = r2.Replace(strScanData, "")

                ' Handled makes the rules below first-match-wins, in their written order: prefixed
                ' part, quantity, percent, RTI, PO, then whichever field has focus.
                Dim Handled As Boolean = False

                'Check for Part Nbr
                If strRawData.StartsWith("(P)") And Handled = False Then
                    ' The raw text began with "(P)", so the stripped data begins with "P", which
                    ' this removes. For example, "(P)ABC-12" becomes "PABC12" and then "ABC12".
                    strScanData = strScanData.Remove(0, 1)
                    txtPartNbr.Text = Trim(strScanData)
                    txtQuantity.Focus()
                    Handled = True
                End If
                ' The match is case-sensitive, so only a lowercase p qualifies. An uppercase
                ' "P123" without parentheses falls through to the focused-field rules.
                If strScanData.StartsWith("p") And Handled = False Then
                    strScanData = strScanData.Remove(0, 1)
                    txtPartNbr.Text = Trim(strScanData)
                    txtQuantity.Focus()
                    Handled = True
                End If

                'Check for Quantity
                If strScanData.StartsWith("(Q)") And Handled = False Then
                    strScanData = strScanData.Remove(0, 3)
                    txtQuantity.Text = Trim(strScanData)
                    cbPercentFull.Focus()
                    Handled = True
                End If
                ' Scans written as "(Q)12" are caught here, because stripping turned them into
                ' "Q12"; the quantity becomes "12".
                If (strScanData.StartsWith("q") Or strScanData.StartsWith("Q")) And Handled = False Then
                    strScanData = strScanData.Remove(0, 1)
                    txtQuantity.Text = Trim(strScanData)
                    cbPercentFull.Focus()
                    Handled = True
                End If

                'Check for % Full
                If strRawData.EndsWith("%") And Handled = False Then
                    cbPercentFull.Text = Trim(strScanData) & "%"
                    txtBarcodeNbr.Focus()
                    Handled = True
                End If

                'Check for RTI #
                If strScanData.StartsWith("r") And Handled = False Then
                    strScanData = strScanData.Remove(0, 1)
                    txtBarcodeNbr.Text = Trim(strScanData)
                    Handled = True
                End If

                'Check for PO Nbr
                If strRawData.StartsWith("(K)") And Handled = False Then
                    ' A scan of "(K)PO-77" is stripped to "KPO77", and removing the K leaves
                    ' "PO77".
                    strScanData = strScanData.Remove(0, 1)
                    txtPONbr.Text = Trim(strScanData)
                    Handled = True
                End If
                ' A bare k or K prefix counts as a PO only once Part Nbr is filled. Before that,
                ' the scan goes to the focused field with its prefix kept.
                If (strScanData.StartsWith("k") Or strScanData.StartsWith("K")) And Handled = False And txtPartNbr.Text <> "" Then
                    strScanData = strScanData.Remove(0, 1)
                    txtPONbr.Text = Trim(strScanData)
                    Handled = True
                End If

                'SCANNED FIELD
                If txtPartNbr.Focused = True And Handled = False Then
                    ' Unprefixed scans fill the focused field with the stripped text and move
                    ' focus on: Part Nbr to Quantity to % Full, and RTI # to PO Nbr. A scan when
                    ' none of these fields has focus fills nothing.
                    txtPartNbr.Text = Trim(strScanData)
                    txtQuantity.Focus()
                    Handled = True
                End If
                If txtQuantity.Focused = True And Handled = False Then
                    txtQuantity.Text = Trim(strScanData)
                    cbPercentFull.Focus()
                    Handled = True
                End If
                If txtBarcodeNbr.Focused = True And Handled = False Then
                    txtBarcodeNbr.Text = Trim(strScanData)
                    txtPONbr.Focus()
                    Handled = True
                End If
                If txtPONbr.Focused = True And Handled = False Then
                    txtPONbr.Text = Trim(strScanData)
                    Handled = True
                End If

                'AUTO SUBMIT
                'All controls have values

                If (txtQuantity.Text <> "" And txtBarcodeNbr.Text <> "" And txtPartNbr.Text <> "" And cbPercentFull.Text <> "") _
                And m_lLocationID <> 12917 Then
                    ' Reached after every non-blank scan, whether or not it was handled. Outside
                    ' location 12917, quantity, part, % full and either RTI # or a non-barcode
                    ' type are required; at 12917, PO Nbr is also required. Each branch submits
                    ' only when gboolAutoSubmit is set.
                    If (gboolAutoSubmit = True) Then
                        'Call Save routine
                        btnSubmit_Click(Me, EventArgs.Empty)
                        ' btnSubmit_Click is called directly, so its validation, save and reader
                        ' restart run as for a button press. Exit Sub skips the remaining
                        ' branches.
                        Exit Sub
                    End If
                ElseIf (txtQuantity.Text <> "" And cbNonBarcode.Text <> "" And txtPartNbr.Text <> "" And cbPercentFull.Text <> "") _
                 And m_lLocationID <> 12917 Then
                    If (gboolAutoSubmit = True) Then
                        'Call Save routine
                        btnSubmit_Click(Me, EventArgs.Empty)
                        Exit Sub
                    End If
                ElseIf (txtPONbr.Text <> "" And txtQuantity.Text <> "" And txtBarcodeNbr.Text <> "" And txtPartNbr.Text <> "" And cbPercentFull.Text <> "") _
                And m_lLocationID = 12917 Then
                    If (gboolAutoSubmit = True) Then
                        'Call Save routine
                        btnSubmit_Click(Me, EventArgs.Empty)
                        Exit Sub
                    End If
                ElseIf (txtPONbr.Text <> "" And txtQuantity.Text <> "" And cbNonBarcode.Text <> "" And txtPartNbr.Text <> "" And cbPercentFull.Text <> "") _
               And m_lLocationID = 12917 Then
                    If (gboolAutoSubmit = True) Then
                        'Call Save routine
                        btnSubmit_Click(Me, EventArgs.Empty)
                        Exit Sub
                    End If
                End If


            Else
                If m_strDeviceSupport = "HONEYWELL" Then
                    ' Beep code 1 marks a blank scan that was ignored.
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(1)
                End If
            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmCompliance_ExecuteScan", ex.Message)

        End Try
    End Sub

    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            'to execute scannned data
            ExecuteScan(strScanData)

        Catch ex As Exception
            AppXML.ErrorLog("frmShipCore_Scan", ex.Message)
        End Try
    End Sub

    '#Region "Scanning Handlers"

    Private Sub ReaderForm_Activated(ByVal sender As System.Object, ByVal e As EventArgs)
        '
        ' Reprogram event handler (set at form_load) before (re-)activating scanning.
        '
        Scanning.MyEventHandler = ReaderFormEventHandler
        ' Runs on every Activated event. The handler is assigned again before StartRead so that
        ' reads after activation reach MyReader_ReadNotify.
        Scanning.StartRead()
    End Sub
    Private Sub MyReader_ReadNotify(ByVal sender As System.Object, ByVal e As EventArgs)
        '-------------------------------------------------------------------------------------
        ' Handles reading the data.
        '-------------------------------------------------------------------------------------
        Dim TheReaderData As Symbol.Barcode.ReaderData = Scanning.MyReaderData
        ' A successful read is processed and the read started again. The specific result tested
        ' next closes the form. For any other result nothing happens, and no new read is started
        ' here.
        If TheReaderData.Result = Symbol.Results.SUCCESS Then

            HandleData(TheReaderData)

            ' Extend timeout
            Scanning.StartRead()

        ElseIf TheReaderData.Result = CType(-1610612701, Symbol.Results) Then
            ' This result is treated as fatal: the user is told, and the form closes, which runs
            ' the Closing teardown.
            Dim MyString As String = "Read Failed" & ControlChars.CrLf & _
                 "Result = " & TheReaderData.Result.ToString()
            MessageBox.Show(MyString, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
        End If
    End Sub
    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)

        ' Only the decoded text is passed on; no other ReaderData field is used.
        ExecuteScan(TheReaderData.Text)

    End Sub

    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead

        Try

            'to execute scannned data

            ExecuteScan(bre.strDataBuffer)

        Catch ex As Exception
            AppXML.ErrorLog("frmCommission_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the submit count and the fields; nothing already saved is touched.
    ''' </summary>
    Private Sub btnCounter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click

        'Reset counter
        btnCounter.Text = 0

        'Clear and set focus to Part Nbr field
        ResetControls()

    End Sub

    Private Sub miViewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewFile.Click

        Try

            'File on local device will not exist unless saved in offline mode
            If File.Exists(m_sComplianceLog) Then
                ' When gboolLocked is set, the task bar is enabled through Helper before the log
                ' opens. It is not disabled again here.
                If gboolLocked = True Then
                    Helper.EnableTaskBar(True) 'enable taskbar
                End If
                ' Opens the log with the application associated with its file type. The file is
                ' appended on every successful submit, online or offline.
                System.Diagnostics.Process.Start(m_sComplianceLog, "") 'open file
            Else
                'Else display error message
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    ' The bcr path gets no beep here, only the message.
                    Scanning.myBeep(1)
                End If
                MessageBox.Show("No file exists on the handheld scanner.", "Error")
            End If

        Catch ex As Exception
            MessageBox.Show("frmCompliance_miViewFile", ex.Message)
        End Try

    End Sub

    Private Sub cmbNonBarcode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNonBarcode.SelectedIndexChanged

        ' Choosing a non-barcode type clears RTI #, and txtBarcodeNbr_TextChanged clears the type
        ' when RTI # gets text, so at most one of them holds a value. The empty-text guards in
        ' both handlers stop them from triggering each other again.
        Try

            'Verify Non-Barcode is selected
            If cbNonBarcode.Text <> "" Then

                'Remove Barcode Nbr
                txtBarcodeNbr.Text = ""

                'Check for measurements to show
                If cbNonBarcode.Text.StartsWith("NBA Supplier Cardboard") = True Then
                    ' Dimension fields appear only for entries whose display text starts with that
                    ' prefix. Other entries hide them, but their text stays until ResetControls.
                    lblDimensions.Visible = True
                    txtHeight.Visible = True
                    txtLength.Visible = True
                    txtWidth.Visible = True
                Else
                    lblDimensions.Visible = False
                    txtHeight.Visible = False
                    txtLength.Visible = False
                    txtWidth.Visible = False
                End If

            End If

        Catch ex As Exception
            MessageBox.Show("frmCompliance_cmbNonBarcode_SelectedIndexChanged", ex.Message)
        End Try

    End Sub

    Private Sub txtBarcodeNbr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBarcodeNbr.TextChanged

        Try

            If txtBarcodeNbr.Text <> "" Then
                ' Clearing the type also hides the dimension fields, since those apply only to a
                ' chosen non-barcode entry.
                cbNonBarcode.Text = ""
                lblDimensions.Visible = False
                txtHeight.Visible = False
                txtLength.Visible = False
                txtWidth.Visible = False
            End If

        Catch ex As Exception
            MessageBox.Show("frmCompliance_txtBarcodeNbr_TextChanged", ex.Message)
        End Try

    End Sub

    Private Sub cmbPercentFull_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPercentFull.SelectedIndexChanged
        Try

            If cbPercentFull.Text <> "" Then
                ' Choosing a percent moves focus on to RTI #, following the same order as the scan
                ' flow in ExecuteScan.
                txtBarcodeNbr.Focus()
            End If

        Catch ex As Exception
            MessageBox.Show("frmCompliance_cmbPercentFull_SelectedIndexChanged", ex.Message)
        End Try

    End Sub

    Private Sub ResetControls()

        txtPONbr.Text = ""
        txtQuantity.Text = ""
        ' RTI # is cleared before the non-barcode type, and both clears meet the empty-text guards
        ' in their change handlers.
        txtBarcodeNbr.Text = ""
        txtPartNbr.Text = ""
        txtComments.Text = ""
        cbIssues.Text = ""
        ' % Full is set to "0%", not blank, so the auto-submit checks in ExecuteScan treat it as
        ' filled unless the user clears it.
        cbPercentFull.Text = "0%"
        cbNonBarcode.Text = ""
        lblDimensions.Visible = False
        txtHeight.Visible = False
        txtLength.Visible = False
        txtWidth.Visible = False
        txtHeight.Text = ""
        txtLength.Text = ""
        txtWidth.Text = ""
        TabControl1.SelectedIndex = 0

        'Set focus to Part Nbr
        txtPartNbr.Focus()

    End Sub

    Private Sub GetNonSerializedSKUs()

        Try

            ' Binds only a non-empty table: column 0 becomes SelectedValue, sent as the
            ' non-barcode id, and column 1 the shown text, whose last six characters become the
            ' barcode in btnSubmit_Click. An empty table leaves the combo unbound.
            If dtNSContainerTypesListCompliance.Rows.Count <> 0 Then
                cbNonBarcode.DataSource = dtNSContainerTypesListCompliance

                cbNonBarcode.DisplayMember = dtNSContainerTypesListCompliance.Columns(1).ColumnName

                cbNonBarcode.ValueMember = dtNSContainerTypesListCompliance.Columns(0).ColumnName

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmCompliance_GetNonSerializedSKUs", ex.Message)
        End Try

    End Sub

    Private Sub GetIssues()

        Try

            ' Uses the same binding scheme as the container list: column 0 is the value sent as
            ' the issue, and column 1 is the text written to the CSV log.
            If dtIssueList.Rows.Count <> 0 Then
                cbIssues.DataSource = dtIssueList

                cbIssues.DisplayMember = dtIssueList.Columns(1).ColumnName

                cbIssues.ValueMember = dtIssueList.Columns(0).ColumnName

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmCompliance_GetIssues", ex.Message)
        End Try

    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Enter submits through the same handler as the button, and Escape closes the form through
        ' miExit_Click.
        If e.KeyCode = Keys.Return Then
            btnSubmit_Click(Me, EventArgs.Empty)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, EventArgs.Empty)
        End If

    End Sub


End Class
