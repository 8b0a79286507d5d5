' A barcode audit screen that reads codes from one of three scanner families and submits each code
' as an audit record. The global m_strDeviceSupport picks the family: Honeywell through
' clsScanner, Intermec through BarcodeReader, or Motorola through Scanning. Load starts the chosen
' reader and Closing releases it. Each reader's callback ends in ExecuteScan, which strips the
' code down to letters and digits, places it in txtBarcodeNbr and can call btnSubmit_Click
' directly. Submit writes a local log, then either stores the record for offline use or sends it
' to the test or live web service, and treats an empty sReturnMsg as success.
Imports System.Drawing
Imports Symbol.Barcode
Imports System.Net
Imports Intermec.DataCollection
Imports System.Text.RegularExpressions
Imports System.ComponentModel

Public Class frmAudit

    ''' <summary>
    ''' Used only when the device is Honeywell; its Scan event is routed to the Scan handler, and
    ''' Closing sets it to Nothing after turning the scanner off.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Kept as a field so ReaderForm_Activated can hand the same Motorola delegate back to Scanning
    ''' each time the form regains focus.
    ''' </summary>
    Private ReaderFormEventHandler As System.EventHandler = Nothing
    ''' <summary>
    ''' Created only in Load when the device is Intermec, so it stays Nothing for other devices and
    ''' Closing checks for that before disposing.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Reached from the button, from the Enter key in Form_KeyDown, and from ExecuteScan when
    ''' gboolAutoSubmit is set, so it must cope with being called with Me as the sender.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = Color.Transparent
            Dim sReturnMsg As String = ""

            ' Honeywell and Motorola reading is halted while a record is being submitted; Intermec
            ' keeps reading. The Finally block restarts both, including after the early Exit Sub
            ' for an empty barcode.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' An empty barcode stops the submit before anything is logged, and the warning message
            ' is built from Label3's text.
            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show(Label3.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            'Save Log
            SaveLog("AUDIT", m_strAccessID, 0, txtBarcodeNbr.Text, txtReference.Text, m_lLocationID, m_lDeviceID, m_strUsername, cbTypes.Text, "", "", "", "", "", "", 0, 0, "", 0)

            'If work offline
            If m_bWorkOffline = True Then
                'Save Audit log to use later when work online
                If SaveAuditLog("AUDIT", m_strAccessID, cbTypes.Text, txtBarcodeNbr.Text, txtReference.Text, m_lLocationID, m_lDeviceID, m_strUsername) = True Then
                    ' An empty sReturnMsg is the success signal for the colour, counter and beep
                    ' logic below.
                    sReturnMsg = ""
                Else
                    sReturnMsg = m_sLanguageCannotSaveToOfflineMode
                End If
            Else

                'if using Test Web Services
                If gboolTestMode = True Then
                    'declaring web service
                    Dim ws As New DRASADEX_DEV.ReusablesWS
                    ' The proxy is set only when m_bUseProxy is on; otherwise the service object's
                    ' proxy is left untouched. The same steps are repeated for the live service
                    ' below.
                    Dim myProxy As IWebProxy
                    If m_bUseProxy Then
                        myProxy = New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = CredentialCache.DefaultCredentials
                        ws.Proxy = myProxy
                    End If
                    ' Success is judged from sReturnMsg after this call. It starts empty, so the
                    ' submit counts as succeeded unless the call leaves text in it.
                    ws.AuditRTI(m_strAccessID, m_lLocationID, m_lDeviceID, txtBarcodeNbr.Text, txtReference.Text, sReturnMsg, "Audit_Scanner", "Audit_Scanner", m_strUsername)
                Else
                    'declaring web service
                    Dim ws As New DRASADEX.ReusablesWS
                    Dim myProxy As IWebProxy
                    If m_bUseProxy Then
                        myProxy = New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = CredentialCache.DefaultCredentials
                        ws.Proxy = myProxy
                    End If
                    ws.AuditRTI(m_strAccessID, m_lLocationID, m_lDeviceID, txtBarcodeNbr.Text, txtReference.Text, sReturnMsg, "Audit_Scanner", "Audit_Scanner", m_strUsername)
                End If
            End If

            ' The button colour shows where the record went: gold when it was stored offline,
            ' green when it was sent online.
            If sReturnMsg = "" Then
                If m_bWorkOffline Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' Counts successful submits since load or since the counter was last tapped, for
                ' example "4" becomes 5. Failed or empty submits do not change it.
                btnCounter.Text = CDbl(btnCounter.Text) + 1
                txtBarcodeNbr.Focus()
                ' Focus moves to the barcode box and the box is cleared, ready for the next scan.
                txtBarcodeNbr.Text = ""
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If
            Else
                ' A non-empty message marks the button crimson, plays the device's failure beep
                ' and shows the message text.
                btnSubmit.BackColor = Color.Crimson
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If

                MessageBox.Show(sReturnMsg, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Network failures are detected by exact message text. A message with any other
            ' wording goes to the generic error box instead of the connection prompt.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" _
            Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim iReturnCode As Integer
                ' DefaultButton2 makes "No" the preselected answer, so frmSystemCheck opens only
                ' when the user explicitly picks "Yes".
                Dim msgStyle As Integer = MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question
                iReturnCode = MsgBox(m_sLanguageCheckInternet, msgStyle, "WAVE reusables")
                If iReturnCode = MsgBoxResult.Yes Then
                    Dim objfrm As New frmSystemCheck
                    objfrm.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' Logged in both branches, after the user has answered the dialog.
            ErrorLog("frmAudit_btnSubmit_Click", ex.Message)

        Finally
            ' Runs after success, failure, exception or the empty-barcode exit, so the paused
            ' reader is always started again.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If

            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A language name not listed here leaves the designer texts unchanged. Label3, which the
    ''' required-field warning quotes, is not set here.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Audit"
                btnSubmit.Text = "SUBMIT"
                Label2.Text = "Type"
                Label1.Text = "Reference #"
                miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Auditar"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "Tipo"
                Label1.Text = "Número de referencia"
                miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "Audit"
                btnSubmit.Text = "EINREICHEN"
                Label2.Text = "Art"
                Label1.Text = "Referenznummer"
                miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Audit"
                btnSubmit.Text = "ENVOYER"
                Label2.Text = "Type"
                Label1.Text = "Numéro de réference"
                miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Auditoria"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "Modelo"
                Label1.Text = "Número de referência"
                miExit.Text = "Saída"
            End If
        Catch ex As Exception
            ErrorLog("frmAudit_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmAudit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The counter starts at zero each time the form loads, so it counts submits for this
            ' session of the form only.
            btnCounter.Text = 0
            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                ' The notify objects are set up before the scanner is turned on. If turning it on
                ' fails, the form stays open, so the barcode can still be typed in by hand.
                objScanner.InitializeNotifyObjects()
                'Turn on the scanner
                If objScanner.TurnOnScanner() = False Then
                    'Failure
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New BarcodeReader()
                ' ThreadedRead(True) starts reading, and results arrive in bcr_BarcodeRead.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                'Initialize the MC50 Reader
                If Scanning.InitReader() Then
                    'Create the EventHandler delegate
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)

                    'Specify where the Event Handler process will take place
                    Scanning.MyEventHandler = ReaderFormEventHandler

                    'Attach a handler to handle gaining focus
                    AddHandler Activated, AddressOf ReaderForm_Activated

                    'Start the Reader
                    Scanning.StartRead()
                Else
                    'Failure
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If
            End If

            txtBarcodeNbr.Focus()
            ' Selecting index 0 requires cbTypes to hold at least one item; otherwise the
            ' exception is shown and logged by the Catch below.
            cbTypes.SelectedIndex = 0
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmAudit_Load", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each device family is released its own way. An exception here is shown but does not cancel
    ''' the close.
    ''' </summary>
    Private Sub frmAudit_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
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
            ErrorLog("frmAudit_Closing", ex.Message)
        End Try
    End Sub

    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' The emptiness test runs before stripping, so a scan made only of symbols, such as
            ' "--", passes this test and leaves txtBarcodeNbr empty. An auto-submit then stops at
            ' the required-field warning.
            If Trim(strScanData) > "" Then
                'Remove all characters that arent letters or numbers
                Dim re As New Regex("[^a-zA-Z0-9]") ' all non alhpa numericals chars
                strScanData = re.Replace(strScanData, "") ' delete the chars
                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()
                ' With auto-submit on, the scanned code is sent right away, without pressing
                ' SUBMIT.
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, System.EventArgs.Empty)
                End If
            Else
                ' A blank or whitespace-only scan only plays a beep; the text box is left as it
                ' was.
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
            ErrorLog("frmAudit_ExecuteScan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Honeywell reads arrive through the clsScanner Scan event and take the same path as the other
    ''' devices.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            ErrorLog("frmShipCore_Scan", ex.Message)
        End Try
    End Sub

#Region "Motorola Scanner"

    ' Notifies the appliation when this form is beginning to gain
    ' focus, such as when switching back to this form
    ' (either via Alt+Tab or minimizing another window)
    Private Sub ReaderForm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '
        ' This handler will run whenever this form gains focus.
        ' We need to register our call-back (again) to handle
        ' events because another reader application may have
        ' taken focus and changed them
        '
        Scanning.MyEventHandler = ReaderFormEventHandler
        'Start the Reader
        Scanning.StartRead()
    End Sub

    ' Handles Read Notify events
    Private Sub MyReader_ReadNotify(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A successful read is processed and the reader is started again for the next scan.
        ' E_SCN_READINCOMPATIBLE closes the form. Any other result does nothing here, so the
        ' reader is not restarted from this method.
        Dim MyReaderData As ReaderData = Scanning.MyReaderData

        If MyReaderData.Result = Symbol.Results.SUCCESS Then
            ' Take the data from the reader as a ReaderData object, and send it to be processed
            HandleData(MyReaderData)

            'Start the Reader
            Scanning.StartRead()

        ElseIf MyReaderData.Result = Symbol.Results.E_SCN_READINCOMPATIBLE Then
            Dim msg As String = "Read Failed" & vbCrLf & "Result = " & MyReaderData.Result.ToString()

            MessageBox.Show(msg, "ReadNotify")
            MessageBox.Show("The application will now exit.")

            Me.Close()
            Return
        End If
    End Sub

    'Handle Data by putting the barcode data into the textbox
    Private Sub HandleData(ByVal TheReaderData As ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

#End Region

#Region "INTERMEC"

    ' Handles Read Notify events
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        ' Intermec delivers the raw buffer, which goes through the same cleanup and auto-submit
        ' path as the other devices.
        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            ErrorLog("frmAudit_Scan", ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Tapping the counter resets the session count to zero.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter submits the current barcode and Escape closes the form, the same as the SUBMIT
        ' button and the Exit menu.
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

End Class
