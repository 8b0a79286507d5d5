' Records a service against one returnable item on a handheld scanner and sends it either to a web
' service or to an offline log kept on the device. Barcodes come in through one of three scanner
' paths, chosen by m_strDeviceSupport. ExecuteScan strips each one to letters and digits, puts it
' in the RTI # box and may auto-submit. Picking a category loads that category's services from the
' web service. Picking a service fetches settings that set the m_b* flags, and those flags both
' show or hide fields and decide which fields btnSubmit_Click requires. The scanner starts on
' load, pauses during each submit, restarts afterwards and is released when the form closes; test
' mode and the proxy setting decide how every remote call is made.
Imports System.Text.RegularExpressions
Imports System.ComponentModel
Imports System.Windows.Forms

Imports Symbol
Imports Symbol.Audio

Public Class frmService

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Used only on the "HONEYWELL" path: Load initializes it and turns it on, and its Scan event
    ''' feeds ExecuteScan through Scan.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Keeps the delegate registered with Scanning in Load so that ReaderForm_Activated can
    ''' register the same delegate again later.
    ''' </summary>
    Dim ReaderFormEventHandler As EventHandler = Nothing

    ''' <summary>
    ''' Created only on the "INTERMEC" path in Load and Nothing otherwise, which is why Closing
    ''' checks it before disposing.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader
    ''' <summary>
    ''' True while Load binds the combo boxes, so the SelectedIndexChanged handlers ignore selection
    ''' changes made by data binding and make no server calls during load.
    ''' </summary>
    Dim m_bLoading As Boolean = False

    ''' <summary>
    ''' The m_b* flags come from the service settings fetched in cbServices_SelectedIndexChanged and
    ''' start False. Until a service with settings is chosen, only RTI # and Service are required on
    ''' submit.
    ''' </summary>
    Dim m_bBulk As Boolean = False
    Dim m_bCost As Boolean = False
    Dim m_bTime As Boolean = False
    Dim m_bOccurrences As Boolean = False
    Dim m_bTicketNbr As Boolean = False


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region " Process Scan Data "

    ''' <summary>
    ''' Raised by objScanner for each barcode; any exception is only logged, and the user sees
    ''' nothing.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmShipCore_Scan", ex.Message)
        End Try
    End Sub

#End Region

#Region " Datalogic & Intermec "

    ''' <summary>
    ''' Attached to Activated only on the "MOTOROLA" path. Scanning keeps a single handler, so every
    ''' time this form becomes active it registers its own handler again and restarts reading.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)

        Scanning.MyEventHandler = ReaderFormEventHandler 'reset just in case some other form changed it
        Scanning.StartRead()


    End Sub

    ''' <summary>
    ''' Handles reads on the "MOTOROLA" path. On success the text goes to ExecuteScan and the next
    ''' read is queued. The one listed failure code shows a message and closes the form. Any other
    ''' result does neither, so reading stays stopped until the form is activated again or a
    ''' submit's Finally block restarts it.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim TheReaderData As Symbol.Barcode.ReaderData = Scanning.MyReaderData

        If TheReaderData.Result = Results.SUCCESS Then
            HandleData(TheReaderData)
            Scanning.StartRead()
        ElseIf CInt(TheReaderData.Result) = -1610612701 Then
            Dim readresult As String
            readresult = "Read Failed" & vbNewLine & _
                         "Result = " & TheReaderData.Result.ToString

            MessageBox.Show(readresult, "ReadNotify")

            MessageBox.Show("The application will now exit.")

            ' Closing the form runs frmService_Closing, which terminates the reader.
            Me.Close()

            Exit Sub

        End If

    End Sub

    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)

        ExecuteScan(TheReaderData.Text)

    End Sub

    ''' <summary>
    ''' Handles reads on the "INTERMEC" path. Load put bcr into threaded read mode, so this event
    ''' delivers each barcode without a restart call.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As System.Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead

        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmCommission_Scan", ex.Message)

        End Try
    End Sub

#End Region

#Region " Script "

    ''' <summary>
    ''' Runs from the button, from the Enter key in Form_KeyDown and from auto-submit in
    ''' ExecuteScan. It checks the fields in a fixed order and stops at the first one that fails,
    ''' with focus on that field. It then writes a log entry, submits online or offline, and colours
    ''' the button by the outcome: green for online success, gold for offline success, crimson for
    ''' failure.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click

        Try
            Cursor.Current = Cursors.WaitCursor

            btnSubmit.BackColor = Color.Transparent

            Dim sResult As String = ""
            Dim sTicketNumber As String = ""
            '----Turn Off Scanner
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' Blank Cost and Occurrences are written back as "0" before the checks. So the
            ' required checks below only ever see "0", and after a failed check the user sees 0 in
            ' those boxes.
            If txtCost.Text = "" Then
                txtCost.Text = "0"
            End If

            If txtOccurences.Text = "" Then
                txtOccurences.Text = "0"
            End If

            ' RTI # is required only when the service is not bulk, and SKU only when it is bulk.
            ' This matches which of the two controls cbServices_SelectedIndexChanged makes
            ' visible.
            If txtBarcodeNbr.Text = "" And Not m_bBulk Then
                MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Return
            End If

            If cbNSContainerTypes.Text = "" And m_bBulk Then
                MessageBox.Show("SKU field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbNSContainerTypes.Focus()
                Return
            End If

            If (txtCost.Text = "" Or txtCost.Text = "0") And m_bCost Then
                MessageBox.Show("Cost field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtCost.Focus()
                Return
            End If

            ' A SelectedValue of 0 counts as nothing chosen, here and for the Service check below.
            If cbTimeSpent.SelectedValue = 0 And m_bTime Then
                MessageBox.Show("Time field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbTimeSpent.Focus()
                Return
            End If

            If txtTicketNbr.Text = "" And m_bTicketNbr Then
                MessageBox.Show("Ticket # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtTicketNbr.Focus()
                Return
            End If


            If (txtOccurences.Text = "" Or txtOccurences.Text = "0") And m_bOccurrences Then
                MessageBox.Show("Occurences field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtOccurences.Focus()
                Return
            End If

            ' The Service check applies whatever the flags say, so a submit with no service
            ' selected is always refused.
            If cbServices.SelectedValue = 0 Then
                MessageBox.Show("Service field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbServices.Focus()
                Return
            End If

            'log entry...
            AppXML.SaveLog("SERVICE", m_strAccessID, _
                           cbServices.SelectedValue, txtBarcodeNbr.Text, txtTicketNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, _
                           "", "", "", "", "", "", "", 0, 0, "", 0)


            'submit transaction...

            If m_bWorkOffline Then
                'save entry on the device
                If AppXML.SaveOfflineLog("SERVICE", m_strAccessID, _
                                                cbServices.SelectedValue, txtBarcodeNbr.Text, txtTicketNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, _
                                                "", "", "", "", "", "", "", 0, 0, "", 0) Then
                    ' A True return from the offline save leaves sResult empty, which the code
                    ' below treats as success and shows with a gold button. The log entry above
                    ' was written whether or not this save works.
                    sResult = ""
                Else
                    sResult = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                'save entry on server
                If gboolTestMode Then
                    ' Test mode picks the development service proxy; the two branches are
                    ' otherwise identical. When m_bUseProxy is set, requests go through
                    ' m_strProxyURL with default credentials, and local addresses bypass the
                    ' proxy.
                    Dim ws As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = myProxy
                    End If
                    ' Numeric fields are built as CInt("0" & Trim(text)): "12" becomes "012",
                    ' which is 12, and a blank becomes "0", which is 0. Text that is not a number
                    ' makes CInt throw, which lands in the Catch block. The SKU value is sent even
                    ' when the service is not bulk.
                    ws.ServiceRTINoPO(m_strAccessID, m_lLocationID, m_lDeviceID, _
                                       cbServices.SelectedValue, txtBarcodeNbr.Text, cbNSContainerTypes.SelectedValue, 0, _
                                       cbTimeSpent.SelectedValue, CInt("0" & Trim(txtCost.Text)), CInt("0" & Trim(txtOccurences.Text)), CInt("0" & Trim(txtTicketNbr.Text)), txtNotes.Text, sResult, "ServiceRTINoPO_Scanner", m_strUsername, sTicketNumber)
                Else
                    Dim ws As New DRASADEX.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = myProxy
                    End If

                    ws.ServiceRTINoPO(m_strAccessID, m_lLocationID, m_lDeviceID, _
                                       cbServices.SelectedValue, txtBarcodeNbr.Text, cbNSContainerTypes.SelectedValue, 0, _
                                       cbTimeSpent.SelectedValue, CInt("0" & Trim(txtCost.Text)), CInt("0" & Trim(txtOccurences.Text)), CInt("0" & Trim(txtTicketNbr.Text)), txtNotes.Text, sResult, "ServiceRTINoPO_Scanner", m_strUsername, sTicketNumber)
                End If
            End If

            ' An empty sResult after the call is the only test for success, both online and
            ' offline.
            If sResult = "" Then
                If m_bWorkOffline Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If


                ' The counter caption is parsed as a number and increased, so "4" becomes 5. Load
                ' resets it to 0, and so does tapping the counter.
                btnCounter.Text = CDbl(btnCounter.Text) + 1

                'clear controls...
                txtBarcodeNbr.Text = ""
                ' Ticket #, Service and Category are not cleared, so several entries in a row for
                ' the same service keep those choices.
                txtNotes.Text = ""
                cbTimeSpent.Text = ""
                txtCost.Text = ""
                txtOccurences.Text = ""
                txtBarcodeNbr.Focus()

                '----Beep
                If m_strDeviceSupport = "HONEYWELL" Then
                    ' Success beep for the active device type; the failure branch below uses
                    ' different beep arguments per device.
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0) 'GOOD 
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If

                ' A ticket number returned by the online call is shown to the user. Offline
                ' submits never set it.
                If Not sTicketNumber = "" Then
                    MessageBox.Show("Ticket # " & sTicketNumber & " was created successfully", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                End If
            Else
                ' On failure nothing is cleared, so the user can correct the fields and submit
                ' again.
                btnSubmit.BackColor = Color.Crimson

                '----Beep
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(2) 'BAD beep
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If

                MessageBox.Show(sResult, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

            ' Exit Sub still runs the Finally block, so the scanner is restarted on this path too.
            Exit Sub

        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Connection failures are recognised only by exact message text, so different wording
            ' falls through to the plain error box. Answering Yes opens frmSystemCheck without
            ' blocking this form.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or _
               ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim response
                Dim style
                style = vbYesNo + vbQuestion + vbDefaultButton2    ' Define buttons.
                response = MsgBox(m_sLanguageCheckInternet, style, "WAVE reusables")

                If response = vbYes Then
                    Dim frm As New frmSystemCheck
                    frm.Show()
                End If

            Else
                MsgBox(ex.Message, vbCritical, "WAWE reusables")
            End If
            ' Every exception reaching here is logged after the user has been told.
            AppXML.ErrorLog("frmService_btnSubmit_Click", ex.Message)
        Finally
            '----Turn on Scanner
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If

            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Also reached from the Escape key in Form_KeyDown.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Sets captions for five languages; any other value keeps the designer text. Label1 is left
    ''' out because cbServices_SelectedIndexChanged sets it to "SKU" or "RTI #" in English.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)

        Try
            If sLanguage = "English" Then
                Me.Text = "Service RTI"
                btnSubmit.Text = "SUBMIT"
                Label5.Text = "Category:"
                Label2.Text = "Service:"
                Label4.Text = "Time Spent:"
                Label3.Text = "Cost:"
                Label6.Text = "Occurences:"
                Label7.Text = "Ticket #:"
                Label8.Text = "Notes:"
                miExit.Text = "Exit"
                TabPage1.Text = "Service"
                TabPage2.Text = "Notes"

            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Revisar RTI"
                btnSubmit.Text = "ENVIAR"
                Label5.Text = "Categoría:"
                Label2.Text = "Servicio:"
                Label4.Text = "Tiempo usado:"
                Label3.Text = "Costo:"
                Label6.Text = "Ocurrencias:"
                Label7.Text = "Ticket #:"
                Label8.Text = "Notas:"
                miExit.Text = "Salida"
                TabPage1.Text = "Servicio"
                TabPage2.Text = "Notas"

            ElseIf sLanguage = "German" Then
                Me.Text = "Warten RTI"
                btnSubmit.Text = "EINREICHEN"
                Label5.Text = "Kategorie:"
                Label2.Text = "Service:"
                Label4.Text = "Zeitaufwand:"
                Label3.Text = "Kosten:"
                Label6.Text = "Vorkommen:"
                Label7.Text = "Ticket #:"
                Label8.Text = "Aufzeichnungen:"
                miExit.Text = "Ausgang"
                TabPage1.Text = "Service"
                TabPage2.Text = "Aufzeichnungen"

            ElseIf sLanguage = "French" Then
                Me.Text = "Réviser RTI"
                btnSubmit.Text = "ENVOYER"
                Label5.Text = "Catégorie:"
                Label2.Text = "Service:"
                Label4.Text = "Temps passé:"
                Label3.Text = "Coût:"
                Label6.Text = "Occurences:"
                Label7.Text = "Ticket #:"
                Label8.Text = "Remarques:"
                miExit.Text = "Sortie"
                TabPage1.Text = "Service"
                TabPage2.Text = "Remarques"

            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Servir RTI"
                btnSubmit.Text = "ENVIAR"
                Label5.Text = "Categoria:"
                Label2.Text = "Serviço:"
                Label4.Text = "Tempo gasto:"
                Label3.Text = "Custo:"
                Label6.Text = "Ocorrências:"
                Label7.Text = "Ticket #:"
                Label8.Text = "Notas:"
                miExit.Text = "Saída"
                TabPage1.Text = "Serviço"
                TabPage2.Text = "Notas"

            End If

        Catch ex As Exception
            AppXML.ErrorLog("frmService_ChangeLanguage", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The order matters: the combo boxes are bound while m_bLoading is True, then the counter is
    ''' reset, the language applied and the scanner started. cbServices is not bound here;
    ''' GetServices fills it once a category is chosen.
    ''' </summary>
    Private Sub frmService_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Cursor.Current = Cursors.WaitCursor
            m_bLoading = True

            GetRepairCategories()
            GetContainerTypes()
            GetTimeSpent()

            btnCounter.Text = 0

            ChangeLanguage(m_sLanguage)

            'Intialize Scanner...
            If m_strDeviceSupport = "HONEYWELL" Then
                ' On the "HONEYWELL" path the notify objects are set up before the scanner is
                ' turned on. If it fails to start, a message and a beep follow, but the form stays
                ' open with manual entry only.
                objScanner.InitializeNotifyObjects()

                If objScanner.TurnOnScanner = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New Intermec.DataCollection.BarcodeReader
                ' Threaded read makes bcr raise BarcodeRead for each scan with no further calls.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                If Scanning.InitReader = True Then

                    ' The handler is stored in the field before it is registered, so
                    ' ReaderForm_Activated can register the same delegate again.
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler 'set it up

                    AddHandler Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else

                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

                    Scanning.myBeep(2)
                End If
            End If
            txtBarcodeNbr.Focus()


        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_Load", ex.Message)

        Finally
            Cursor.Current = Cursors.Default

            ' Cleared in Finally so that later selection changes reach the server even when
            ' loading failed part-way.
            m_bLoading = False
        End Try

    End Sub

    ''' <summary>
    ''' Releases whichever reader Load set up. On the "HONEYWELL" path the scanner is turned off and
    ''' the reference dropped, so it cannot be turned on again from this form.
    ''' </summary>
    Private Sub frmService_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            'Dispose Scanner...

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
            AppXML.ErrorLog("frmService_Closing", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Input that is not empty after trimming is stripped to letters and digits, so "AB-12 3"
    ''' becomes "AB123", then put in RTI #; focus moves to Submit and auto-submit fires if enabled.
    ''' The check runs before stripping, so a scan like "--" leaves RTI # empty and is caught by the
    ''' required-field check on submit. Empty or blank input only gives the error beep.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)

        Try
            If Trim(strScanData) > "" Then
                Dim regex As New Regex("[^a-zA-Z0-9]")
                strScanData = regex.Replace(strScanData, "")

                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()

                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, System.EventArgs.Empty)
                End If

            Else
                '----Beep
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
            AppXML.ErrorLog("frmService_ExecuteScan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the shared category table, with column 0 as the value and column 1 as the display
    ''' text. With an empty table the combo stays unbound, and setting SelectedIndex to 0 on an
    ''' empty list throws, which is shown and logged.
    ''' </summary>
    Private Sub GetRepairCategories()
        'gets the repair types for the location/device Key
        Try

            If dtServiceCategoryList.Rows.Count <> 0 Then
                cbCategories.DataSource = dtServiceCategoryList
                cbCategories.DisplayMember = dtServiceCategoryList.Columns(1).ColumnName
                cbCategories.ValueMember = dtServiceCategoryList.Columns(0).ColumnName
            End If

            cbCategories.SelectedIndex = 0


            Exit Sub

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_GetRepairCategories", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same binding pattern for cbServices from the shared repair-types table, including the
    ''' SelectedIndex = 0 behaviour on an empty list.
    ''' </summary>
    Private Sub GetRepairTypes()
        'gets the repair types for the location/device Key
        Try

            If dtRepairTypesList.Rows.Count <> 0 Then

                cbServices.DataSource = dtRepairTypesList
                cbServices.DisplayMember = dtRepairTypesList.Columns(1).ColumnName
                cbServices.ValueMember = dtRepairTypesList.Columns(0).ColumnName
            End If

            cbServices.SelectedIndex = 0


            Exit Sub

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_GetRepairTypes", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same binding pattern for cbTimeSpent. Its values are the ones btnSubmit_Click compares with
    ''' 0 when time is required.
    ''' </summary>
    Private Sub GetTimeSpent()
        'gets the repair time spents for the location/device Key
        Try

            If dtTimeSpentList.Rows.Count <> 0 Then

                cbTimeSpent.DataSource = dtTimeSpentList
                cbTimeSpent.DisplayMember = dtTimeSpentList.Columns(1).ColumnName
                cbTimeSpent.ValueMember = dtTimeSpentList.Columns(0).ColumnName
            End If

            cbTimeSpent.SelectedIndex = 0


            Exit Sub

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_GetTimeSpent", ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' When a real service is chosen (not during load, not null and not id 0), asks the server for
    ''' that service's settings, then shows or hides the fields to match. Those same flags drive the
    ''' required-field checks on submit.
    ''' </summary>
    Private Sub cbServices_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbServices.SelectedIndexChanged

        Try

            If m_bLoading Then Exit Sub
            If Not cbServices.SelectedValue Is DBNull.Value And Not cbServices.SelectedValue Is Nothing Then

                If Not CType(cbServices.SelectedItem, DataRowView).Row(0) = 0 Then

                    Cursor.Current = Cursors.WaitCursor

                    Dim lServices As Integer = CType(cbServices.SelectedItem, DataRowView).Row(0)

                    Dim dt As DataTable

                    Dim sResult As String = ""

                    If gboolTestMode Then
                        Dim ws As New DRASADEX_DEV.ReusablesWS
                        If m_bUseProxy = True Then
                            Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                            myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                            ws.Proxy = myProxy
                        End If
                        dt = ws.ServiceSettings(m_strAccessID, lServices, m_lLocationID, m_lDeviceID, sResult, "ServiceSettings_Scanner", m_strUsername, "ServiceRTI_Scanner")
                    Else
                        Dim ws As New DRASADEX.ReusablesWS
                        If m_bUseProxy = True Then
                            Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                            myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                            ws.Proxy = myProxy
                        End If
                        dt = ws.ServiceSettings(m_strAccessID, lServices, m_lLocationID, m_lDeviceID, sResult, "ServiceSettings_Scanner", m_strUsername, "ServiceRTI_Scanner")
                    End If

                    ' When the server returns an error text, the flags keep their previous values,
                    ' and the visibility below is still applied from them.
                    If Not sResult = "" Then
                        MsgBox(sResult)
                    Else
                        If dt.Rows.Count > 0 Then

                            ' Each flag is read from the first row by column position, so the
                            ' column order of the settings result must match these reads.
                            m_bBulk = CType(dt.Rows(0).Item(0), Boolean)
                            m_bTime = CType(dt.Rows(0).Item(1), Boolean)
                            m_bCost = CType(dt.Rows(0).Item(2), Boolean)
                            m_bOccurrences = CType(dt.Rows(0).Item(3), Boolean)
                            m_bTicketNbr = CType(dt.Rows(0).Item(3), Boolean)
                        Else
                            ' No settings row turns every option off, leaving only RTI # and
                            ' Service required.
                            m_bBulk = False
                            m_bTime = False
                            m_bCost = False
                            m_bOccurrences = False
                            m_bTicketNbr = False
                        End If
                    End If

                    ' Bulk services swap the RTI # text box for the SKU combo under the same
                    ' label, since bulk entries are identified by SKU, not by scanned number.
                    If m_bBulk Then
                        Label1.Visible = True
                        cbNSContainerTypes.Visible = True
                        txtBarcodeNbr.Visible = False
                        Label1.Text = "SKU"
                    Else
                        Label1.Visible = True
                        cbNSContainerTypes.Visible = False
                        txtBarcodeNbr.Visible = True
                        Label1.Text = "RTI #"
                    End If

                    If m_bTicketNbr Then
                        txtTicketNbr.Visible = True
                        Label7.Visible = True
                    Else
                        txtTicketNbr.Visible = False
                        Label7.Visible = False
                    End If

                    If m_bTime Then
                        cbTimeSpent.Visible = True
                        Label4.Visible = True
                    Else
                        cbTimeSpent.Visible = False
                        Label4.Visible = False
                    End If

                    If m_bCost Then
                        txtCost.Visible = True
                        Label3.Visible = True
                    Else
                        txtCost.Visible = False
                        Label3.Visible = False
                    End If

                    If m_bOccurrences Then
                        txtOccurences.Visible = True
                        Label6.Visible = True
                    Else
                        txtOccurences.Visible = False
                        Label6.Visible = False
                    End If

                    Cursor.Current = Cursors.Default
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_cbServices_SelectedIndexChanged", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Tapping the counter resets the tally of successful submits.
    ''' </summary>
    Private Sub btnCounter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' A real category choice (not during load, not null and not id 0) loads its services through
    ''' GetServices, using the id in column 0 of the selected row.
    ''' </summary>
    Private Sub cbCategories_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCategories.SelectedIndexChanged

        Try

            If m_bLoading Then Exit Sub
            If Not cbCategories.SelectedValue Is DBNull.Value And Not cbCategories.SelectedValue Is Nothing Then
                If Not CType(cbCategories.SelectedItem, DataRowView).Row(0) = 0 Then


                    Dim lCategory As Integer = CType(cbCategories.SelectedItem, DataRowView).Row(0)

                    Cursor.Current = Cursors.WaitCursor
                    GetServices(lCategory)
                    Cursor.Current = Cursors.Default
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_cbCategories_SelectedIndexChanged", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces cbServices' list with the services for category lID, using the same test-mode and
    ''' proxy selection as the other calls. An error text is shown and an empty result keeps the
    ''' previous list bound.
    ''' </summary>
    Private Sub GetServices(ByVal lID As Integer)

        Try
            Dim sResult As String = ""

            Dim dt As DataTable

            If gboolTestMode Then
                Dim ws As New DRASADEX_DEV.ReusablesWS
                If m_bUseProxy = True Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = myProxy
                End If
                dt = ws.POServiceListByCategory(m_strAccessID, lID, m_lLocationID, m_lDeviceID, sResult, "POServiceListByCategory_Scanner", m_strUsername, "ServiceRTI_Scanner")
            Else
                Dim ws As New DRASADEX.ReusablesWS
                If m_bUseProxy = True Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = myProxy
                End If
                dt = ws.POServiceListByCategory(m_strAccessID, lID, m_lLocationID, m_lDeviceID, sResult, "POServiceListByCategory_Scanner", m_strUsername, "ServiceRTI_Scanner")
            End If

            If Not sResult = "" Then
                MsgBox(sResult)
            Else

                If dt.Rows.Count <> 0 Then

                    cbServices.DataSource = dt
                    cbServices.DisplayMember = dt.Columns(1).ColumnName
                    cbServices.ValueMember = dt.Columns(0).ColumnName

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_GetServices", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other binders, this one does not set SelectedIndex, so an empty table leaves the
    ''' SKU combo empty without an error.
    ''' </summary>
    Private Sub GetContainerTypes()
        Try

            If dtContainerTypesList.Rows.Count <> 0 Then

                cbNSContainerTypes.DataSource = dtContainerTypesList
                cbNSContainerTypes.DisplayMember = dtContainerTypesList.Columns(1).ColumnName
                cbNSContainerTypes.ValueMember = dtContainerTypesList.Columns(0).ColumnName
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmService_GetContainerTypes", ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Enter submits and is marked handled so it goes no further; Escape closes the form through
    ''' miExit_Click.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown		'validate KEY ENTER keystroke

        If e.KeyCode = Windows.Forms.Keys.Enter Then
            Call btnSubmit_Click(Me, System.EventArgs.Empty)
            e.Handled = True
        ElseIf e.KeyCode = Windows.Forms.Keys.Escape Then
            Call miExit_Click(Me, System.EventArgs.Empty)
        End If

    End Sub

End Class
