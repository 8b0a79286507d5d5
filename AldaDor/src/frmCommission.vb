Imports System.Windows.Forms

''' <summary>
''' Commissions a new RTI barcode into a SKU at the device's location. Offline the record is
''' queued as COMMISSION (SKU in field 2, barcode in 3, human-readable in 4) for
''' AppXML.UploadLogFile to replay.
''' </summary>
Public Class frmCommission

    ''' <summary>
    ''' Created for every device type, but only the "HONEYWELL" branches switch it on and off. Its
    ''' Scan event feeds ExecuteScan through the Scan handler below.
    ''' </summary>
    Private WithEvents objScanner As New AldaDor.clsScanner
    ''' <summary>
    ''' Kept in a field so ReaderForm_Activated can hand the same delegate back to
    ''' Scanning.MyEventHandler each time the form is reactivated.
    ''' </summary>
    Dim ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Stays Nothing unless the device is "INTERMEC". Load creates it and Closing disposes it, and
    ''' its BarcodeRead event goes to bcr_BarcodeRead.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader

    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Resets the colour left by the previous submit, so a submit that stops at a
            ' required-field check shows neither success nor failure.
            btnSubmit.BackColor = Color.Transparent
            Dim strErrMessage As String = ""

            ' The Finally block turns the scanner back on after every exit path.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' No SKU selected leaves SelectedValue Nothing, which compares equal to 0.
            If cbSKU.SelectedValue = 0 Then
                MessageBox.Show(Me.Label1.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbSKU.Focus()
                Exit Sub
            End If

            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show(Me.Label3.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' Every submit that passes the checks is written by SaveLog first, whatever the online
            ' or offline step then returns. The same argument list goes to SaveOfflineLog below.
            Call AppXML.SaveLog("COMMISSION", m_strAccessID, cbSKU.SelectedValue, txtBarcodeNbr.Text, txtHumanReadable.Text, m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0)

            ' Offline, success only means the record was queued. A False return becomes the error
            ' text and takes the Crimson branch below.
            If m_bWorkOffline = True Then
                If AppXML.SaveOfflineLog("COMMISSION", m_strAccessID, cbSKU.SelectedValue, txtBarcodeNbr.Text, txtHumanReadable.Text, m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0) = True Then
                    strErrMessage = ""
                Else
                    strErrMessage = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                ' Quantity 0 and an empty reference, as the offline replay sends them.
                If gboolTestMode = True Then
                    ' Test mode and live mode make the same CommissionRTI call with the same
                    ' arguments and differ only in the service class created.
                    Dim proxy As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy = True Then
                        ' The True argument bypasses the proxy for local addresses, and
                        ' DefaultCredentials sends the current user's credentials to the proxy.
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        proxy.Proxy = myProxy
                    End If
                    ' Success is judged by strErrMessage being empty after this call. An exception
                    ' thrown by the call is handled in the Catch block instead.
                    proxy.CommissionRTI(m_strAccessID, cbSKU.SelectedValue, txtBarcodeNbr.Text, txtHumanReadable.Text, 0, m_lLocationID, m_lDeviceID, "", strErrMessage, "CommissionRTI_Scanner", "Commission_Scanner", m_strUsername)
                Else
                    Dim proxy As New DRASADEX.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        proxy.Proxy = myProxy
                    End If
                    proxy.CommissionRTI(m_strAccessID, cbSKU.SelectedValue, txtBarcodeNbr.Text, txtHumanReadable.Text, 0, m_lLocationID, m_lDeviceID, "", strErrMessage, "CommissionRTI_Scanner", "Commission_Scanner", m_strUsername)
                End If
            End If

            ' The button colour tells outcomes apart: Gold for queued offline, LimeGreen for sent
            ' online, Crimson for a reported error or an exception.
            If strErrMessage = "" Then
                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' Counts successful submits since the form loaded or since the counter was last
                ' tapped. Load sets it to 0 before any submit, so CDbl parses a count written by
                ' this method or btnCounter_Click.
                btnCounter.Text = CDbl(btnCounter.Text) + 1
                ' The SKU stays selected for the next RTI.
                txtBarcodeNbr.Text = ""
                txtHumanReadable.Text = ""
                ' Focus returns to the RTI # so that the next scan starts a new pair in
                ' ExecuteScan.
                txtBarcodeNbr.Focus()
                ' Success plays tone 0. The failure branch below plays 3, or 2 on "INTERMEC", and
                ' a blank scan in ExecuteScan plays 1.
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
            ' Network failures are recognised by the exact English text of the exception message.
            ' Any other wording falls through to the raw message box.
            If ex.Message = "Unable to read data from the transport connection." Or _
               ex.Message = "Unable to connect to the remote server" Or _
               ex.Message = "The remote name could not be resolved" Or _
               ex.Message = "Could not establish connection to network." Then
                Dim iAns As Object
                ' DefaultButton2 makes No the default, so the system check form opens only on an
                ' explicit Yes.
                iAns = MsgBox(m_sLanguageCheckInternet, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "WAVE reusables")
                If iAns = vbYes Then
                    Dim frmSysCheck As New frmSystemCheck
                    frmSysCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' Every exception is logged here, after the user has answered whichever prompt was
            ' shown.
            Call AppXML.ErrorLog("frmCommission_btnSubmit_Click", ex.Message)
        Finally
            ' Also runs after the Exit Sub of each required-field check, so the scanner stopped at
            ' the start is back on even when nothing was submitted. "INTERMEC" is neither stopped
            ' nor restarted here.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miExit.Click
        ' Closing the form raises Closing, which releases the scanner for the active device type.
        Me.Close()
    End Sub

    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            ' An unrecognised language leaves the designer text. Label1 and Label3 are never
            ' translated here, and their text begins the required-field messages in
            ' btnSubmit_Click.
            If sLanguage = "English" Then
                Me.Text = "Commission RTI"
                Me.btnSubmit.Text = "SUBMIT"
                Me.Label2.Text = "Human Readable"
                Me.miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Comisionar RTI"
                Me.btnSubmit.Text = "ENVIAR"
                Me.Label2.Text = "Texto legible"
                Me.miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "RTI in Betrieb nehmen"
                Me.btnSubmit.Text = "EINREICHEN"
                Me.Label2.Text = "Klartext"
                Me.miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Mise en service RTI"
                Me.btnSubmit.Text = "ENVOYER"
                Me.Label2.Text = "Texte lisible"
                Me.miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Comissionar RTI"
                Me.btnSubmit.Text = "ENVIAR"
                Me.Label2.Text = "Texto legível"
                Me.miExit.Text = "Saída"
            End If
        Catch ex As Exception
            Call AppXML.ErrorLog("frmCommission_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmCommission_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' The counter starts at 0 so btnSubmit_Click can convert it with CDbl and add to it.
            Me.btnCounter.Text = 0

            ' The SKU list and the language are set up before any scanner is switched on.
            GetSKUs()
            ' Hiding the human-readable field also changes how ExecuteScan routes each scan.
            If gboolHideHumanReadable = True Then
                Me.Label2.Visible = False
                Me.txtHumanReadable.Visible = False
            End If
            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()
                ' A failed start is reported with tone 2, but the form stays open for typed entry.
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New Intermec.DataCollection.BarcodeReader
                ' Reads from this reader arrive through the BarcodeRead event handled by
                ' bcr_BarcodeRead.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                If Scanning.InitReader() Then
                    ' The handler is stored before it is given to Scanning so ReaderForm_Activated
                    ' can restore the same delegate later.
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    ' Activated re-arms the reader whenever the form comes back to the front.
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
            Call AppXML.ErrorLog("frmCommission_Load", ex.Message)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub frmCommission_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                ' Because the field is WithEvents, assigning Nothing after turning the scanner off
                ' also detaches the Scan handler.
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' TermReader ends the reader that Load started with InitReader.
                Scanning.TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                ' bcr is still Nothing if Load threw before creating it, so it is checked first.
                If Not bcr Is Nothing Then
                    bcr.Dispose()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmCommission_Closing", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A scan fills the RTI # first. While the human-readable field is shown, the next scan fills
    ''' it and submits; a scan with both filled starts a new pair.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        ' Trim(strScanData) > "" is true for any text left after trimming, so only blank or
        ' all-space scans reach the tone in the Else branch.
        Try
            If Trim(strScanData) > "" Then
                ' Every character outside A-Z, a-z and 0-9 is removed, so "AB-12 " becomes "AB12".
                ' A scan made only of symbols becomes empty and is still written to a field.
                Dim r As New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")
                strScanData = Trim(r.Replace(strScanData, ""))

                ' Example with the human-readable field shown: with both fields empty, scan "AB12"
                ' fills the RTI # and exits. The next scan "XY9" finds the RTI # filled and the
                ' human-readable empty, so it skips this block and fills the human-readable. A
                ' third scan with both filled begins again here.
                If gboolHideHumanReadable = False And (txtBarcodeNbr.Text = "" Or txtHumanReadable.Text <> "") Then
                    Me.txtBarcodeNbr.Text = strScanData
                    Me.txtHumanReadable.Text = ""
                    Me.txtHumanReadable.Focus()
                    Exit Sub
                End If

                ' With the human-readable field hidden, the block above is skipped, so every scan
                ' replaces the RTI # and is ready to submit at once.
                If gboolHideHumanReadable = True Then
                    Me.txtBarcodeNbr.Text = strScanData
                Else
                    Me.txtHumanReadable.Text = strScanData
                End If
                Me.btnSubmit.Focus()
                ' Auto-submit calls btnSubmit_Click directly, so its checks, tones and scanner
                ' restart all apply. Without it, the user presses SUBMIT or Enter.
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, System.EventArgs.Empty)
                End If
            Else
                ' Tone 1 marks a blank scan, and the fields are left unchanged.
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
            Call AppXML.ErrorLog("frmCommission_ExecuteScan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' dtContainerTypesList has no blank first row, so nothing is preselected and a SKU must be
    ''' picked before the first submit.
    ''' </summary>
    Private Sub GetSKUs()
        Try
            ' An empty table leaves the combo box unbound.
            If dtContainerTypesList.Rows.Count > 0 Then
                With Me.cbSKU
                    .DataSource = dtContainerTypesList
                    .DisplayMember = dtContainerTypesList.Columns(1).ColumnName
                    .ValueMember = dtContainerTypesList.Columns(0).ColumnName
                End With
            End If
            ' Placed outside the If so the box is cleared even when the table is empty, leaving
            ' the SKU check in btnSubmit_Click to block the submit.
            Me.cbSKU.SelectedIndex = -1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmCommission_GetSKUs", ex.Message)
        End Try
    End Sub

    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ' Wraps ExecuteScan so that an exception raised through the Scan event is only logged.
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmCommission_Scan", ex.Message)
        End Try
    End Sub

    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
        ' Scanning holds one MyEventHandler at a time, so this takes it back for this form and
        ' then restarts reading.
        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()
    End Sub

    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)
        Dim TheReaderData As Symbol.Barcode.ReaderData = Scanning.MyReaderData
        ' Only a successful read is passed on and followed by StartRead. The one result code
        ' tested next closes the form, and any other result leaves reading un-restarted here.
        If (TheReaderData.Result = Symbol.Results.SUCCESS) Then
            HandleData(TheReaderData)
            Scanning.StartRead()
        ElseIf (TheReaderData.Result = CType(&HA0000023, Symbol.Results)) Then
            Dim s As String = "Read Failed" + ControlChars.CrLf + "Result = " + TheReaderData.Result.ToString
            MessageBox.Show(s, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            ' Me.Close runs frmCommission_Closing, which calls TermReader.
            Me.Close()
        End If
    End Sub

    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            ' strDataBuffer carries the reader's decoded text into the same ExecuteScan path used
            ' by the other devices.
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmCommission_bcr_BarcodeRead", ex.Message)
        End Try
    End Sub

    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        ' Tapping the counter resets the running count of successful submits.
        Me.btnCounter.Text = 0
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
      Handles Me.KeyDown
        ' Enter submits whatever the fields hold, and Escape closes the form the same way as the
        ' Exit menu item.
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
