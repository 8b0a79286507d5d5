' Receives scanned barcodes against a trailer picked from a list that a web service supplies. On
' load, GetTrailers fills the trailer combo, ChangeLanguage sets the captions, and the scanner
' that m_strDeviceSupport names is started. Every scanner's read event ends in ExecuteScan, which
' cleans the code, puts it in txtBarcodeNbr and may call btnSubmit_Click. Submit logs the scan,
' then either stores it offline or posts it to the test or production service, shows the returned
' status and bumps btnCounter. miComplete closes out the trailer the same way, reloads the list
' and resets the counter, while m_lReceiveTrailerID and m_bLoading keep the chosen trailer across
' reloads.
Imports System.Text.RegularExpressions

Public Class frmReceive2

    ''' <summary>
    ''' Honeywell scanner wrapper; its Scan event goes to Scan. Submit turns it off and turns it
    ''' back on in Finally, and closing turns it off and drops the reference.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Holds the delegate to MyReader_ReadNotify; load and each Activated event copy it into
    ''' MyEventHandler so Motorola read notifications reach this form.
    ''' </summary>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only on load for INTERMEC devices; its reads arrive through bcr_BarcodeRead, and it
    ''' is disposed on closing if it exists.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader
    ''' <summary>
    ''' True while GetTrailers rebinds the combo, so cbTrailers_SelectedIndexChanged does not record
    ''' a trailer ID from the binding itself.
    ''' </summary>
    Private m_bLoading As Boolean = False

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
' Both stay 0 unless the barcode matches a row of dtNSRTIList, and are sent as is to the log and
' the service.
Dim intQuantity As Integer = 0, intSKUID As Integer = 0

        Try
            Cursor.Current = Cursors.WaitCursor
            ' Clears the previous result color; this run ends Gold for offline success, LimeGreen
            ' for online success and Crimson for failure or exception.
            btnSubmit.BackColor = Color.Transparent

            Dim sResult As String = "" 'Success
            Dim sError As String = ""

            ' Reading is paused before validation; Finally resumes it on every exit, including the
            ' early Exit Sub returns. Intermec devices are not paused.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StopRead()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
            End If

            ' A selected value of 0 is treated as no trailer chosen, and nothing is logged or
            ' sent.
            If cbTrailers.SelectedValue = 0 Then
                MessageBox.Show("Trailer field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbTrailers.Focus()
                Exit Sub
            End If

            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' Single quotes are doubled so the barcode stays one literal in the Select filter,
            ' e.g. A'B becomes Barcode='A''B'.
            Dim filteredValues As DataRow() = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")
            ' A barcode listed in dtNSRTIList needs a quantity from frmNB, and column 1 of
            ' the matching row becomes intSKUID. For any other barcode both values are sent as 0.
            If filteredValues.Length > 0 Then
                ' Using disposes the dialog on every path out of the block, including the Exit Sub
                ' after Cancel.
                Using myNB As New frmNB
                myNB.ShowDialog()

                ' Cancel discards the scan completely: nothing is logged or sent and the text box
                ' is cleared for a new scan.
                If myNB.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()
                    Exit Sub
                End If

                ' CInt throws on text that is not a number; the Catch below then shows the message
                ' and logs it, and the scan is not sent.
                intQuantity = CInt(myNB.TextBox1.Text)
                intSKUID = CInt(filteredValues(0).Item(1).ToString)
                End Using

            End If

            ' The local log entry is written before any sending, in every mode, so it exists even
            ' when the service call later fails.
            AppXML.SaveLog("RECEIVETRAILER", m_strAccessID, cbTrailers.SelectedValue, txtBarcodeNbr.Text, intSKUID, m_lLocationID, m_lDeviceID, m_strUsername, intQuantity, "", "", "", "", "", "", 0, 0, "", 0)

            ' Offline mode only stores the record for later and turns a failed save into the
            ' offline error text in sResult. Test mode uses DRASADEX_DEV and the other case
            ' DRASADEX, with identical arguments.
            If m_bWorkOffline Then
                If AppXML.SaveOfflineLog("RECEIVETRAILER", m_strAccessID, cbTrailers.SelectedValue, txtBarcodeNbr.Text, intSKUID, m_lLocationID, m_lDeviceID, m_strUsername, intQuantity, "", "", "", "", "", "", 0, 0, "", 0) Then
                    sResult = ""
                Else
                    sResult = m_sLanguageCannotSaveToOfflineMode
                End If
            ElseIf gboolTestMode Then
                Dim RTIService As New DRASADEX_DEV.ReusablesWS

                If m_bUseProxy Then
                    ' A fresh proxy is built for each call from m_strProxyURL, passing the current
                    ' user's default credentials; True makes requests to local addresses bypass
                    ' the proxy.
                    Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                    RTIService.Proxy = myProxy
                End If

                ' sError and sResult are read after this call as its outcome; the two trailing
                ' strings are passed through unchanged.
                RTIService.ReceiveRTITrailer(m_strAccessID, cbTrailers.SelectedValue, txtBarcodeNbr.Text, intSKUID, intQuantity, m_lLocationID, m_lDeviceID, sError, sResult, "ReceiveRTITrailer_Scanner", "ReceiveTrailer_Scanner", m_strUsername)
            Else
                Dim RTIService As New DRASADEX.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                    RTIService.Proxy = myProxy
                End If

                RTIService.ReceiveRTITrailer(m_strAccessID, cbTrailers.SelectedValue, txtBarcodeNbr.Text, intSKUID, intQuantity, m_lLocationID, m_lDeviceID, sError, sResult, "ReceiveRTITrailer_Scanner", "ReceiveTrailer_Scanner", m_strUsername)
            End If


            ' An empty sResult counts as success. A non-empty sError alone is only a warning: it
            ' beeps and shows the text, but the scan is still counted.
            If sResult = "" Then
                If sError <> "" Then
                    If m_strDeviceSupport = "HONEYWELL" Then
                        clsScanner.myBeep(3)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(2)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then
                        Scanning.myBeep(3)
                    End If

                    MessageBox.Show(sError, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End If

                ' Offline success stops at Gold and skips the status lookup, because CheckStatus
                ' needs the service.
                If m_bWorkOffline Then
                    btnSubmit.BackColor = Color.Gold
                Else

                    Dim dt As DataTable
                    If gboolTestMode Then
                        Dim RTIService As New DRASADEX_DEV.ReusablesWS

                        If m_bUseProxy Then
                            Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                            myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                            RTIService.Proxy = myProxy
                        End If

                        ' Looks up the current status of the same barcode; sResult is passed
                        ' again, after the success branch was already chosen.
                        dt = RTIService.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, m_lDeviceID, sResult, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                    Else
                        Dim RTIService As New DRASADEX.ReusablesWS

                        If m_bUseProxy Then
                            Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                            myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                            RTIService.Proxy = myProxy
                        End If

                        dt = RTIService.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, m_lDeviceID, sResult, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                    End If

                    If dt.Rows.Count <> 0 Then
                        ' Only the first row is shown, as lines in this order: column 9, column 0,
                        ' "Location:", columns 1 and 2, then columns 3, 4 and 5 joined as "x, y
                        ' z", column 6, Last Activity from 7, Current Status from 8 and column 14.
                        txtDisplay.Text = dt.Rows(0).Item(9).ToString & vbCrLf & dt.Rows(0).Item(0).ToString & vbCrLf & "Location: " & vbCrLf & _
                        dt.Rows(0).Item(1).ToString & vbCrLf & dt.Rows(0).Item(2).ToString & vbCrLf & dt.Rows(0).Item(3).ToString & ", " & _
                        dt.Rows(0).Item(4).ToString & " " & dt.Rows(0).Item(5).ToString & vbCrLf & dt.Rows(0).Item(6).ToString & vbCrLf & _
                        "Last Activity: " & dt.Rows(0).Item(7).ToString & vbCrLf & "Current Status: " & dt.Rows(0).Item(8).ToString & vbCrLf & _
                        dt.Rows(0).Item(14).ToString
                    Else
                        MessageBox.Show("Barcode information not generated succesfully.", m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If

                    btnSubmit.BackColor = Color.LimeGreen
                End If


                ' The counter lives in the button text; CDbl parses it and the sum is written
                ' back, e.g. "4" becomes "5". Load, Complete and tapping the button reset it to 0.
                btnCounter.Text = CDbl(btnCounter.Text) + 1
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()

                ' Beep code 0 marks success. Failures and warnings use 3 (2 on Intermec), an empty
                ' scan uses 1 and a scanner start failure uses 2.
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If
            Else
                ' Service or offline-save failure: sResult holds the text shown, and neither the
                ' counter nor the barcode field changes, so the scan can be resubmitted.
                btnSubmit.BackColor = Color.Crimson

                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If

                MessageBox.Show(sResult, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson

            ' Four connection error texts are matched exactly and lead to an offer to open
            ' frmSystemCheck; any other exception text is shown as is.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                ' DefaultButton2 makes No the default answer; Yes opens frmSystemCheck without
                ' blocking this form.
                Dim vbStyle = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                If MsgBox(m_sLanguageCheckInternet, vbStyle, "WAVE reusables") = MsgBoxResult.Yes Then
                    Dim frmSystemCheck As New frmSystemCheck
                    frmSystemCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If

            ' Every exception is logged after the user has seen it, under this method's name.
            AppXML.ErrorLog("frmReceive2_btnSubmit_Click", ex.Message)

        Finally
            ' Runs after both the early validation exits and exceptions, so a scanner paused above
            ' is always restarted.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StartRead()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
            End If

            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the title, submit caption, trailer label and both menu captions for five languages; any
    ''' other value leaves the existing texts, and errors are only logged.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Receive From Trailer"
                btnSubmit.Text = "SUBMIT"
                Label2.Text = "Trailer"
                miExit.Text = "Exit"
                miComplete.Text = "Complete"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Recibir de Remolque"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "Remolque"
                miExit.Text = "Salida"
                miComplete.Text = "Completar"
            ElseIf sLanguage = "German" Then
                Me.Text = "Empfangen von Wohnwagen"
                btnSubmit.Text = "EINREICHEN"
                Label2.Text = "Wohnwagen"
                miExit.Text = "Ausgang"
                miComplete.Text = "Komplett"
            ElseIf sLanguage = "French" Then
                Me.Text = "Recevoir de Remorque"
                btnSubmit.Text = "ENVOYER"
                Label2.Text = "Remorque"
                miExit.Text = "Sortie"
                miComplete.Text = "Compléter"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Recebe de Reboque"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "Reboque"
                miExit.Text = "Saída"
                miComplete.Text = "Completo"
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive2_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Trailers are loaded and the counter reset before any scanner is started. A scanner that
    ''' fails to start shows an error and beeps, but the form stays open for typed entry.
    ''' </summary>
    Private Sub frmReceive2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor

            GetTrailers()
            btnCounter.Text = 0

            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                ' The notify objects are initialised before the scanner is turned on.
                objScanner.InitializeNotifyObjects()

                If Not objScanner.TurnOnScanner Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New Intermec.DataCollection.BarcodeReader
                ' Starts reading on a background thread; each read is raised as BarcodeRead.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                If InitReader() Then
                    ' MyEventHandler is pointed at this form's handler, and the Activated handler
                    ' repeats this and restarts reading whenever the form is activated again.
                    ReaderFormEventHandler = AddressOf MyReader_ReadNotify
                    MyEventHandler = ReaderFormEventHandler
                    AddHandler Me.Activated, AddressOf ReaderForm_Activated
                    StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If
            End If

            txtBarcodeNbr.Focus()

            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive2_Load", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases whichever scanner load started; errors are shown and logged, and the close is never
    ''' cancelled here.
    ''' </summary>
    Private Sub frmReceive2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                If Not bcr Is Nothing Then
                    bcr.Dispose()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive2_Closing", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The one entry point for scans from all three device types.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' Any string that is not blank after trimming compares greater than the empty string.
            If Trim(strScanData) > "" Then
                ' Every character outside ASCII letters and digits is removed, e.g. "AB-12 3"
                ' becomes "AB123".
                Dim r As New Regex("[^a-zA-Z0-9]")
                strScanData = r.Replace(strScanData, "")
                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()
                ' With gboolAutoSubmit each scan is submitted at once; otherwise it waits in the
                ' field for the submit button or Enter.
                If gboolAutoSubmit Then btnSubmit_Click(Me, System.EventArgs.Empty)
                Exit Sub
            Else
                ' A blank scan only beeps with code 1 and leaves the field untouched.
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(1)
                End If
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive2_ExecuteScan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the trailers for m_lLocationID to the combo, with column 1 as the display text and
    ''' column 0 as the value; the members are set only when rows came back.
    ''' </summary>
    Private Sub GetTrailers()
        Try
            m_bLoading = True
            Dim dt As DataTable

            Dim sError As String = ""

            If gboolTestMode Then
                Dim RTIService As New DRASADEX_DEV.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                    RTIService.Proxy = myProxy
                End If

                dt = RTIService.ReceiveTrailersByLocation(m_strAccessID, m_lLocationID, m_strUsername, sError, "ReceiveTrailersByLocation_Scanner", "ReceiveTrailer_Scanner")
            Else
                Dim RTIService As New DRASADEX.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                    RTIService.Proxy = myProxy
                End If

                dt = RTIService.ReceiveTrailersByLocation(m_strAccessID, m_lLocationID, m_strUsername, sError, "ReceiveTrailersByLocation_Scanner", "ReceiveTrailer_Scanner")
            End If

            ' A service error is shown and the combo keeps its previous data source.
            If sError <> "" Then
                MsgBox(sError)
            Else
                cbTrailers.DataSource = dt

                If dt.Rows.Count <> 0 Then
                    cbTrailers.DisplayMember = dt.Columns(1).ColumnName
                    cbTrailers.ValueMember = dt.Columns(0).ColumnName
                End If
            End If

            ' Cleared before the selection below, so that selection does reach
            ' cbTrailers_SelectedIndexChanged and can record the trailer ID.
            m_bLoading = False

            ' With no remembered trailer (0), the first row is selected, or none when the list is
            ' empty; otherwise the remembered trailer is reselected by value, e.g. after Complete
            ' reloads the list.
            If m_lReceiveTrailerID = 0 Then
                If dt.Rows.Count <> 0 Then
                    cbTrailers.SelectedIndex = 0
                Else
                    cbTrailers.SelectedIndex = -1
                End If
            Else
                cbTrailers.SelectedValue = m_lReceiveTrailerID
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive2_GetTrailers", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Honeywell reads pass straight to ExecuteScan, and errors are only logged.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive_Scan", ex.Message)
        End Try
    End Sub

#Region "Motorola-Zebra Methods"
    ''' <summary>
    ''' Each time the form is activated, MyEventHandler points back to this form's handler and a new
    ''' read is started.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        MyEventHandler = ReaderFormEventHandler
        StartRead()
    End Sub

    ''' <summary>
    ''' SUCCESS hands the data on and starts the next read. E_SYN_UNKNOWNMESSAGE shows the result
    ''' and closes the form. Any other result starts no new read here, so reading resumes at the
    ''' next activation.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TheReaderData As Symbol.Barcode.ReaderData = MyReaderData
        Select Case TheReaderData.Result
            Case Symbol.Results.SUCCESS
                HandleData(TheReaderData)
                StartRead()
            Case SDK_Results.E_SYN_UNKNOWNMESSAGE
                Dim strError As String = "Read Failed" & vbCrLf & _
                      "Result = " & TheReaderData.Result.ToString()
                MessageBox.Show(strError, "ReadNotify")
                MessageBox.Show("The application will now exit.")
                Me.Close()
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' Passes only the decoded text on to ExecuteScan.
    ''' </summary>
    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub
#End Region

#Region "Intermec"

#Region "Handle BarcodeReadEvents"
    ' Handle the read events from the scanner
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        ' The Intermec read buffer goes to ExecuteScan, and errors are only logged.
        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive_Scan", ex.Message)
        End Try
    End Sub
#End Region

#End Region

    Private Sub cbTrailers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTrailers.SelectedIndexChanged
        Try
            ' Skips null or empty selections; both checks are evaluated because And does not
            ' short-circuit.
            If Not cbTrailers.SelectedValue Is DBNull.Value And Not cbTrailers.SelectedValue Is Nothing Then
                ' Keeps a nonzero trailer ID from column 0 of the selected row, outside of
                ' loading, so GetTrailers can select it again after a reload.
                If CType(cbTrailers.SelectedItem, DataRowView).Row.Item(0) <> 0 And m_bLoading = False Then m_lReceiveTrailerID = CType(cbTrailers.SelectedItem, DataRowView).Row.Item(0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive2_cbTrailers_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes out the selected trailer: the offline path logs RECEIVETRAILERCOMPLETE with an empty
    ''' barcode and zero SKU and quantity, and the online path sends the same values to
    ''' ReceiveRTITrailerComplete. Only sResult decides success.
    ''' </summary>
    Private Sub miComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miComplete.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = Color.Transparent

            Dim sResult As String = ""

            ' The same rule as submit: a selected value of 0 blocks completion before anything is
            ' stored or sent.
            If cbTrailers.SelectedValue = 0 Then
                MessageBox.Show("Trailer field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbTrailers.Focus()
                Exit Sub
            End If

            If m_bWorkOffline Then
                If AppXML.SaveOfflineLog("RECEIVETRAILERCOMPLETE", m_strAccessID, cbTrailers.SelectedValue, "", "0", m_lLocationID, m_lDeviceID, m_strUsername, "0", "", "", "", "", "", "", 0, 0, "", 0) Then
                    sResult = ""
                Else
                    sResult = m_sLanguageCannotSaveToOfflineMode
                End If
            ElseIf gboolTestMode Then
                Dim RTIService As New DRASADEX_DEV.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                    RTIService.Proxy = myProxy
                End If

                RTIService.ReceiveRTITrailerComplete(m_strAccessID, cbTrailers.SelectedValue, "", 0, 0, m_lLocationID, m_lDeviceID, sResult, "ReceiveRTITrailerComplete_Scanner", "ReceiveTrailer_Scanner", m_strUsername)
            Else
                Dim RTIService As New DRASADEX.ReusablesWS

                If m_bUseProxy Then
                    Dim myProxy As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials()
                    RTIService.Proxy = myProxy
                End If

                RTIService.ReceiveRTITrailerComplete(m_strAccessID, cbTrailers.SelectedValue, "", 0, 0, m_lLocationID, m_lDeviceID, sResult, "ReceiveRTITrailerComplete_Scanner", "ReceiveTrailer_Scanner", m_strUsername)
            End If


            If sResult = "" Then
                If m_bWorkOffline Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' After completion the trailer list is reloaded (online only, as it calls the web
                ' service) and the scan counter starts again from 0. Unlike submit, the scanner is
                ' not paused during completion, and Motorola devices get no beep here.
                If Not m_bWorkOffline Then
                    GetTrailers()
                End If

                btnCounter.Text = 0
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()

                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                End If
            Else
                ' Failure shows sResult first and then beeps with code 1, unlike submit, which
                ' beeps with code 3 before the message.
                btnSubmit.BackColor = Color.Crimson
                MessageBox.Show(sResult, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                End If
            End If

        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson

            ' The same connection error handling as submit, with the same four exact texts.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim vbStyle = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                If MsgBox(m_sLanguageCheckInternet, vbStyle, "WAVE reusables") = MsgBoxResult.Yes Then
                    Dim frmSystemCheck As New frmSystemCheck
                    frmSystemCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If

            AppXML.ErrorLog("frmReceive2_miComplete_Click", ex.Message)

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Tapping the counter resets it to 0 without touching the trailer or the service.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Enter behaves like the submit button and Escape like the exit menu, using the same handlers.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

End Class
