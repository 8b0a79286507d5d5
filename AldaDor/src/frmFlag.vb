' Flags a barcode that is either scanned or typed in. Input comes from one of three scanner back
' ends, chosen by m_strDeviceSupport, or from the keyboard. ExecuteScan cleans the input and
' passes it to btnSubmit_Click, which writes a local log and then either stores the record offline
' or sends it through a ReusablesWS web service proxy. Each device branch follows the same
' sequence: the scanner is started in Load, paused during every submit, restarted in the submit's
' Finally block and released on Closing. Barcodes listed in dtNSRTIList must pass a quantity
' dialog first, and a counter button tallies successful submissions.
Imports System.Xml
Imports System.Windows.Forms

Public Class frmFlag

    ''' <summary>
    ''' Used only on the HONEYWELL path: its Scan event is handled by Scan, and Closing turns it off
    ''' and sets it to Nothing.
    ''' </summary>
    Private WithEvents objScanner As New AldaDor.clsScanner
    ''' <summary>
    ''' Keeps the MOTOROLA read delegate in a field so ReaderForm_Activated can hand the same
    ''' handler back to Scanning each time the form becomes active.
    ''' </summary>
    Dim ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only in Load on the INTERMEC path; its BarcodeRead event feeds ExecuteScan, and
    ''' Closing disposes it only if it was created.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader

    ''' <summary>
    ''' Shows the outcome through the button colour: Transparent while working, Gold for an offline
    ''' save, LimeGreen for an online send and Crimson for any failure. ExecuteScan (auto-submit)
    ''' and the Enter key also call this handler directly.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = Color.Transparent
            Dim rowNS() As DataRow
            Dim strErrMessage As String = ""

            Dim iQuantity As Integer = 0, iSKUID As Integer = 0

            iQuantity = 0
            iSKUID = 0

            ' Pauses the scanner so a new scan cannot overwrite the barcode field mid-submit; the
            ' Finally block restarts it even after an early Exit Sub. The INTERMEC reader is not
            ' paused here.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' A type is required only while the combo is shown; when repair types are hidden this
            ' check is skipped and 0 is sent as the type.
            If cbTypes.SelectedValue = 0 And gboolHideRepairTypes = False Then
                MessageBox.Show(Me.Label1.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbTypes.Focus()
                Exit Sub
            End If

            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show(Me.Label3.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            Else
                ' Doubles single quotes so the DataTable filter stays valid for typed input, e.g.
                ' A'1 becomes Barcode='A''1'.
                rowNS = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")
                ' Barcodes listed in dtNSRTIList need a quantity before they can be submitted.
                ' Cancelling clears the field and aborts before anything is logged or sent.
                If rowNS.Length > 0 Then
                    Using frmQty As New frmNB
                    frmQty.ShowDialog()
                    If frmQty.DialogResult = DialogResult.Cancel Then
                        txtBarcodeNbr.Text = ""
                        txtBarcodeNbr.Focus()
                        Exit Sub
                    Else
                        ' CInt throws on non-numeric or empty text, which lands in the Catch block
                        ' as a generic error. The SKU comes from column 1 of the first matching
                        ' row.
                        iQuantity = CInt(frmQty.TextBox1.Text)
                        iSKUID = CInt(rowNS(0).Item(1).ToString)
                    End If
                    End Using
                End If
            End If

            ' Writes the log entry before the offline or online save, so it is recorded even if
            ' that later save fails.
            Call AppXML.SaveLog("FLAG", m_strAccessID, cbTypes.SelectedValue, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0)

            If m_bWorkOffline = True Then
                'running on the handheld
                'save logs to XML files and send the XML to the server when the connection is availble
                If AppXML.SaveOfflineLog("FLAG", m_strAccessID, cbTypes.SelectedValue, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0) = True Then
                    strErrMessage = ""
                Else
                    strErrMessage = m_sLanguageCannotSaveToOfflineMode
                End If

            Else
                ' Chooses between two proxy classes whose blocks are otherwise identical, so any
                ' change to one block must be repeated in the other.
                If gboolTestMode = True Then
                    Dim proxy As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy = True Then
                        'Set Proxy
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        ' The current user's default credentials authenticate to the proxy; the
                        ' True argument to WebProxy bypasses the proxy for local addresses.
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        proxy.Proxy = myProxy
                    End If

                    If gboolHideRepairTypes = True Then
                        ' With repair types hidden, 0 is sent as the type. The check below treats
                        ' strErrMessage still being empty after this call as success.
                        proxy.Flag(m_strAccessID, 0, Me.txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, strErrMessage, "Flag_Scanner", "FlagRTI_Scanner", m_strUsername)
                    Else
                        proxy.Flag(m_strAccessID, Me.cbTypes.SelectedValue, Me.txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, strErrMessage, "Flag_Scanner", "FlagRTI_Scanner", m_strUsername)
                    End If
                Else
                    Dim proxy As New DRASADEX.ReusablesWS
                    If m_bUseProxy = True Then
                        'Set Proxy
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        proxy.Proxy = myProxy
                    End If

                    If gboolHideRepairTypes = True Then
                        proxy.Flag(m_strAccessID, 0, Me.txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, strErrMessage, "Flag_Scanner", "FlagRTI_Scanner", m_strUsername)
                    Else
                        proxy.Flag(m_strAccessID, Me.cbTypes.SelectedValue, Me.txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, strErrMessage, "Flag_Scanner", "FlagRTI_Scanner", m_strUsername)
                    End If
                End If
            End If

            ' On success the field is cleared and refocused for the next scan and beep code 0
            ' plays; failure plays codes 3 or 2 depending on the device and shows the message.
            If strErrMessage = "" Then
                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' CDbl reads the counter text and the sum is stored back as text; Load and
                ' btnCounter_Click reset it to 0.
                btnCounter.Text = CDbl(btnCounter.Text) + 1
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()
                If m_strDeviceSupport = "HONEYWELL" Then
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
                MessageBox.Show(strErrMessage, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Matches exact message text: these network failures offer to open frmSystemCheck, and
            ' any other exception shows its raw message.
            If ex.Message = "Unable to read data from the transport connection." Or _
               ex.Message = "Unable to connect to the remote server" Or _
               ex.Message = "The remote name could not be resolved" Or _
               ex.Message = "Could not establish connection to network." Then
                Dim iAns As Object
                Dim sMessage As String
                sMessage = m_sLanguageCheckInternet
                iAns = MsgBox(sMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "WAVE reusables")
                If iAns = vbYes Then
                    Dim frmSysCheck As New frmSystemCheck
                    frmSysCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' Every exception is written to the error log after the user has been told.
            Call AppXML.ErrorLog("frmFlag_btnSubmit_Click", ex.Message)
        Finally
            ' Runs on every path, including validation exits, so the scanner paused at the start
            ' is always restarted.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only these five language names change the captions; any other value keeps the designer text.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Flag RTI"
                Me.btnSubmit.Text = "SUBMIT"
                Me.Label1.Text = "Type"
                Me.miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Bandera RTI"
                Me.btnSubmit.Text = "ENVIAR"
                Me.Label1.Text = "Tipo"
                Me.miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "Flagge RTI"
                Me.btnSubmit.Text = "EINREICHEN"
                Me.Label1.Text = "Art"
                Me.miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Marque RTI"
                Me.btnSubmit.Text = "ENVOYER"
                Me.Label1.Text = "Type"
                Me.miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Bandeira RTI"
                Me.btnSubmit.Text = "ENVIAR"
                Me.Label1.Text = "Modelo"
                Me.miExit.Text = "Saída"
            End If
        Catch ex As Exception
            Call AppXML.ErrorLog("frmFlag_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the counter, sets up the type list and captions, then starts whichever scanner
    ''' m_strDeviceSupport names. A scanner start failure shows a message and beep code 2, but the
    ''' form stays open.
    ''' </summary>
    Private Sub frmFlag_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Me.btnCounter.Text = 0

            If gboolHideRepairTypes = True Then
                Me.cbTypes.Visible = False
                Me.Label1.Visible = False
                ' With the type controls hidden, the barcode label and box move up to take their
                ' place.
                Me.Label3.Location = New Point(4, 5)
                Me.txtBarcodeNbr.Location = New Point(4, 27)
            Else
                GetTypes()
                Me.cbTypes.Visible = True
                Me.Label1.Visible = True
            End If
            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                ' New instance of barcode reader 
                bcr = New Intermec.DataCollection.BarcodeReader

                ' Use ThreadedRead
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' The handler is stored in Scanning and also hooked to Activated so reading
                ' resumes whenever the form is reactivated.
                If Scanning.InitReader() Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If
            End If
            Me.txtBarcodeNbr.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmFlag_Load", ex.Message)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases the device that Load started, using the same m_strDeviceSupport branch.
    ''' </summary>
    Private Sub frmFlag_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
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
            Call AppXML.ErrorLog("frmFlag_Closing", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shared entry point for all three scanner paths. Non-blank input is stripped to ASCII letters
    ''' and digits, e.g. "AB-12 3" becomes "AB123". Blank or whitespace-only input only plays beep
    ''' code 1.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' The string comparison is True for any text left after trimming.
            If Trim(strScanData) > "" Then

                Dim r As New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")
                strScanData = r.Replace(strScanData, "")

                Me.txtBarcodeNbr.Text = Trim(strScanData)

                Me.btnSubmit.Focus()
                ' With auto-submit on, a successful scan submits right away without a key press.
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, System.EventArgs.Empty)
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
            Call AppXML.ErrorLog("frmFlag_ExecuteScan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the combo to dtTypeList, with column 0 as the value and column 1 as the shown text,
    ''' then selects the first item. The submit check treats a selected value of 0 as no type
    ''' chosen.
    ''' </summary>
    Private Sub GetTypes()
        Try
            If dtTypeList.Rows.Count > 0 Then
                With Me.cbTypes
                    .DataSource = dtTypeList
                    .DisplayMember = dtTypeList.Columns(1).ColumnName
                    .ValueMember = dtTypeList.Columns(0).ColumnName
                End With
            End If

            ' Runs even when the list was not bound; any resulting exception is shown and logged
            ' below.
            Me.cbTypes.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmFlag_GetTypes", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the HONEYWELL scanner's Scan event.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmShipCore_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Restores this form's read handler and re-arms the reader each time the form is activated.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()
    End Sub

    ''' <summary>
    ''' A successful read is processed and the reader re-armed for the next barcode. One specific
    ''' failure code shows the result and closes the form, and other results are not acted on here.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)
        Dim TheReaderData As Symbol.Barcode.ReaderData = Scanning.MyReaderData
        If (TheReaderData.Result = Symbol.Results.SUCCESS) Then
            HandleData(TheReaderData)
            Scanning.StartRead()
        ElseIf (TheReaderData.Result = CType(&HA0000023, Symbol.Results)) Then
            Dim s As String = "Read Failed" + ControlChars.CrLf + "Result = " + TheReaderData.Result.ToString
            MessageBox.Show(s, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
        End If
    End Sub

    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

    ''' <summary>
    ''' Handles the INTERMEC reader's BarcodeRead event and passes its data buffer to ExecuteScan.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmFlag_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the counter resets the tally to zero.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        Me.btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Enter submits and Escape closes, by calling the same handlers the button and menu use.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
      Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
