' Looks up the status of a barcode that is either scanned or typed in, and shows the returned
' record or queues the lookup when working offline. Each of the three scanner back ends passes its
' raw text to ExecuteScan. ExecuteScan keeps only letters and digits, fills the text box and can
' call btnSubmit_Click directly. Submit pauses the scanner, logs the request, calls the
' CheckStatus web service, signals the result through the button colour and a beep, and in Finally
' restarts the scanner and enables View Image from the shared m_sRTIImagePath. Load starts the
' configured scanner and Closing releases it.
Imports System.Text.RegularExpressions
Public Class frmCheckStatus

#Region "Declarations"
    ''' <summary>
    ''' Scanner wrapper whose Scan event feeds ExecuteScan; it is created with the form, but only
    ''' the branches keyed on its device-support value initialise, toggle or release it.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Kept as a field so ReaderForm_Activated can hand the same delegate back to
    ''' Scanning.MyEventHandler each time the form regains focus.
    ''' </summary>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created in Load only for its device type and left Nothing otherwise, which is why Closing
    ''' checks it before disposing; WithEvents lets bcr_BarcodeRead receive reads.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader
#End Region

    ''' <summary>
    ''' Runs from the button, from ExecuteScan when auto-submit is on, and from Form_KeyDown on
    ''' Enter.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Dim dt As DataTable = Nothing
        Try
            Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = System.Drawing.Color.Transparent
            Dim sErr As String = ""

            ' Scanning is paused while the request runs so a second scan cannot start another
            ' submit; Finally turns it back on even after an early Exit Sub.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

            ' Leaves before any logging or service call; Finally still runs, so the scanner is
            ' re-armed and View Image follows the current m_sRTIImagePath.
            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show(Label3.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' The activity log is written on every non-empty submit, before the choice between
            ' offline and online.
            AppXML.SaveLog("CHECKSTATUS", m_strAccessID, 0, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0)
            If m_bWorkOffline Then
                If AppXML.SaveOfflineLog("CHECKSTATUS", m_strAccessID, 0, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0) Then
                    sErr = ""
                Else
                    sErr = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                ' Both branches build the same call on two service proxy types; gboolTestMode only
                ' chooses which one.
                If gboolTestMode = True Then
                    Dim objReusablesAPI As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim proxyObject As System.Net.IWebProxy
                        ' The True argument makes the proxy bypass local addresses, and the
                        ' logged-on user's default credentials are sent to it.
                        proxyObject = New System.Net.WebProxy(m_strProxyURL, True)
                        proxyObject.Credentials = System.Net.CredentialCache.DefaultCredentials
                        objReusablesAPI.Proxy = proxyObject
                    End If
                    ' The code treats sErr that is still empty after this call as success,
                    ' whatever dt holds.
                    dt = objReusablesAPI.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, _
                                                            m_lDeviceID, sErr, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                Else
                    Dim objReusablesAPI As New DRASADEX.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim proxyObject As System.Net.IWebProxy
                        proxyObject = New System.Net.WebProxy(m_strProxyURL, True)
                        proxyObject.Credentials = System.Net.CredentialCache.DefaultCredentials
                        objReusablesAPI.Proxy = proxyObject
                    End If
                    dt = objReusablesAPI.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, _
                                                        m_lDeviceID, sErr, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                End If
            End If
            If sErr = "" Then

                ' Gold marks a request saved offline, unlike LimeGreen for a found record and
                ' Crimson for any failure.
                If m_bWorkOffline Then
                    m_sRTIImagePath = ""
                    btnSubmit.BackColor = System.Drawing.Color.Gold
                Else
                    ' An error-free reply with no rows means nothing was found for the barcode and
                    ' is handled as a failure.
                    If dt.Rows.Count <> 0 Then

                        ' Late-bound arithmetic on the button text: "3" + 1 yields 4, which is
                        ' stored back as "4". The count covers successful lookups since Load or
                        ' since the last tap on the counter.
                        btnCounter.Text = btnCounter.Text + 1

                        btnSubmit.BackColor = System.Drawing.Color.LimeGreen
                        If m_strDeviceSupport = "HONEYWELL" Then
                            clsScanner.myBeep(0)
                        ElseIf m_strDeviceSupport = "INTERMEC" Then
                            clsScanner.myINTBeep(0)
                        ElseIf m_strDeviceSupport = "MOTOROLA" Then
                            Scanning.myBeep(0)
                        End If
                        ' Only the first row is used; column 12 is the image path, and a non-empty
                        ' value enables View Image in Finally.
                        m_sRTIImagePath = dt.Rows(0).Item(12)

                        ' Fields are read by fixed column position: 9 and 10 first, then the
                        ' location from columns 1, 2, then "3, 4 5", then 6, followed by last
                        ' activity (7), status (8) and column 14. For example, 3, 4 and 5 holding
                        ' "Lyon", "RH" and "69001" give the line "Lyon, RH 69001".
                        txtDisplay.Text = dt.Rows(0).Item(9).ToString & vbNewLine & dt.Rows(0).Item(10).ToString & vbNewLine & "Location: " & vbNewLine & dt.Rows(0).Item(1).ToString & vbNewLine & dt.Rows(0).Item(2).ToString & vbNewLine & dt.Rows(0).Item(3).ToString & ", " & dt.Rows(0).Item(4).ToString & " " & dt.Rows(0).Item(5).ToString & vbNewLine & dt.Rows(0).Item(6).ToString & vbNewLine & "Last Activity: " & dt.Rows(0).Item(7).ToString & vbNewLine & "Current Status: " & dt.Rows(0).Item(8).ToString & vbNewLine & dt.Rows(0).Item(14).ToString
                    Else
                        m_sRTIImagePath = ""
                        btnSubmit.BackColor = System.Drawing.Color.Crimson
                        If m_strDeviceSupport = "HONEYWELL" Then
                            clsScanner.myBeep(3)
                        ElseIf m_strDeviceSupport = "INTERMEC" Then
                            clsScanner.myINTBeep(2)
                        ElseIf m_strDeviceSupport = "MOTOROLA" Then
                            Scanning.myBeep(3)
                        End If
                        MessageBox.Show("Barcode information not generated succesfully.", m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    End If
                End If
                ' The input is cleared only on the success paths, so the next scan starts empty;
                ' on an error the barcode stays in the box.
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()
            Else
                ' Reached when either the offline save or the service reports an error text.
                btnSubmit.BackColor = System.Drawing.Color.Crimson
                txtDisplay.Text = ""
                m_sRTIImagePath = ""
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If
                MessageBox.Show(sErr, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                ' Exit Sub still goes through Finally, which disables View Image because the path
                ' was just cleared.
                Exit Sub
            End If
        Catch ex As Exception
            btnSubmit.BackColor = System.Drawing.Color.Crimson
            m_sRTIImagePath = ""
            ' Only these exact exception texts count as connection problems and lead to the offer
            ' of a system check; any other exception is shown as it is.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim ResponseDialog As Integer
                ' DefaultButton2 makes No the default answer, so pressing Enter does not open the
                ' system check form.
                Dim iStyle As Integer = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                Const strTitle As String = "WAVE reusables"
                ResponseDialog = MsgBox(m_sLanguageCheckInternet, iStyle, strTitle)
                If ResponseDialog = MsgBoxResult.Yes Then
                    Dim obj As New frmSystemCheck
                    obj.Show()
                End If
            Else
                MessageBox.Show(ex.Message, "WAWE reusables", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
            End If
            ' Logged whichever message was shown.
            AppXML.ErrorLog("frmCheckStatus_btnSubmit_Click", ex.Message)
        Finally
            ' m_sRTIImagePath is set in the branches above and cleared in the Catch block. Its
            ' value decides whether View Image is enabled.
            If m_sRTIImagePath = "" Then
                miViewImage.Enabled = False
            Else
                miViewImage.Enabled = True
            End If
            ' Restarts only the two scanner types paused at the top of the method; the third type
            ' keeps its threaded reading running throughout.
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
    ''' Sets the caption, button and menu texts for five languages; any other value leaves the
    ''' designer texts unchanged.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Check Status"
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
            AppXML.ErrorLog("frmCheckStatus_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the counter, applies the language and clears the image path before starting the
    ''' scanner for the configured device type.
    ''' </summary>
    Private Sub frmCheckStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            btnCounter.Text = 0
            ChangeLanguage(m_sLanguage)
            m_sRTIImagePath = ""


            ' If the scanner fails to start, Exit Sub skips focusing the text box; the form stays
            ' open and a barcode can still be typed in.
            If m_strDeviceSupport = "HONEYWELL" Then
                ' Create my instance of scanner object
                objScanner.InitializeNotifyObjects()
                ' Power up the scanner (set state of reader to enabled)
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                    Exit Sub
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then

                ' Threaded reading makes the reader raise BarcodeRead on its own, with no per-read
                ' re-arming.
                bcr = New Intermec.DataCollection.BarcodeReader
                bcr.ThreadedRead(True)

            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' The read handler is registered before StartRead so the first read has somewhere
                ' to go; the Activated hook re-arms reading each time the form returns to the
                ' front.
                If Scanning.InitReader = True Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                    Exit Sub
                End If
            End If
            txtBarcodeNbr.Focus()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmCheckStatus_Load", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each device type is released in its own way; Closing is not cancelled if this fails.
    ''' </summary>
    Private Sub frmCheckStatus_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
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
            AppXML.ErrorLog("frmCheckStatus_Closing", ex.Message)
        End Try
    End Sub

    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' A string comparison: true for any text that is not empty after trimming.
            If Trim(strScanData) > "" Then
                ' keep letters and digits only
                Dim r As New Regex("[^a-zA-Z0-9]")
                ' The emptiness test runs before stripping, so "AB-12 34" becomes "AB1234". A scan
                ' made only of symbols, such as "--", leaves the box empty, and an auto-submit
                ' then stops at the required-field check.
                strScanData = r.Replace(strScanData, "")
                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, System.EventArgs.Empty)
                End If
            Else
                ' A blank scan only gives an error beep; no message is shown and nothing is
                ' submitted.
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
            AppXML.ErrorLog("frmCheckStatus_ExecuteScan", ex.Message)
        End Try
    End Sub

#Region "Honeywell"

    ''' <summary>
    ''' Reads from the wrapper object go through the same ExecuteScan path as the other device
    ''' types.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmShipCore_Scan", ex.Message)
        End Try
    End Sub

#End Region

#Region "Motorola"

    ''' <summary>
    ''' Scanning.MyEventHandler holds a single handler; assigning it again on activation sends reads
    ''' back to this form after another form has taken it.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()
    End Sub

    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Get the ReaderData object from the sender object and determine if 
        ' we read it and it is valid.
        Dim TheReaderData As Symbol.Barcode.ReaderData = Scanning.MyReaderData
        ' Reads are taken from Scanning.MyReaderData rather than from sender.
        If TheReaderData.Result = Symbol.Results.SUCCESS Then
            HandleData(TheReaderData)
            ' IMPORTANT NOTE: THIS MUST BE CALLED TO ACKNOWLEDGE RECEIPT OF DATA, THEN POST 
            ' ANOTHER READ (AUTO-DISABLE REQUIRES POSTING EACH TIME)
            Scanning.StartRead()
        ElseIf TheReaderData.Result = Symbol.Results.E_SCN_READINCOMPATIBLE Then
            Dim temp As String = "Read Failed" & vbCrLf & _
             "Result = " & TheReaderData.Result.ToString()
            MessageBox.Show(temp, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Passes the decoded text to the shared scan path.
    ''' </summary>
    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

#End Region

#Region "Intermec"

    ''' <summary>
    ''' Exceptions are logged only, with no message, so a failing scan shows nothing to the user
    ''' here.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmCheckStatus_Scan", ex.Message)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Tapping the counter sets the lookup count back to zero.
    ''' </summary>
    Private Sub btnCounter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Enter submits the current text and Escape closes the form, the same as the button and the
    ''' menu.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' This menu item is enabled only while m_sRTIImagePath is non-empty, as set in
    ''' btnSubmit_Click's Finally block.
    ''' </summary>
    Private Sub miViewImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miViewImage.Click
        Try
            Dim obj As New frmImage
            obj.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmCheckStatus_Closing", ex.Message)
        End Try
    End Sub
End Class
