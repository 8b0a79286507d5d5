' Links a scanned item barcode to a service ticket, either through a web service call or, when
' working offline, through a local offline log. Scans arrive from one of three reader stacks
' chosen by m_strDeviceSupport (the objScanner Scan event, the bcr BarcodeRead event, or the
' Scanning notify handler), and every one of them funnels into ExecuteScan. ExecuteScan either
' loads a ticket, by setting m_lTicketID and calling GetInfo, or fills the barcode box and
' optionally submits. m_lTicketID is the shared state: GetInfo resets it to 0 whenever the lookup
' fails, and btnSubmit_Click refuses to submit while it is 0.
Option Strict Off
Option Explicit On

Imports System.Text.RegularExpressions

Public Class frmServiceTicket

    ''' <summary>
    ''' Ticket currently loaded on the form; 0 means no ticket, which blocks submitting.
    ''' </summary>
    Private m_lTicketID As Integer = 0

    ''' <summary>
    ''' Declared WithEvents so its Scan event reaches the Scan handler; it is switched on and off
    ''' only in the HONEYWELL branches.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <remarks>Reader EventHandler variable used to determine current form's EventHandler</remarks>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only in the INTERMEC branch of Load and disposed in Closing, so it stays Nothing for
    ''' the other device types.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader

    ''' <summary>
    ''' Runs from the button, from the Enter key in Form_KeyDown and from auto-submit in
    ''' ExecuteScan. The outcome shows as the button colour: gold for an offline save, lime green
    ''' for an online save and crimson for any failure.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        Try
            Cursor.Current = Cursors.WaitCursor
            ' Clears the colour left by the previous submit so that an old result is not mistaken
            ' for this one.
            btnSubmit.BackColor = Color.Transparent

            Dim strErrorMessage As String = ""
            ''''''''''''''''''''''''''''''''''''''''''''''''
            'Turn off scanner.
            ''''''''''''''''''''''''''''''''''''''''''''''''
            If m_strDeviceSupport = "HONEYWELL" Then

                ' Pauses reading so no new scan arrives while this submit is running; the Finally
                ' block turns it back on.
                Me.objScanner.TurnOffScanner()

            ElseIf m_strDeviceSupport = "MOTOROLA" Then

                Scanning.StopRead()

            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''
            'Criteria Check
            ''''''''''''''''''''''''''''''''''''''''''''''''
            If m_lTicketID = 0 Then

                ' The ticket box is re-enabled because GetInfo disables it after a successful
                ' lookup.
                MessageBox.Show(Me.Label3.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtTicketNbr.Enabled = True
                txtTicketNbr.Focus()
                Exit Sub
            End If

            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show(Me.Label1.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' Written before the offline or online branch, so every attempt that passes validation
            ' is logged whatever its outcome.
            AppXML.SaveLog("SERVICETICKET", m_strAccessID, 0, txtTicketNbr.Text, txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0)

            If m_bWorkOffline = True Then

                ' In offline mode success depends only on the Boolean this call returns; no web
                ' service is contacted.
                If AppXML.SaveOfflineLog("SERVICETICKET", m_strAccessID, 0, txtTicketNbr.Text, txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0) = True Then

                    strErrorMessage = ""

                Else

                    strErrorMessage = m_sLanguageCannotSaveToOfflineMode

                End If

            Else

                ' Test and production services take the same call; when m_bUseProxy is set, each
                ' one goes through the configured proxy with the current default credentials.
                If gboolTestMode = True Then
                    Dim ws As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy Then
                        Dim objProxy As Net.WebProxy = New Net.WebProxy(m_strProxyURL, True)
                        objProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = objProxy
                    End If
                    ' The ticket sent is m_lTicketID, not the ticket box text. Success is judged
                    ' afterwards only by strErrorMessage still being empty.
                    ws.TicketSaveRTI(m_strAccessID, m_lTicketID, txtBarcodeNbr.Text, m_lDeviceID, strErrorMessage, "TicketSaveRTI_Scanner", "TicketSaveRTI_Scanner", m_strUsername)
                Else
                    Dim ws As New DRASADEX.ReusablesWS
                    If m_bUseProxy Then
                        Dim objProxy As Net.WebProxy = New Net.WebProxy(m_strProxyURL, True)
                        objProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = objProxy
                    End If
                    ws.TicketSaveRTI(m_strAccessID, m_lTicketID, txtBarcodeNbr.Text, m_lDeviceID, strErrorMessage, "TicketSaveRTI_Scanner", "TicketSaveRTI_Scanner", m_strUsername)
                End If

            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'ErrorMessage = empty ==> Save Sucessful
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If strErrorMessage = "" Then

                ' An offline save gets no counter increment, no beep and no refresh of the ticket
                ' details.
                If m_bWorkOffline = True Then

                    btnSubmit.BackColor = Color.Gold

                Else
                    ' With Option Strict Off the text is converted to a number, incremented and
                    ' stored back as text, so "4" becomes "5".
                    btnCounter.Text = btnCounter.Text + 1
                    btnSubmit.BackColor = Color.LimeGreen
                    If m_strDeviceSupport = "HONEYWELL" Then
                        Call clsScanner.myBeep(0)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        Call clsScanner.myINTBeep(0)
                    ElseIf (m_strDeviceSupport = "MOTOROLA") Then
                        Scanning.myBeep(0)
                    End If

                    ' Reloads the ticket details so the display reflects the save just made.
                    GetInfo()

                End If

                ''Clear Non-Key Value fields
                txtBarcodeNbr.Text = ""

                'Set Focus
                txtBarcodeNbr.Focus()

            Else
                ' m_lTicketID is kept on failure, so the same ticket stays loaded and another
                ' barcode can be tried.
                btnSubmit.BackColor = Color.Crimson
                txtDisplay.Text = ""
                If m_strDeviceSupport = "HONEYWELL" Then
                    Call clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    Call clsScanner.myINTBeep(1)
                ElseIf (m_strDeviceSupport = "MOTOROLA") Then
                    Scanning.myBeep(3)
                End If

                MessageBox.Show(strErrorMessage, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)

            End If


        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Network failures are recognised only by an exact match of the exception text; any
            ' other text falls to the plain message box below.
            If ex.Message = "Unable to read data from the transport connection." Or _
                    ex.Message = "Unable to connect to the remote server" Or _
                    ex.Message = "The remote name could not be resolved" Or _
                    ex.Message = "Could not establish connection to network." Then
                Dim intResult As Integer
                ' DefaultButton2 on a Yes/No box makes No the default answer.
                Dim intStyle As Integer = MsgBoxStyle.DefaultButton2 Or _
                    MsgBoxStyle.Exclamation Or _
                    MsgBoxStyle.YesNo
                intResult = MsgBox(m_sLanguageCheckInternet, intStyle, "WAVE reusables")
                If intResult = MsgBoxResult.Yes Then
                    Dim objSystemCheck As New frmSystemCheck
                    objSystemCheck.Show()
                End If
            Else
                MessageBox.Show(ex.Message, "WAWE reusables", MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)
            End If
            AppXML.ErrorLog("frmServiceTicket_btnSubmit_Click", ex.Message)

        Finally
            ' Finally also runs after the Exit Sub calls in the validation steps, so the scanner
            ' resumes even when nothing was submitted.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf (m_strDeviceSupport = "MOTOROLA") Then
                Scanning.StartRead()
            End If
            Cursor.Current = Cursors.Default

        End Try

    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Sets the form title and the two captions for the five listed languages; any other value
    ''' leaves the captions as they are.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try

            If sLanguage = "English" Then

                Me.Text = "Service Ticket"
                btnSubmit.Text = "SUBMIT"
                miExit.Text = "Exit"

            ElseIf sLanguage = "Spanish" Then

                Me.Text = "Ver Estado"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Salida"

            ElseIf sLanguage = "German" Then

                Me.Text = "Prüfen Status"
                btnSubmit.Text = "EINREICHEN"
                miExit.Text = "Ausgang"

            ElseIf sLanguage = "French" Then

                Me.Text = "Vérifier Statut"
                btnSubmit.Text = "ENVOYER"
                miExit.Text = "Sortie"

            ElseIf sLanguage = "Portuguese" Then

                Me.Text = "Verificar Estado"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Saída"

            End If

        Catch ex As Exception
            AppXML.ErrorLog("frmServiceTicket_ChangeLanguage", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Resets the counter, applies the language, then starts whichever reader matches
    ''' m_strDeviceSupport.
    ''' </summary>
    Private Sub frmServiceTicket_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor

            btnCounter.Text = 0
            'Change the Language
            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()

                ' A False return means the reader could not be started; the user is warned and the
                ' form stays open.
                If Not Me.objScanner.TurnOnScanner() Then

                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    Call clsScanner.myBeep(2)

                End If

            ElseIf m_strDeviceSupport = "INTERMEC" Then

                ' No explicit Read call is needed because threaded reading delivers scans through
                ' bcr_BarcodeRead.
                bcr = New Intermec.DataCollection.BarcodeReader

                ' Enable barcode reads without having to call its Read() method.
                bcr.ThreadedRead(True) ' it won't be enabled by default in forms with a menu


            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' The handler is set up and reading started only if the reader initialised.
                If Scanning.InitReader Then

                    'Create an EventHandler variable to reference the form's current EventHandler
                    ReaderFormEventHandler = AddressOf MyReader_ReadNotify
                    Scanning.MyEventHandler = ReaderFormEventHandler

                    'Since more than one form uses the Scanner there is a need to determine if the
                    'current form is the one using the Scanner and fire the form's EventHandler
                    AddHandler Me.Activated, AddressOf Me.ReaderForm_Activated
                    'Start scan read
                    Scanning.StartRead()
                Else

                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)

                End If

            End If

            'Set focus
            txtTicketNbr.Focus()

            Cursor.Current = Cursors.Default


        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmServiceTicket_Load", ex.Message)

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases the reader used by this form's device type before the form goes away.
    ''' </summary>
    Private Sub frmServiceTicket_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                ' Clearing the field also stops its WithEvents handler from firing for this form.
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                If bcr IsNot Nothing Then
                    bcr.Dispose()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmServiceTicket_Closing", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sorts a scan into a ticket or an item barcode. For example, "TKT-000123" becomes
    ''' "TKT000123", then "000123" once the prefix is removed, and CInt gives ticket 123. "AB 12/3"
    ''' becomes "AB123" and goes into the barcode box.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try

            ' Empty or whitespace-only scans only sound the error beep.
            If Trim(strScanData) > "" Then

                ''''''''''''''''''''''''''''''''''''''''''''''''
                'Remove all special characters
                ''''''''''''''''''''''''''''''''''''''''''''''''
                Dim objRegEx As New Regex("[^a-zA-Z0-9]")
                ' Prefix matching runs on the cleaned text, so separators in the label do not stop
                ' a "TKT" prefix from being found.
                strScanData = objRegEx.Replace(strScanData, "")

                ''''''''''''''''''''''''''''''''''''''''''''''''
                'Parsing
                ''''''''''''''''''''''''''''''''''''''''''''''''

                If strScanData.StartsWith("TKT") Then
                    ''''''''''''''''''''''''''''''''''''''''
                    'Service Ticket
                    ''''''''''''''''''''''''''''''''''''''''
                    m_lTicketID = CInt(strScanData.Remove(0, 3))
                    ' GetInfo either confirms the ticket and locks the ticket box, or resets
                    ' m_lTicketID to 0.
                    GetInfo()
                    ' Moves focus to the barcode box, ready for the item scan that follows the
                    ' ticket.
                    txtBarcodeNbr.Focus()

                Else
                    ''''''''''''''''''''''''''''''''''''''''
                    'RTI BarcodeNbr
                    ''''''''''''''''''''''''''''''''''''''''
                    txtBarcodeNbr.Text = Trim(strScanData)
                    ' Focus on the submit button lets the Enter key submit when auto-submit is
                    ' off.
                    btnSubmit.Focus()

                    ''''''''''''''''''''''''''''''''''''''''
                    'Auto Submit
                    '''''''''''''''''''''''''''''''''''''''
                    If gboolAutoSubmit = True Then
                        ' Submits immediately with the ticket already loaded, and is still subject
                        ' to the ticket check in btnSubmit_Click.
                        btnSubmit_Click(Me, System.EventArgs.Empty)
                    End If

                End If

            Else

                If m_strDeviceSupport = "HONEYWELL" Then
                    Call clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    Call clsScanner.myINTBeep(1)
                ElseIf (m_strDeviceSupport = "MOTOROLA") Then
                    Scanning.myBeep(1)
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmServiceTicket_ExecuteScan", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Entry point for the HONEYWELL reader through objScanner.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmShipCore_Scan", ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Attached in Load for the MOTOROLA branch. It points the shared Scanning handler back at this
    ''' form and restarts reading each time the form is activated.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, _
    ByVal e As System.EventArgs)
        'Set the form's EventHandler when the form is activated
        Scanning.MyEventHandler = Me.ReaderFormEventHandler
        Scanning.StartRead()
    End Sub

    ''' <summary>
    ''' Only a successful read posts another read. Results other than the two handled here are
    ''' ignored, and reading resumes on the next Activated event.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, _
    ByVal e As EventArgs)
        'Interprets ReaderData, sends it to the screen, and posts another read

        Dim TheReaderData As Symbol.Barcode.ReaderData
        TheReaderData = Scanning.MyReaderData

        If TheReaderData.Result = Symbol.Results.SUCCESS Then

            'Send Data to the screen
            HandleData(TheReaderData)

            ' Read another bar code.
            Scanning.StartRead()

        ElseIf TheReaderData.Result = Symbol.Results.E_SCN_READINCOMPATIBLE Then

            Dim Result As String
            Result = "Read Failed" & vbNewLine & _
                    "Result = " & _
                    CType(TheReaderData.Result, Symbol.Results).ToString()
            MessageBox.Show(Result, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            ' Closing the form runs frmServiceTicket_Closing, which ends the reader through
            ' TermReader.
            Close()
            Return
        End If
    End Sub

    ''' <summary>
    ''' Passes the decoded text from the MOTOROLA path into the same ExecuteScan used by the other
    ''' readers.
    ''' </summary>
    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        Me.ExecuteScan(TheReaderData.Text)

    End Sub
    ''' <remarks>Activates our app once the user pulls the trigger on the scanner</remarks>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            ExecuteScan(bre.strDataBuffer)

        Catch ex As Exception
            AppXML.ErrorLog("frmServiceTicket_Scan", ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Looks up m_lTicketID through the test or production service and expects exactly one row
    ''' back. On success it shows eleven columns and locks the ticket box. On an error text, a row
    ''' count other than one, or an exception, it resets m_lTicketID to 0 and reopens the ticket
    ''' box.
    ''' </summary>
    Private Sub GetInfo()
        Try

            Cursor.Current = Cursors.WaitCursor
            Dim strErrorMessage As String = ""

            Dim DataSet As DataTable

            If gboolTestMode = True Then
                Dim ws As New DRASADEX_DEV.ReusablesWS
                If m_bUseProxy Then
                    Dim objProxy As Net.WebProxy = New Net.WebProxy(m_strProxyURL, True)
                    objProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = objProxy
                End If

                ' The call has to leave strErrorMessage empty for the returned table to be used.
                DataSet = ws.TicketSTatus(m_strAccessID, m_lTicketID, m_lDeviceID, strErrorMessage, "TicketStatus_Scanner", "ServiceTicket_Scanner", m_strUsername)

            Else
                Dim ws As New DRASADEX.ReusablesWS
                If m_bUseProxy Then
                    Dim objProxy As Net.WebProxy = New Net.WebProxy(m_strProxyURL, True)
                    objProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = objProxy
                End If

                DataSet = ws.TicketSTatus(m_strAccessID, m_lTicketID, m_lDeviceID, strErrorMessage, "TicketStatus_Scanner", "ServiceTicket_Scanner", m_strUsername)
            End If

            If strErrorMessage = "" Then

                ' Zero rows and more than one row are both treated as no information.
                If DataSet.Rows.Count = 1 Then

                    txtTicketNbr.Text = m_lTicketID

                    ' Columns 0 to 10 are joined one per line, so the table must have at least
                    ' eleven columns.
                    txtDisplay.Text = DataSet.Rows(0).Item(0).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(1).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(2).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(3).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(4).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(5).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(6).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(7).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(8).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(9).ToString & _
                        vbNewLine & DataSet.Rows(0).Item(10).ToString

                    ' Locking the box keeps the typed ticket number from drifting away from
                    ' m_lTicketID.
                    txtTicketNbr.Enabled = False

                Else

                    ' Resetting to 0 makes btnSubmit_Click reject submits until a valid ticket is
                    ' loaded.
                    m_lTicketID = 0

                    txtTicketNbr.Enabled = True
                    MessageBox.Show("There is no information for this Ticket #", m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)

                End If

            Else

                m_lTicketID = 0

                txtTicketNbr.Enabled = True
                MessageBox.Show(strErrorMessage, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1)

            End If

        Catch ex As Exception
            ' Any exception, including a failed table read, leaves the form with no ticket loaded.
            m_lTicketID = 0
            txtTicketNbr.Enabled = True
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmServiceTicket_GetInfo", ex.Message)

        Finally
            Cursor.Current = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Clicking the counter resets it to zero.
    ''' </summary>
    Private Sub btnCounter_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0

    End Sub

    ''' <summary>
    ''' Enter goes through the same checks as the submit button, and Escape closes the form.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)

        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)

        End If

    End Sub

End Class
