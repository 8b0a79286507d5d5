' Runs a handheld dock-receiving screen. A barcode comes from the scanner library picked by
' m_strDeviceSupport, ExecuteScan strips it to letters and digits, and it is sent with the chosen
' location, dock door, carrier and trailer. btnSubmit_Click checks the fields and asks for a
' quantity when the barcode is listed in dtNSRTIList. It then logs the attempt locally and either
' queues it offline or calls the live or test web service, showing the returned status.
' miComplete_Click sends the closing call for the trailer and resets the inputs. The location
' picked is kept in m_lReceiveLocationID, so it is preselected the next time the form opens.
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Imports Microsoft.WindowsMobile
Imports Microsoft.WindowsMobile.Status
Imports System.Drawing.Color
Imports System.Web.Services.Protocols
Imports Symbol.Barcode
Imports Symbol
Imports Symbol.ResourceCoordination
Imports Symbol.Exceptions

Public Class frmReceive4

    ''' <summary>
    ''' Scanner wrapper for the HONEYWELL branch. Its Scan event is handled by Scan, which passes
    ''' the data to ExecuteScan.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Created in Load for the MOTOROLA branch and kept so that ReaderForm_Activated can put the
    ''' same handler back into Scanning.MyEventHandler.
    ''' </summary>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Reader for the INTERMEC branch. It is created only in Load, so it stays Nothing on the other
    ''' branches, which is why Closing checks it before Dispose.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader
    ''' <summary>
    ''' True while GetLocations binds cbLocations, so that ComboBox1_SelectedIndexChanged ignores
    ''' the selection changes that binding fires.
    ''' </summary>
    Private m_bLoading As Boolean = False

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        ' The scanner is paused here so a new scan cannot start a second submission while this one
        ' runs. The Finally block restarts it, and it also runs after each early Return from the
        ' checks below.
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' The button colour is the result signal. Transparent means working, Gold means queued
            ' offline, LimeGreen means accepted online and Crimson means failed.
            btnSubmit.BackColor = Color.Transparent

            Dim sErrMsg As String = ""
            Dim sWarningMsg As String = ""
            Dim iSKUID As Integer = 0
            Dim iQuantity As Integer = 0

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StopRead()
            End If

          
            ' The location check applies only when gboolReceiveByLocation is set, whether or not
            ' Load hid the picker. With Option Strict off, a picker with no value also compares
            ' equal to 0 here.
            If cbLocations.SelectedValue = 0 And gboolReceiveByLocation = True Then
                MessageBox.Show("Location field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbLocations.Focus()
                Return
            End If

            ' Dock door and carrier are always required. If GetDockDoors or GetCarriers found an
            ' empty list, the picker is unbound and these checks stop every submission.
            If cbDockdoors.SelectedValue = 0 Then
                MessageBox.Show("Dock door field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbDockdoors.Focus()
                Return
            End If

            If cbCarriers.SelectedValue = 0 Then
                MessageBox.Show("Carrier field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbCarriers.Focus()
                Return
            End If


            If txTrailer.Text = "" Then
                MessageBox.Show("Trailer field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txTrailer.Focus()
                Return
            End If


            If txtBarcodeNbr.Text = "" Then
                MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Return
            End If


            ' Single quotes are doubled so the barcode stays one literal inside the Select filter.
            ' For example, O'B becomes Barcode='O''B'. If no row matches, iSKUID and iQuantity
            ' stay 0 and are sent that way.
            Dim drResults As Data.DataRow() = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")
            If drResults.Length > 0 Then
                ' frmNB is shown modally to collect a quantity for a barcode found in the list.
                ' Cancel clears the RTI # field and ends the submission before anything is logged.
                Using frmQty As New frmNB
                frmQty.ShowDialog()
                If frmQty.DialogResult = DialogResult.Cancel Then
                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()
                    Return
                Else
                    ' CInt throws on a non-numeric entry, which lands in the Catch block and turns
                    ' the button red without logging. iSKUID comes from column 1 of the
                    ' first matching row.
                    iQuantity = CInt(frmQty.TextBox1.Text)
                    iSKUID = CInt(drResults(0).Item(1).ToString)
                End If
                End Using
            End If

            ' The local log entry is written before the offline or online branch, so every attempt
            ' that passes the checks is recorded even if the service call then throws.
            AppXML.SaveLog("RECEIVEDOCK", m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, iSKUID, m_lLocationID, m_lDeviceID, m_strUsername, iQuantity, txTrailer.Text, , , , , , cbDockdoors.SelectedValue, cbCarriers.SelectedValue)

            If m_bWorkOffline = True Then
                ' In offline mode no service is called. A False result from SaveOfflineLog turns
                ' into the language-specific error message and takes the failure path below.
                If AppXML.SaveOfflineLog("RECEIVEDOCK", m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, iSKUID, m_lLocationID, m_lDeviceID, m_strUsername, iQuantity, txTrailer.Text, , , , , , cbDockdoors.SelectedValue, cbCarriers.SelectedValue) Then
                    sErrMsg = ""
                Else
                    sErrMsg = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                ' gboolTestMode chooses between two service classes that share one call signature.
                ' The two branches differ only in which class is created.
                If gboolTestMode Then
                    Dim ws As New DRASADEX_DEV.ReusablesWS

                    If m_bUseProxy = True Then
                        ' The WebProxy constructor is given m_strProxyURL with bypass-on-local set
                        ' to True, and it sends the device's default credentials.
                        Dim wp As System.Net.WebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        wp.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = wp
                    End If

                    ' The outcome is read from sErrMsg and sWarningMsg after the call. The code
                    ' only counts a submission as accepted when sErrMsg is still empty.
                    ws.ReceiveRTILocationWithDockScanner(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, iSKUID, iQuantity, m_lLocationID, m_lDeviceID, sWarningMsg, sErrMsg, "ReceiveRTILocation_Scanner", "ReceiveRTI_Scanner", m_strUsername, "", txTrailer.Text, cbDockdoors.SelectedValue, cbCarriers.SelectedValue)
                Else
                    Dim ws As New DRASADEX.ReusablesWS

                    If m_bUseProxy = True Then
                        Dim wp As System.Net.WebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        wp.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = wp
                    End If
                    ws.ReceiveRTILocationWithDockScanner(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, iSKUID, iQuantity, m_lLocationID, m_lDeviceID, sWarningMsg, sErrMsg, "ReceiveRTILocation_Scanner", "ReceiveRTI_Scanner", m_strUsername, "", txTrailer.Text, cbDockdoors.SelectedValue, cbCarriers.SelectedValue)
                End If
            End If
            If sErrMsg = "" Then
                ' A warning does not make the submission fail. The device plays the same error
                ' tone used for failures and shows the message, then carries on with the success
                ' path.
                If sWarningMsg <> "" Then
                    If m_strDeviceSupport = "HONEYWELL" Then
                        clsScanner.myBeep(3)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(2)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then
                        Scanning.myBeep(3)
                    End If
                    MessageBox.Show(sWarningMsg, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                End If

                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    Dim dt As Data.DataTable
                    If gboolTestMode Then
                        Dim ws As New DRASADEX_DEV.ReusablesWS
                        If m_bUseProxy = True Then
                            Dim wp As System.Net.WebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                            wp.Credentials = System.Net.CredentialCache.DefaultCredentials
                            ws.Proxy = wp
                        End If

                        ' CheckStatus fetches the current record for the barcode just sent. Its
                        ' table fills txtDisplay, and it may also set sErrMsg, though that value
                        ' is not checked again.
                        dt = ws.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, m_lDeviceID, sErrMsg, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                    Else
                        Dim ws As New DRASADEX.ReusablesWS

                        If m_bUseProxy = True Then
                            Dim wp As System.Net.WebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                            wp.Credentials = System.Net.CredentialCache.DefaultCredentials
                            ws.Proxy = wp
                        End If
                        dt = ws.CheckStatus(m_strAccessID, txtBarcodeNbr.Text, m_lDeviceID, sErrMsg, "CheckStatus_Scanner", "CheckStatus_Scanner", m_strUsername)
                    End If
                    ' The display reads columns 0 to 9 and column 14 of the first row, so the
                    ' table must have at least 15 columns. A missing column or a Nothing table
                    ' throws and lands in the Catch block.
                    If dt.Rows.Count <> 0 Then
                        txtDisplay.Text = dt.Rows(0)(9).ToString() + vbCrLf + dt.Rows(0)(0).ToString + vbCrLf + "Location: " & vbCrLf + dt.Rows(0)(1).ToString & vbCrLf & dt.Rows(0)(2).ToString & vbCrLf & dt.Rows(0)(3).ToString & ", " & dt.Rows(0)(4).ToString & " " & dt.Rows(0)(5).ToString & vbCrLf & dt.Rows(0)(6).ToString & vbCrLf & "Last Activity: " & dt.Rows(0)(7).ToString & vbCrLf & "Current Status: " & dt.Rows(0)(8).ToString & vbCrLf & dt.Rows(0)(14).ToString
                    Else
                        MessageBox.Show("Barcode information not generated succesfully.", m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If

                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' With Option Strict off, + between the button's text and 1 adds the numbers
                ' rather than joining strings. For example, "4" + 1 gives 5, which is stored back
                ' as "5".
                btnCounter.Text = btnCounter.Text + 1
                ' The field is cleared and refocused so the next scan starts fresh. Tone 0 is the
                ' success tone used throughout this form.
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
                ' A failure leaves txtBarcodeNbr filled so the same RTI # can be submitted again
                ' after the message is dismissed.
                btnSubmit.BackColor = Color.Crimson

                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    Scanning.myBeep(3)
                End If

                MessageBox.Show(sErrMsg, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson

            ' Connection failures are recognised by their exact message text. They get a yes/no
            ' prompt that can open frmSystemCheck, and any other exception shows its raw message.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim myStyle
                Dim myResponse
                myStyle = MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + _
                    MsgBoxStyle.DefaultButton2
                myResponse = MsgBox(m_sLanguageCheckInternet, myStyle, "WAVE reusables")
                If myResponse = MsgBoxResult.Yes Then        ' User chose Yes.
                    Dim frmSysCheck = New frmSystemCheck
                    frmSysCheck.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' The exception is logged after the dialog closes, on both paths.
            AppXML.ErrorLog("frmReceive4_btnSubmit_Click", ex.Message)

        Finally
            ' Only the HONEYWELL and MOTOROLA readers are paused above, so only they are
            ' restarted. The INTERMEC reader keeps running throughout.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.StartRead()
            End If

            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub
  
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the title, submit button, Label2 and the exit menu are translated. Any other language
    ''' value leaves the designer text, and the check messages in this form stay in English.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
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
            AppXML.ErrorLog("frmReceive4_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmReceive4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' When blank locations are allowed, the location picker and its label are hidden, and
            ' Label1 and txtBarcodeNbr move up into the freed space. GetLocations is skipped, so
            ' cbLocations stays unbound.
            If gboolReceiveBlankLocation = True Then

                cbLocations.Visible = False
                Label2.Visible = False
                Label1.Location = New Point(4, 5)
                txtBarcodeNbr.Location = New Point(4, 27)

            Else
                Call GetLocations()
                cbLocations.Visible = True
                Label2.Visible = True

            End If


            Call GetDockDoors()
            Call GetCarriers()

            ' The counter starts at 0 each time the form opens. It rises on each accepted
            ' submission and is cleared by tapping it or by a successful Complete.
            btnCounter.Text = 0
            ChangeLanguage(m_sLanguage)
            If m_strDeviceSupport = "HONEYWELL" Then
                ' A scanner that fails to turn on is reported with tone 2, but the form stays open
                ' so a barcode can still be typed in.
                objScanner.InitializeNotifyObjects()
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New Intermec.DataCollection.BarcodeReader()
                ' ThreadedRead(True) makes the reader keep reading in the background. Each barcode
                ' then arrives through bcr_BarcodeRead.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                If Scanning.InitReader() Then
                    ' Scanning.MyEventHandler holds a single handler. This form's handler is
                    ' stored and hooked to Activated so it is put back, and reading restarted,
                    ' each time the form is activated again.
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    Scanning.MyEventHandler = ReaderFormEventHandler
                    AddHandler Me.Activated, AddressOf ReaderForm_Activated
                    Scanning.StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If
            End If
            txtBarcodeNbr.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive4_Load", ex.Message)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases the reader for whichever device branch is active. Errors are shown and logged but
    ''' do not cancel the close.
    ''' </summary>
    Private Sub frmReceive4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                Scanning.TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                If bcr Is Nothing = False Then bcr.Dispose()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive_Closing", ex.Message)
        End Try
    End Sub

    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' Trim(...) > "" compares strings, so it is True for any text that is not empty after
            ' trimming. A blank scan plays tone 1 and changes nothing.
            If Trim(strScanData) > "" Then
                ' Every character that is not an ASCII letter or digit is removed. For example,
                ' "AB-12 3" followed by a carriage return becomes "AB123".
                Dim regexObj As New Regex("[^a-zA-Z0-9]")
                strScanData = regexObj.Replace(strScanData, "")
                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()

                ' With auto-submit on, a scan goes straight through the full submission, checks
                ' and quantity prompt included. Otherwise focus on btnSubmit waits for a tap or
                ' the Enter key.
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, EventArgs.Empty)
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
            AppXML.ErrorLog("frmReceive4_ExecuteScan", ex.Message)
        End Try
    End Sub

    Private Sub GetLocations()
        Try
            m_bLoading = True

            ' Column 0 of dtReceiveLocationsList is the value and column 1 is the text shown. An
            ' empty table leaves the picker unbound.
            If dtReceiveLocationsList.Rows.Count <> 0 Then
                cbLocations.DataSource = dtReceiveLocationsList
                cbLocations.DisplayMember = dtReceiveLocationsList.Columns(1).ColumnName
                cbLocations.ValueMember = dtReceiveLocationsList.Columns(0).ColumnName
            End If

            m_bLoading = False

            ' A saved ID of 0 selects the first row, or clears the selection if there are no rows.
            ' Otherwise the saved location is selected by value, after m_bLoading is reset, so the
            ' change handler can run.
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
            AppXML.ErrorLog("frmReceive4_GetLocations", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Event from clsScanner on the HONEYWELL branch. Errors are only logged here, because
    ''' ExecuteScan already shows and logs its own.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive_Scan", ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Runs on each activation on the MOTOROLA branch. It puts this form's handler back into the
    ''' shared Scanning object and starts a new read.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As EventArgs)
        Scanning.MyEventHandler = ReaderFormEventHandler
        Scanning.StartRead()
    End Sub
    ''' <summary>
    ''' Reads the result Scanning has stored. A successful read is processed and then a new read is
    ''' started, because each StartRead covers a single read.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)

        Dim TheReaderData As ReaderData = Scanning.MyReaderData
        ' Check the Reader Data Result
        If (TheReaderData.Result = (Results.SUCCESS)) Then
            HandleData(TheReaderData)
            Scanning.StartRead()
        ElseIf TheReaderData.Result = CType(-1610612701, Results) Then
            GoTo ReadFailed
        End If

        Exit Sub

ReadFailed:
        ' The read failed. Display the reason to the user and return...
        Dim ResultString As String
        ResultString = "Read Failed" & Chr(13) & Chr(10) _
        & "Result = " & TheReaderData.Result.ToString()
        MessageBox.Show(ResultString, "ReadNotify")
        MessageBox.Show("The application will now exit.")
        Me.Close()
        Exit Sub

    End Sub

    Private Sub HandleData(ByVal TheReaderData As ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

    ''' <summary>
    ''' Event from the INTERMEC reader. strDataBuffer holds the scanned text and goes through the
    ''' same ExecuteScan path as the other devices.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            AppXML.ErrorLog("frmReceive_Scan", ex.Message)
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLocations.SelectedIndexChanged
        Try
            ' A DBNull or Nothing value, such as during binding or with no selection, is skipped
            ' before the row is read.
            If cbLocations.SelectedValue Is DBNull.Value = False And cbLocations.SelectedValue Is Nothing = False Then
                ' Only nonzero IDs chosen outside GetLocations are stored. The global
                ' m_lReceiveLocationID is what GetLocations reads to preselect this location the
                ' next time the form opens.
                If CType(cbLocations.SelectedItem, Data.DataRowView).Row.Item(0) <> 0 And m_bLoading = False Then

                    m_lReceiveLocationID = CType(cbLocations.SelectedItem, Data.DataRowView).Row.Item(0)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive4_ComboBox1_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    Private Sub btnCounter_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Enter submits and Escape closes the form, matching the on-screen button and menu.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Binds the dock door picker from dtDockDoorList, with column 0 as the value and column 1 as
    ''' the text. An empty table leaves it unbound.
    ''' </summary>
    Private Sub GetDockDoors()
        Try
            If dtDockDoorList.Rows.Count <> 0 Then
                cbDockdoors.DataSource = dtDockDoorList
                cbDockdoors.DisplayMember = dtDockDoorList.Columns(1).ColumnName
                cbDockdoors.ValueMember = dtDockDoorList.Columns(0).ColumnName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive4_GetDockDoors", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the carrier picker from dtCarrierList in the same way as the dock doors.
    ''' </summary>
    Private Sub GetCarriers()
        Try
            If dtCarrierList.Rows.Count <> 0 Then
                cbCarriers.DataSource = dtCarrierList
                cbCarriers.DisplayMember = dtCarrierList.Columns(1).ColumnName
                cbCarriers.ValueMember = dtCarrierList.Columns(0).ColumnName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmReceive4_GetCarriers", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes out the current trailer. It checks only dock door, carrier and trailer, and sends SKU
    ''' and quantity as 0 with an empty warning argument, so no warning can come back. Unlike
    ''' submit, it does not pause the scanner.
    ''' </summary>
    Private Sub miComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miComplete.Click
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            btnSubmit.BackColor = Color.Transparent

            Dim sErrMsg As String = ""

            If cbDockdoors.SelectedValue = 0 Then
                MessageBox.Show("Dock door field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbDockdoors.Focus()
                Return
            End If

            If cbCarriers.SelectedValue = 0 Then
                MessageBox.Show("Carrier field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                cbCarriers.Focus()
                Return
            End If

            If txTrailer.Text = "" Then
                MessageBox.Show("Trailer field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                txTrailer.Focus()
                Return
            End If


            ' The entry is logged under RECEIVEDOCKCOMPLETE before the offline or online branch.
            ' It carries whatever is left in txtBarcodeNbr, which is usually empty after a
            ' successful submit.
            AppXML.SaveLog("RECEIVEDOCKCOMPLETE", m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, 0, m_lLocationID, m_lDeviceID, m_strUsername, 0, txTrailer.Text, , , , , , cbDockdoors.SelectedValue, cbCarriers.SelectedValue)

            If m_bWorkOffline = True Then
                If AppXML.SaveOfflineLog("RECEIVEDOCKCOMPLETE", m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, 0, m_lLocationID, m_lDeviceID, m_strUsername, 0, txTrailer.Text, , , , , , cbDockdoors.SelectedValue, cbCarriers.SelectedValue) Then
                    sErrMsg = ""
                Else
                    sErrMsg = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                If gboolTestMode Then
                    Dim ws As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim wp As System.Net.WebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        wp.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = wp
                    End If
                    ws.ReceiveRTILocationWithDockScannerComplete(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, 0, 0, m_lLocationID, m_lDeviceID, "", sErrMsg, "ReceiveRTILocation_Scanner", "ReceiveRTI_Scanner", m_strUsername, "", txTrailer.Text, cbDockdoors.SelectedValue, cbCarriers.SelectedValue)
                Else

                    Dim ws As New DRASADEX.ReusablesWS
                    If m_bUseProxy = True Then
                        Dim wp As System.Net.WebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        wp.Credentials = System.Net.CredentialCache.DefaultCredentials
                        ws.Proxy = wp
                    End If
                    ws.ReceiveRTILocationWithDockScannerComplete(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, 0, 0, m_lLocationID, m_lDeviceID, "", sErrMsg, "ReceiveRTILocation_Scanner", "ReceiveRTI_Scanner", m_strUsername, "", txTrailer.Text, cbDockdoors.SelectedValue, cbCarriers.SelectedValue)
                End If

            End If
            ' Success is again judged only by sErrMsg being empty after the queue or service call.
            If sErrMsg = "" Then
                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If

                ' After a successful complete, each picker that holds entries goes back to its first one,
                ' and the trailer, RTI # and counter are cleared for the next trailer.
                If cbLocations.Items.Count <> 0 Then cbLocations.SelectedIndex = 0
                txTrailer.Text = ""
                ' The checks above needed a nonzero dock door and carrier, so both pickers have
                ' entries and index 0 exists.
                cbDockdoors.SelectedIndex = 0
                cbCarriers.SelectedIndex = 0
                btnCounter.Text = 0
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                End If
            Else
                btnSubmit.BackColor = Color.Crimson

                MessageBox.Show(sErrMsg, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' The failure tone here is tone 1, while submit failures use the error tone.
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then

                End If
            End If
        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson

            ' Uses the same connection-message matching and system-check prompt as
            ' btnSubmit_Click.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim myStyle
                Dim myResponse
                myStyle = MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + _
                    MsgBoxStyle.DefaultButton2
                myResponse = MsgBox(m_sLanguageCheckInternet, myStyle, "WAVE reusables")
                If myResponse = MsgBoxResult.Yes Then        ' User chose Yes.
                    Dim frmSysCheck = New frmSystemCheck
                    frmSysCheck.Show()
                End If
            Else

                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If

            AppXML.ErrorLog("frmReceive4_miComplete_Click", ex.Message)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub
End Class
