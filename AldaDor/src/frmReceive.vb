' Receives barcodes at a location and reports each one to a web service, with the current location
' and status shown after each submission. Scans come from one of three reader back ends, chosen by
' m_strDeviceSupport. They are cleaned in ExecuteScan and then sent by btnSubmit_Click, either
' automatically or by the Return key. Submission writes a local log, then either queues the scan
' offline or calls ReceiveRTILocationScanner followed by CheckStatus. Load must start the reader
' and Closing releases it. m_bLoading and m_lReceiveLocationID tie the location list's binding to
' the remembered location.
Imports System.Data
Imports Symbol.Barcode
Public Class frmReceive

    ''' <summary>
    ''' Raises Scan for the "HONEYWELL" path, which goes on to ExecuteScan, and also plays the tones
    ''' for the "INTERMEC" path through myINTBeep; Closing sets it to Nothing.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ' EventHandler for the ReaderForm
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only in Load on the "INTERMEC" path; its BarcodeRead event feeds the same
    ''' ExecuteScan as the other readers, and Closing disposes it.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader
    ''' <summary>
    ''' True only while GetLocations binds the data source, so the SelectedIndexChanged events
    ''' raised by binding don't overwrite m_lReceiveLocationID.
    ''' </summary>
    Private m_bLoading As Boolean = False

    ''' <summary>
    ''' Reached by the button, by ExecuteScan when gboolAutoSubmit is set, and by the Return key;
    ''' the button colour reports the outcome: Gold for an offline save, LimeGreen for online
    ''' success, Crimson for any error.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = Color.Transparent
            Dim strScanERR As String = ""
            Dim strERR As String = ""
            Dim lQuantity As Integer = 0
            Dim lSKUID As Integer = 0
            'v6.0.0.0 Retrieval of NB from  RTI file 
            Dim findRows() As Data.DataRow

            'for honeywell scan Off
            If m_strDeviceSupport = "HONEYWELL" Then
                ' The reader is stopped so no new scan can start another submit while this one
                ' runs; the Finally block restarts it on every exit, including the Exit Sub
                ' returns inside the Try.
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If
            'needs to check for loc if gboolReceiveByLocation=true
            If cbLocations.SelectedValue = 0 And gboolReceiveByLocation = True Then
                MessageBox.Show("Location field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbLocations.Focus()
                Exit Sub
            ElseIf txtBarcodeNbr.Text = "" Then
                MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' Single quotes are doubled so the barcode stays one literal in the Select filter,
            ' e.g. O'K becomes 'O''K'; scanned text has already lost its quotes in ExecuteScan, so
            ' this matters for typed input.
            findRows = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'") 'v6.0.0.0 retrieval
            ' Only barcodes found in dtNSRTIList prompt for a quantity; any other barcode is sent
            ' with lQuantity and lSKUID left at 0.
            If findRows.Length > 0 Then 'v6.0.0.0

                Using frmQty As New frmNB
                frmQty.ShowDialog()

                ' Cancelling clears the field and leaves, but Using still disposes the dialog and
                ' Finally still restarts the reader.
                If frmQty.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()
                    Exit Sub
                End If
                ' A non-numeric entry makes CInt throw, which ends in the Catch below with a
                ' Crimson button. With duplicate barcodes, only the first matching row's column 1
                ' is used as lSKUID.
                lQuantity = CInt(frmQty.TextBox1.Text)
                lSKUID = CInt(findRows(0).Item(1).ToString)
                End Using
            End If 'v6.0.0.0



            '.Net version start
            'v6.0.0.0  add parameters lSKUID
            AppXML.SaveLog("RECEIVE", m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, lSKUID, m_lLocationID, m_lDeviceID, m_strUsername, lQuantity, "", "", "", "", "", "", 0, 0, "", 0)
            ' SaveLog runs for every submission whatever the mode; in offline mode the scan is
            ' also queued, and a failed save becomes strScanErr so it follows the Crimson path
            ' below.
            If m_bWorkOffline Then
                If AppXML.SaveOfflineLog("RECEIVE", m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, lSKUID, m_lLocationID, m_lDeviceID, m_strUsername, lQuantity, "", "", "", "", "", "", 0, 0, "", 0) = True Then
                    strScanErr = ""
                Else
                    strScanErr = m_sLanguageCannotSaveToOfflineMode
                End If
            ElseIf gboolTestMode Then
                ' gboolTestMode selects the development service; in both branches the proxy is set
                ' up the same way, with default credentials, and only when m_bUseProxy is set.
                Dim ws1 As New DRASADEX_DEV.ReusablesWS
                If m_bUseProxy Then
                    Dim myProxyDev As System.Net.WebProxy
                    myProxyDev = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxyDev.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws1.Proxy = myProxyDev
                End If
                ' strERR and strScanErr are read after this call to decide the outcome, so both
                ' are reset to "" beforehand.
                ws1.ReceiveRTILocationScanner(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, lSKUID, lQuantity, m_lLocationID, m_lDeviceID, strERR, strScanErr, "ReceiveRTILocation_Scanner", "ReceiveRTI_Scanner", m_strUsername, "") 'v6.0.0.0 replace 0 with lSKUID
            Else
                Dim ws As New DRASADEX.ReusablesWS
                If m_bUseProxy Then
                    Dim myProxy As System.Net.WebProxy
                    myProxy = New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    ws.Proxy = myProxy
                End If
                ws.ReceiveRTILocationScanner(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, lSKUID, lQuantity, m_lLocationID, m_lDeviceID, strERR, strScanErr, "ReceiveRTILocation_Scanner", "ReceiveRTI_Scanner", m_strUsername, "") 'v6.0.0.0 replace 0 with lSKUID
            End If
            '.Net version end

            If strScanErr = "" Then
                ' strERR is treated as a warning: it is shown with the error tone, but the
                ' submission still counts as a success, so the counter and the field reset still
                ' happen.
                If strERR <> "" Then
                    If m_strDeviceSupport = "HONEYWELL" Then
                        objScanner.myBeep(3)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        objScanner.myINTBeep(2)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then
                        Scanning.myBeep(3)
                    End If
                    MessageBox.Show(strERR, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                End If

                If m_bWorkOffline = True Then
                    ' CheckStatus is skipped offline, so txtDisplay keeps the previous text.
                    btnSubmit.BackColor = Color.Gold
                Else
                    'Verify Current Location
                    Dim dt As DataTable
                    '.Net version start
                    If gboolTestMode Then
                        Dim ws1 As New DRASADEX_DEV.ReusablesWS
                        If m_bUseProxy Then
                            Dim myProxyDev As System.Net.WebProxy
                            myProxyDev = New System.Net.WebProxy(m_strProxyURL, True)
                            myProxyDev.Credentials = System.Net.CredentialCache.DefaultCredentials
                            ws1.Proxy = myProxyDev
                        End If
                        dt = ws1.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, m_lDeviceID, strScanErr, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                    Else
                        Dim ws As New DRASADEX.ReusablesWS
                        If m_bUseProxy Then
                            Dim myProxy As System.Net.WebProxy
                            myProxy = New System.Net.WebProxy(m_strProxyURL, True)
                            myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                            ws.Proxy = myProxy
                        End If
                        dt = ws.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, m_lDeviceID, strScanErr, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                    End If
                    '.net version end 

                    If dt.Rows.Count <> 0 Then
                        ' The text is built from fixed column positions of the first row (9, 0 to
                        ' 8, and 14), so the returned table needs at least 15 columns; a shorter
                        ' one throws into the Catch.
                        txtDisplay.Text = dt.Rows(0).Item(9).ToString & vbCrLf & dt.Rows(0).Item(0).ToString & vbCrLf & "Location: " & vbCrLf & dt.Rows(0).Item(1).ToString & vbCrLf & dt.Rows(0).Item(2).ToString & vbCrLf & dt.Rows(0).Item(3).ToString & ", " & dt.Rows(0).Item(4).ToString & " " & dt.Rows(0).Item(5).ToString & vbCrLf & dt.Rows(0).Item(6).ToString & vbCrLf & "Last Activity: " & dt.Rows(0).Item(7).ToString & vbCrLf & "Current Status: " & dt.Rows(0).Item(8).ToString & vbCrLf & dt.Rows(0).Item(14).ToString
                    Else
                        MessageBox.Show("Barcode information not generated succesfully.", m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                    ' LimeGreen is set even when CheckStatus returns no rows, because the receive
                    ' itself already succeeded.
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' The counts of online and offline successes are shown together; the text is
                ' parsed with CDbl, incremented, and written back, e.g. "4" becomes "5".
                ' btnCounter resets it to 0.
                btnCounter.Text = CDbl(btnCounter.Text) + 1

                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()
                If m_strDeviceSupport = "HONEYWELL" Then
                    objScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    objScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(0)
                End If
            Else
                ' On failure the barcode is kept in the field and the counter is not incremented,
                ' so the user can retry the same entry.
                btnSubmit.BackColor = Color.Crimson
                If m_strDeviceSupport = "HONEYWELL" Then
                    objScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    objScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If

                MessageBox.Show(strScanErr, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Network failures are recognised by exact message text; those four offer the system
            ' check screen, and any other message is shown raw. Both cases are written to the
            ' error log.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim response As Object
                Dim myStyle As MsgBoxStyle
                myStyle = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                response = MsgBox(m_sLanguageCheckInternet, myStyle, "WAVE reusables")
                If response = MsgBoxResult.Yes Then    ' User chose Yes.
                    Dim frmSysCheck As New frmSystemCheck
                    frmSysCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            AppXML.ErrorLog("frmReceive_btnSubmit_Click", ex.Message)
        Finally
            ' Only the readers stopped at the top are restarted here; the "INTERMEC" reader keeps
            ' its threaded read running throughout.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub miExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    'ChangeLanguage() click
    Private Sub ChangeLanguage(ByVal sLanguage As String)

        ' An unrecognised language leaves the designer text in place; only these four captions
        ' change here, and message texts come from the m_sLanguage* values instead.
        Try
            If sLanguage = "English" Then
                Me.Text = "Receive From Location"
                btnSubmit.Text = "SUBMIT"
                Label2.Text = "From Location"
                miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Recibir de ubicación"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "Desde la ubicación"
                miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "Empfangen von Ort"
                btnSubmit.Text = "EINREICHEN"
                Label2.Text = "Vom Standort"
                miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Recevoir de l'emplacement"
                btnSubmit.Text = "ENVOYER"
                Label2.Text = "De l'emplacement"
                miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Recebe de localização"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "A partir da localização"
                miExit.Text = "Saída"
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive_ChangeLanguage", ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Locations are bound before the captions and the reader are set up; the counter starts at 0
    ''' each time the form opens.
    ''' </summary>
    Private Sub frmReceive_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            ' With no location list, the barcode label and box move to the top to take the space
            ' of the hidden combo box.
            If gboolReceiveBlankLocation Then
                cbLocations.Visible = False
                Label2.Visible = False
                Label1.Location = New Point(4, 5)
                txtBarcodeNbr.Location = New Point(4, 27)
            Else
                GetLocations()
                cbLocations.Visible = True
                Label2.Visible = True
            End If

            btnCounter.Text = 0
            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()
                ' A failure only warns; the form stays open without a working reader, and barcodes
                ' can still be typed in.
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    objScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New Intermec.DataCollection.BarcodeReader
                ' Threaded reading makes the reader deliver scans through the BarcodeRead event
                ' handled below.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                If Scanning.InitReader Then
                    ' The handler is kept in a field so that ReaderForm_Activated can assign it
                    ' again and restart the read whenever the form is activated.
                    ReaderFormEventHandler = New System.EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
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
            AppXML.ErrorLog("frmReceive_Load", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Each back end is released in its own way; any error is shown and logged, and the form still
    ''' closes.
    ''' </summary>
    Private Sub frmReceive_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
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
            AppXML.ErrorLog("frmReceive_Closing", ex.Message)
        End Try

    End Sub

    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' The string comparison is true for any non-blank text; a blank scan plays tone 1 and
            ' submits nothing.
            If Trim(strScanData) > "" Then
                ' Everything except ASCII letters and digits is removed, e.g. "AB-12 3" becomes
                ' "AB123".
                Dim reg As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")
                strScanData = reg.Replace(strScanData, "")
                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()
                ' Focus moves to the submit button first, so with auto-submit off, pressing Return
                ' sends the scan.
                If gboolAutoSubmit Then btnSubmit_Click(Me, System.EventArgs.Empty)
            Else
                If m_strDeviceSupport = "HONEYWELL" Then
                    objScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    objScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(1)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive_ExecuteScan", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Column 0 supplies the value and column 1 the display text; when the table is empty nothing
    ''' is bound and the selection is cleared.
    ''' </summary>
    Private Sub GetLocations()
        Try
            m_bLoading = True
            If dtReceiveLocationsList.Rows.Count <> 0 Then
                cbLocations.DataSource = dtReceiveLocationsList
                cbLocations.DisplayMember = dtReceiveLocationsList.Columns.Item(1).ColumnName
                cbLocations.ValueMember = dtReceiveLocationsList.Columns.Item(0).ColumnName
            End If
            m_bLoading = False
            ' A remembered location of 0 means none was chosen yet, so the first row is selected;
            ' otherwise the previously chosen location is restored.
            If m_lReceiveLocationID = 0 Then
                If dtReceiveLocationsList.Rows.Count <> 0 Then
                    cbLocations.SelectedIndex = 0
                Else
                    cbLocations.SelectedIndex = -1
                End If
            Else
                cbLocations.SelectedValue = m_lReceiveLocationID
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive_GetLocations", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Entry point for the "HONEYWELL" reader; errors are only logged, since ExecuteScan shows its
    ''' own.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Assigns this form's handler again and restarts reading each time the form is activated.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()
    End Sub

    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim myReaderData As ReaderData = Scanning.MyReaderData

        ' After each successful read, a new read is started so the next scan is delivered; results
        ' other than these two neither start a new read nor show anything.
        If (myReaderData.Result = Symbol.Results.SUCCESS) Then

            HandleData(myReaderData)

            ' *****************************************
            ' Generally, you will want to setup your
            ' next read point here (at the end of your
            ' notify function.
            ' *****************************************
            Scanning.StartRead()

        ElseIf (myReaderData.Result = Symbol.Results.E_SCN_READINCOMPATIBLE) Then

            ' An incompatible read closes this form, which runs Closing and terminates the reader.
            Dim msg As String = "Read Failed" & vbCrLf & _
                              "Result = " + myReaderData.Result.ToString

            MessageBox.Show(msg, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
        End If

    End Sub

    Private Sub HandleData(ByVal TheReaderData As ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

    ''' <summary>
    ''' The raw buffer goes through the same cleaning and auto-submit path as the other readers.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            Me.ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive_Scan", ex.Message)
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLocations.SelectedIndexChanged
        Try
            ' DBNull and Nothing appear while binding or when nothing is selected, so they are
            ' skipped before the row is read.
            If Not cbLocations.SelectedValue Is System.DBNull.Value And Not cbLocations.SelectedValue Is Nothing Then
                ' A value of 0 is never stored, which matches the submit check that treats 0 as no
                ' location, and changes made during loading are ignored.
                If CType(cbLocations.SelectedItem, DataRowView).Row.Item(0) <> 0 And Not m_bLoading Then
                    m_lReceiveLocationID = CType(cbLocations.SelectedItem, DataRowView).Row.Item(0)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive_ComboBox1_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the counter resets the submission count.
    ''' </summary>
    Private Sub btnCounter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub
    ''' <summary>
    ''' Return submits the current field the same way as the button does, and Escape closes the form
    ''' through the Exit menu handler.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Return Then
            btnSubmit_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Windows.Forms.Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
