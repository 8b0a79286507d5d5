Imports System.Windows.Forms

''' <summary>
''' Replaces an RTI's barcode: the old barcode and the new one are scanned in turn. Offline the
''' record is queued as CHANGERTI with the old barcode in field 3 and the new one in 4.
''' </summary>
Public Class frmChangeRTI

    ''' <summary>
    ''' For HONEYWELL devices this object raises Scan with the read text. Closing sets it to
    ''' Nothing, which also detaches the Scan handler because the field is WithEvents.
    ''' </summary>
    Private WithEvents objScanner As New AldaDor.clsScanner
    ''' <summary>
    ''' One delegate to MyReader_ReadNotify, reused by Load and ReaderForm_Activated when they fill
    ''' the shared Scanning.MyEventHandler slot.
    ''' </summary>
    Dim ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created in Load only for INTERMEC devices. It is Nothing otherwise, hence the test in
    ''' Closing.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader

    ''' <summary>
    ''' Sends one old-to-new barcode change, queued offline when m_bWorkOffline is set and otherwise
    ''' sent to the web service. It then shows the result by colour, beep and message. The Submit
    ''' button, ExecuteScan with auto-submit, and Enter in Form_KeyDown all call it. On a MOTOROLA
    ''' auto-submit it runs inside MyReader_ReadNotify, whose later StartRead leaves the read posted
    ''' by the Finally block in place.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Removes the colour of the last outcome while this submit is in progress.
            btnSubmit.BackColor = Color.Transparent
            ' Stays empty on success. Only this string decides the outcome after the offline and
            ' online branches.
            Dim strErrMessage As String = ""

            ' The Finally block turns the scanner back on after every exit path.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' The old barcode is checked first, then the new one, so a message names only the
            ' first missing field. Neither check lets anything be logged or sent, and both exits
            ' still run the Finally block.
            If txtOldBarcode.Text = "" Then
                MessageBox.Show(Me.Label1.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtOldBarcode.Focus()
                Exit Sub
            End If

            If txtNewBarcode.Text = "" Then
                MessageBox.Show(Me.Label3.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtNewBarcode.Focus()
                Exit Sub
            End If

            ' Logged for every validated submit, online or offline and before the result is known,
            ' with the same arguments the offline queue receives.
            Call AppXML.SaveLog("CHANGERTI", m_strAccessID, 0, txtOldBarcode.Text, txtNewBarcode.Text, m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0)

            ' Offline, nothing is sent to the service; success means the record was queued and is
            ' shown in Gold.
            If m_bWorkOffline = True Then
                If AppXML.SaveOfflineLog("CHANGERTI", m_strAccessID, 0, txtOldBarcode.Text, txtNewBarcode.Text, m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0) = True Then
                    strErrMessage = ""
                Else
                    strErrMessage = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                ' gboolTestMode chooses the DRASADEX_DEV service class over DRASADEX. The proxy
                ' setup and arguments are the same in both branches.
                If gboolTestMode = True Then
                    Dim proxy As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy = True Then
                        ' True bypasses the proxy for local addresses, and the device's default
                        ' credentials are used with the proxy server.
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        proxy.Proxy = myProxy
                    End If
                    ' ChangeRTI takes the username before the device ID, an order unlike
                    ' AssociateRTI's. Afterwards only an empty strErrMessage counts as success,
                    ' and exceptions go to the Catch block.
                    proxy.ChangeRTI(m_strAccessID, txtOldBarcode.Text, txtNewBarcode.Text, m_lLocationID, m_strUsername, m_lDeviceID, strErrMessage, "ChangeRTI_Scanner", "ChangeRTI_Scanner")
                Else
                    Dim proxy As New DRASADEX.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        proxy.Proxy = myProxy
                    End If
                    proxy.ChangeRTI(m_strAccessID, txtOldBarcode.Text, txtNewBarcode.Text, m_lLocationID, m_strUsername, m_lDeviceID, strErrMessage, "ChangeRTI_Scanner", "ChangeRTI_Scanner")
                End If
            End If

            If strErrMessage = "" Then
                ' Gold shows a record queued offline and LimeGreen one accepted by the service.
                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' Implicit conversion turns "7" into 8 and back to text. The counter counts
                ' successful changes since Load or the last reset.
                btnCounter.Text = CDbl(btnCounter.Text) + 1
                ' Both barcodes are cleared on success, and focus returns to the old-barcode field
                ' for the next pair.
                txtOldBarcode.Text = ""
                txtNewBarcode.Text = ""
                txtOldBarcode.Focus()
                ' Beep code 0 is the good-result sound on each device type.
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If
            Else
                ' On failure both barcodes stay for correction. Because both are filled, the next
                ' scan starts a new pair in ExecuteScan.
                btnSubmit.BackColor = Color.Crimson
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    ' The Intermec branch uses code 2 where the others use 3.
                    clsScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If
                MessageBox.Show(strErrMessage, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Only these exact message texts lead to the question about the network connection.
            ' Any other exception shows its own message.
            If ex.Message = "Unable to read data from the transport connection." Or _
               ex.Message = "Unable to connect to the remote server" Or _
               ex.Message = "The remote name could not be resolved" Or _
               ex.Message = "Could not establish connection to network." Then
                Dim iAns As Object
                ' DefaultButton2 makes No the default, so frmSystemCheck opens only on Yes.
                iAns = MsgBox(m_sLanguageCheckInternet, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "WAVE reusables")
                If iAns = vbYes Then
                    Dim frmSysCheck As New frmSystemCheck
                    frmSysCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' Logged for every exception, connection-related or not.
            Call AppXML.ErrorLog("frmChangeRTI_btnSubmit_Click", ex.Message)
        Finally
            ' The Intermec reader was never paused by this method, so it needs no action here.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Closing runs after this and releases the reader of the current device type.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Captions for five languages, with Label1 and Label3 also supplying the names in the
    ''' required-field warnings. Any other value leaves the designer texts.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Change RTI"
                Me.btnSubmit.Text = "SUBMIT"
                Me.Label1.Text = "Old RTI #"
                Me.Label3.Text = "New RTI #"
                Me.miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Cambiar RTI"
                Me.btnSubmit.Text = "ENVIAR"
                Me.Label1.Text = "RTI # anterior"
                Me.Label3.Text = "Nuevo RTI #"
                Me.miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "RTI ändern"
                Me.btnSubmit.Text = "EINREICHEN"
                Me.Label1.Text = "Alte RTI #"
                Me.Label3.Text = "Neue RTI #"
                Me.miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Changer RTI"
                Me.btnSubmit.Text = "ENVOYER"
                Me.Label1.Text = "Ancien RTI #"
                Me.Label3.Text = "Nouveau RTI #"
                Me.miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Alterar RTI"
                Me.btnSubmit.Text = "ENVIAR"
                Me.Label1.Text = "RTI # antigo"
                Me.Label3.Text = "Novo RTI #"
                Me.miExit.Text = "Saída"
            End If
        Catch ex As Exception
            Call AppXML.ErrorLog("frmChangeRTI_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmChangeRTI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Reset on every load, so the count covers only this visit to the form.
            Me.btnCounter.Text = 0

            ChangeLanguage(m_sLanguage)

            ' Exactly one reader API is started, chosen by m_strDeviceSupport. An unknown value
            ' starts none and leaves typed entry.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()
                ' InitializeNotifyObjects must come before TurnOnScanner. On False the failure is
                ' shown, but the form stays usable by typing.
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New Intermec.DataCollection.BarcodeReader
                ' Scans then arrive in bcr_BarcodeRead through the Handles clause on the
                ' WithEvents field.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' InitReader keeps a reader created by another form, so only this form's handler
                ' and first read are set here.
                If Scanning.InitReader() Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    ' The shared slot holds one handler for all forms, so this form now receives
                    ' every Motorola scan.
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    ' On each reactivation this form reclaims the shared slot and reposts a read,
                    ' because a form opened over it may have replaced both.
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
                    ' Code 2 marks the failed start, and the form remains open.
                    Scanning.myBeep(2)
                End If
            End If
            Me.txtOldBarcode.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmChangeRTI_Load", ex.Message)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases the reader for the current device type. TermReader also disposes the shared
    ''' Motorola reader and clears it in Scanning.
    ''' </summary>
    Private Sub frmChangeRTI_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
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
            Call AppXML.ErrorLog("frmChangeRTI_Closing", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The first scan fills the old barcode and the second the new one, which submits. A scan with
    ''' both filled (after a failed submit) starts a new pair.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' True for any scan that is not blank after trimming. A blank scan gets the warning
            ' beep, and both fields stay as they were.
            If Trim(strScanData) > "" Then
                ' Letters and digits only, so "X 100-5" becomes "X1005". Spaces, symbols and
                ' control characters are removed.
                Dim r As New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")
                strScanData = Trim(r.Replace(strScanData, ""))

                ' The first scan fills the old barcode and the second the new one. A scan with
                ' both fields already filled replaces the old barcode and clears the new one,
                ' beginning again.
                If txtOldBarcode.Text = "" Or txtNewBarcode.Text <> "" Then
                    Me.txtOldBarcode.Text = strScanData
                    Me.txtNewBarcode.Text = ""
                    Me.txtNewBarcode.Focus()
                    Exit Sub
                End If

                ' Focus goes to Submit so the pair can be sent by Enter or a tap when auto-submit
                ' is off.
                Me.txtNewBarcode.Text = strScanData
                Me.btnSubmit.Focus()
                ' With gboolAutoSubmit set, the second scan submits immediately through the same
                ' method as the button.
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, System.EventArgs.Empty)
                End If
            Else
                If m_strDeviceSupport = "HONEYWELL" Then
                    ' Code 1 is the empty-scan warning.
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(1)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            Call AppXML.ErrorLog("frmChangeRTI_ExecuteScan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ExecuteScan already catches and shows its own errors, so this handler only logs anything
    ''' that gets past it.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmChangeRTI_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Attached in Load only when the Motorola reader started.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()
    End Sub

    ''' <summary>
    ''' Called via Scanning.MyEventHandler once Scanning has stored the completed read in
    ''' MyReaderData. The read is taken from there rather than from e.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)
        Dim TheReaderData As Symbol.Barcode.ReaderData = Scanning.MyReaderData
        ' The next read is posted only after this scan, and any auto-submit it caused, has
        ' finished.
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

    ''' <summary>
    ''' Passes Motorola text to ExecuteScan, shared with the other readers.
    ''' </summary>
    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

    ''' <summary>
    ''' Intermec reads arrive here with the text in strDataBuffer; errors are only logged.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmChangeRTI_bcr_BarcodeRead", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the counter to zero; the barcode fields are not touched.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        Me.btnCounter.Text = 0
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
      Handles Me.KeyDown
        ' Enter runs the full submit, validation included. Escape closes the form through
        ' miExit_Click.
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
