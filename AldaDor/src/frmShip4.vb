' Records outbound shipments on a handheld device. The user picks a destination location and
' enters a BOL number, then either scans an RTI barcode or, in non-serialized mode, picks a SKU
' and types a quantity. Scans from three scanner families, chosen by m_strDeviceSupport, all go
' through ExecuteScan, which cleans the text, fills the barcode field and can submit at once.
' btnSubmit_Click checks the fields and writes a log entry. It then either stores the shipment
' offline or sends it to a web service, and shows the outcome through the button colour and a
' beep. Scanning is paused during a submit and restarted in its Finally block, and m_bLoading
' keeps list binding during Load from changing the remembered location.
Option Explicit On 

Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports System.Data
Imports System.Net
Imports System.Text.RegularExpressions
Imports System.Drawing.Imaging
Imports AldaDor.clsScanner
Imports Symbol.Barcode
Imports Intermec.DataCollection

Public Class frmShip4

    ''' <summary>
    ''' Raises Scan events for the Honeywell path, which are handled by Scan. Closing turns it off
    ''' and drops the reference.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Keeps the delegate to MyReader_ReadNotify so that ReaderForm_Activated can assign it to
    ''' MyEventHandler again each time the form is activated.
    ''' </summary>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Load creates it only when m_strDeviceSupport is INTERMEC, so on other devices it stays
    ''' Nothing, which Closing checks before Dispose.
    ''' </summary>
    Friend WithEvents bcr As BarcodeReader
    ''' <summary>
    ''' True only while Load runs, so that selection changes fired by data binding do not overwrite
    ''' m_lShipLocationID in cbLocations_SelectedIndexChanged.
    ''' </summary>
    Private m_bLoading As Boolean = False
    ''' <summary>
    ''' Starts in barcode (serialized) mode. PictureBox1_Click toggles it, and both the
    ''' required-field checks and the source of SKU and quantity depend on it.
    ''' </summary>
    Private m_bSerialized As Boolean = True

    ''' <summary>
    ''' Runs from the button, the Enter key and ExecuteScan's auto-submit, so every path gets the
    ''' same checks, logging and result signalling.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = Color.Transparent
            Dim strScanData As String = ""
            Dim iQuantity As Integer = 0
            Dim iSKUId As Integer = 0
            ' Honeywell and Motorola scanning is paused while the submit runs, and the Finally
            ' block restarts it, including after each early Return below. Intermec reading is not
            ' paused.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StopRead()
            End If

            'Check if the user set OB location.
            If cbLocations.SelectedValue = 0 Then
                MessageBox.Show("Location field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbLocations.Focus()
                Return
            End If

            If txtBOLNbr.Text = "" Then
                MessageBox.Show("BOL # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBOLNbr.Focus()
                Return
            Else
                'User scanned asset tag or serial no.
                If txtBarcodeNbr.Text = "" And m_bSerialized = True Then
                    MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    txtBarcodeNbr.Focus()
                    Return
                ElseIf cbNonBarcode.SelectedValue = 0 And Not m_bSerialized Then
                    MessageBox.Show("SKU # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    txtBarcodeNbr.Focus()
                    Return
                ElseIf txtQuantity.Text = "" And Not m_bSerialized Then
                    MessageBox.Show("Quantity field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    txtBarcodeNbr.Focus()
                    Return
                Else
                    'Check if user is serialized or not.
                    If Not m_bSerialized Then
                        ' CInt throws on text such as "5a", which sends the submit to the Catch
                        ' block with the exception message.
                        iQuantity = CInt(txtQuantity.Text)
                        iSKUId = CInt(cbNonBarcode.SelectedValue)
                    Else
                        'Check if RTI is TR-Out of the user has label on screen.
                        Dim iRowsFound() As DataRow = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")
                        'Label is TR-OUT do popup and ask for quantity.
                        If iRowsFound.Length > 0 Then
                            'Popup quantity
                            Using frmNB As New frmNB
                            ' A matching barcode asks for a quantity. Cancelling clears the
                            ' barcode and ends the submit before anything is logged or sent.
                            frmNB.ShowDialog()
                            If frmNB.DialogResult = DialogResult.Cancel Then
                                txtBarcodeNbr.Text = ""
                                txtBarcodeNbr.Focus()
                                Return : End If

                            ' Non-numeric text in the popup throws in CInt and ends in the Catch
                            ' block.
                            iQuantity = CInt(frmNB.TextBox1.Text)
                            End Using
                            ' The SKU id comes from the second column of the first matching row.
                            iSKUId = CInt(iRowsFound(0).Item(1).ToString)
                        End If
                    End If

                    'Save the log file
                    SaveLog("SHIPASN", m_strAccessID, iSKUId, txtBarcodeNbr.Text, txtBOLNbr.Text, _
                        m_lLocationID, m_lDeviceID, m_strUsername, iQuantity, 0, "", "", _
                        "", "", "", cbLocations.SelectedValue, 0, "", 0)
                    ' SaveLog above runs in both modes. Offline mode then stores the same values
                    ' through SaveOfflineLog, and a False result becomes the error message that
                    ' drives the failure branch below.
                    If m_bWorkOffline Then
                        Dim bSaved As Boolean = False
                        bSaved = SaveOfflineLog("SHIPASN", m_strAccessID, iSKUId, txtBarcodeNbr.Text, txtBOLNbr.Text, _
                        m_lLocationID, m_lDeviceID, m_strUsername, iQuantity, 0, "", "", _
                        "", "", "", cbLocations.SelectedValue, 0, "", 0)
                        If Not bSaved Then
                            strScanData = m_sLanguageCannotSaveToOfflineMode
                        Else
                            strScanData = ""
                        End If
                    Else
                        ' gboolTestMode picks between two web service clients that have the same
                        ' ShipASN signature. Either one gets a proxy with the default credentials
                        ' when m_bUseProxy is set.
                        If gboolTestMode Then
                            Dim objShip As New DRASADEX_DEV.ReusablesWS

                            If m_bUseProxy Then
                                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                                myProxy.Credentials = CredentialCache.DefaultCredentials
                                objShip.Proxy = myProxy
                            End If
                            ' strScanData starts empty and is passed to ShipASN. Whatever it holds
                            ' after the call decides the outcome below, where an empty string
                            ' means success.
                            objShip.ShipASN(m_strAccessID, cbLocations.SelectedValue, txtBOLNbr.Text, txtBarcodeNbr.Text, iSKUId, iQuantity, m_lLocationID, m_lDeviceID, strScanData, "ShipASN_Scanner", "ShipASN_Scanner", m_strUsername)
                        Else
                            Dim objShip As New DRASADEX.ReusablesWS

                            If m_bUseProxy Then
                                Dim myProxy As IWebProxy = New WebProxy(m_strProxyURL, True)
                                myProxy.Credentials = CredentialCache.DefaultCredentials
                                objShip.Proxy = myProxy
                            End If
                            objShip.ShipASN(m_strAccessID, cbLocations.SelectedValue, txtBOLNbr.Text, txtBarcodeNbr.Text, iSKUId, iQuantity, m_lLocationID, m_lDeviceID, strScanData, "ShipASN_Scanner", "ShipASN_Scanner", m_strUsername)
                        End If
                    End If
                    ' On success the button turns gold for offline or green for online, the
                    ' counter goes up, and the barcode is cleared for the next scan.
                    If strScanData = "" Then
                        If m_bWorkOffline Then
                            btnSubmit.BackColor = Color.Gold
                        Else
                            btnSubmit.BackColor = Color.LimeGreen
                        End If
                        ' The counter text is converted and incremented, so "4" becomes 5 and is
                        ' written back as "5".
                        btnCounter.Text = CDbl(btnCounter.Text) + 1
                        txtBarcodeNbr.Text = ""
                        txtBarcodeNbr.Focus()
                        If m_strDeviceSupport = "HONEYWELL" Then
                            clsScanner.myBeep(0)
                        ElseIf m_strDeviceSupport = "INTERMEC" Then
                            myINTBeep(0)
                        ElseIf m_strDeviceSupport = "MOTOROLA" Then
                            myBeep(0)
                        End If
                    Else
                        ' On failure the button turns red, a device-specific beep plays, and the
                        ' message from the service or the offline save is shown.
                        btnSubmit.BackColor = Color.Crimson
                        If m_strDeviceSupport = "HONEYWELL" Then
                            clsScanner.myBeep(3)
                        ElseIf m_strDeviceSupport = "INTERMEC" Then
                            myINTBeep(2)
                        ElseIf m_strDeviceSupport = "MOTOROLA" Then
                            myBeep(3)
                        End If
                        MessageBox.Show(strScanData, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                End If
            End If
        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Network failures are recognised only by these exact message texts. Any other message
            ' goes to the generic box, and answering Yes opens frmSystemCheck alongside this form.
            If ex.Message = "Unable to read data from the transport connection." Or _
                                        ex.Message = "Unable to connect to the remote server" Or _
                                        ex.Message = "The remote name could not be resolved" Or _
                                        ex.Message = "Could not establish connection to network." Then
                Dim Style As Object, Response As Object
                Style = vbYesNo + vbQuestion + vbDefaultButton2    ' Define buttons.
                Response = MsgBox(m_sLanguageCheckInternet, Style, "WAVE reusables")
                If Response = vbYes Then    ' Evaluate response.
                    Dim frm As frmSystemCheck = New frmSystemCheck()
                    frm.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' Every exception is logged after the user has been told.
            ErrorLog("frmShip4_btnSubmit_Click", ex.Message)
        Finally
            ' Finally also runs after the early Returns, so scanning paused at the top resumes in
            ' every case.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StartRead()
            End If
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the title, the submit button, Label2 and the exit menu are translated. An unrecognised
    ''' language leaves the designer text, and Label1 keeps the English text that PictureBox1_Click
    ''' sets.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Ship To Location"
                btnSubmit.Text = "SUBMIT"
                Label2.Text = "To Location"
                miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Entregar a la ubicación"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "A la ubicación"
                miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "Liefern nach Standort"
                btnSubmit.Text = "EINREICHEN"
                Label2.Text = "In den Standort"
                miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Livrer à l'emplacement"
                btnSubmit.Text = "ENVOYER"
                Label2.Text = "à l'emplacement"
                miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Entregar para localização"
                btnSubmit.Text = "ENVIAR"
                Label2.Text = "a localização"
                miExit.Text = "Saída"
            End If
        Catch ex As Exception
            ErrorLog("frmShip4_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmShip4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Set before the lists are bound so that binding events do not store a location. The
            ' Finally block clears it even if loading fails.
            m_bLoading = True
            PictureBox1.Image = My.Resources.Serialized
            GetNonSerializedSKUs()
            GetLocations()
            'reset button counter
            btnCounter.Text = 0
            ChangeLanguage(m_sLanguage)
            ' Honeywell turns on notifications and then the scanner. Intermec creates a reader
            ' with threaded reading. Motorola initialises the reader, routes reads to
            ' MyReader_ReadNotify and restarts reading on each activation. A failed start only
            ' warns and beeps, and the form stays open.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()
                If Not objScanner.TurnOnScanner() Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New BarcodeReader()
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                If InitReader() Then
                    ReaderFormEventHandler = AddressOf MyReader_ReadNotify
                    MyEventHandler = ReaderFormEventHandler
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    myBeep(2)
                End If
            End If
            txtBarcodeNbr.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip4_Load", ex.Message)
        Finally
            m_bLoading = False
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases whichever scanner Load started. For Honeywell the object reference is also cleared.
    ''' </summary>
    Private Sub frmShip4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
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
            ErrorLog("frmShip4_Closing", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' All three scanner paths feed this method, so cleaning and auto-submit behave the same on
    ''' every device.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            ' Blank input only plays the error beep. Otherwise every character that is not an
            ' ASCII letter or digit is removed, so "AB-12 3" becomes "AB123". Focus then moves to
            ' Submit, and gboolAutoSubmit submits at once.
            If Trim(strScanData) > "" Then
                Dim x As New Regex("[^a-zA-Z0-9]")
                strScanData = x.Replace(strScanData, "")
                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()
                If gboolAutoSubmit Then
                    btnSubmit_Click(Me, EventArgs.Empty)
                End If
            Else
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    myBeep(1)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip4_ExecuteScan", ex.Message)
        End Try
    End Sub

    Private Sub GetLocations()
        Try
            ' Column 0 gives the location id used as the value and column 1 the display text. An
            ' empty table leaves the combo unbound.
            If dtShipLocationsList.Rows.Count <> 0 Then
                cbLocations.DataSource = dtShipLocationsList
                cbLocations.DisplayMember = dtShipLocationsList.Columns(1).ColumnName
                cbLocations.ValueMember = dtShipLocationsList.Columns(0).ColumnName
            End If
            ' m_lShipLocationID holds the location last picked by the user, so that choice is
            ' restored. A value of 0 falls back to the first item, if there is one.
            If m_lShipLocationID = 0 Then
                If cbLocations.Items.Count > 0 Then cbLocations.SelectedIndex = 0 'default to select a location first
            Else
                cbLocations.SelectedValue = m_lShipLocationID
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip4_GetLocations", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Event handler for objScanner's Scan event. It forwards the scanned text to ExecuteScan.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        'This is used for the honeywell scanner
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            ErrorLog("frmShip4_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each activation points MyEventHandler back at this form's handler and restarts reading, so
    ''' reads resume after another form has been in front.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)

        MyEventHandler = ReaderFormEventHandler
        StartRead()

    End Sub
    ''' <summary>
    ''' On success the data goes to ExecuteScan and StartRead arms the next read. The single result
    ''' code checked below reports and closes the form. Any other result returns without starting a
    ''' new read.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)

        Dim ReaderData2 As ReaderData = MyReaderData

        If (ReaderData2.Result = Symbol.Results.SUCCESS) Then

            HandleData(ReaderData2)
            StartRead()

        ElseIf (ReaderData2.Result = CType(&HA0000023, Symbol.Results)) Then
            ' Error during Read. Show error.
            Dim errMsg As String = "Read Failed" & vbCrLf & "Result = " & _
                ReaderData2.Result.ToString()

            MessageBox.Show(errMsg, "ReadNotify")

            MessageBox.Show("The application will now exit.")
            Me.Close()
            Return
        End If
    End Sub
    ''' <summary>
    ''' Passes the Motorola read text to the shared ExecuteScan path.
    ''' </summary>
    Private Sub HandleData(ByVal TheReaderData As ReaderData)

        Dim strScanData As String
        strScanData = TheReaderData.Text

        ExecuteScan(strScanData)
    End Sub

    'intermec read
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try

            ' Intermec delivers the scanned text in strDataBuffer, which goes through the same
            ' cleaning as the other devices.
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            ErrorLog("frmShip4_bcr_BarcodeRead", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The DBNull and Nothing checks cover moments when the combo has no bound value. An id of 0
    ''' and changes during loading are ignored, so only a real user choice is remembered.
    ''' </summary>
    Private Sub cbLocations_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLocations.SelectedIndexChanged
        Try
            If cbLocations.SelectedValue IsNot DBNull.Value And cbLocations.SelectedValue IsNot Nothing Then
                If DirectCast(cbLocations.SelectedItem, DataRowView).Row(0) <> 0 And Not m_bLoading Then
                    m_lShipLocationID = DirectCast(cbLocations.SelectedItem, DataRowView).Row(0)

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip4_cbLocations_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Tapping the counter resets the number of successful submits to zero.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Enter submits and Escape closes, through the same handlers as the button and the menu.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Switches between barcode entry and SKU-plus-quantity entry. The submit checks read
    ''' m_bSerialized, so the visible fields and the validation stay in step.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If m_bSerialized Then
            m_bSerialized = False
            PictureBox1.Image = My.Resources.NonSerialized
            txtBarcodeNbr.Visible = False
            Label1.Text = "SKU #:"
            cbNonBarcode.Visible = True
            Label3.Visible = True
            txtQuantity.Visible = True
        Else
            m_bSerialized = True
            PictureBox1.Image = My.Resources.Serialized
            txtBarcodeNbr.Visible = True
            Label1.Text = "RTI #:"
            cbNonBarcode.Visible = False
            Label3.Visible = False
            txtQuantity.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Column 0 is the SKU id and column 1 its display text. The submit rejects a selected value of
    ''' 0, and an empty table leaves the combo unbound.
    ''' </summary>
    Private Sub GetNonSerializedSKUs()
        Try
            If dtNSContainerTypesList.Rows.Count <> 0 Then
                cbNonBarcode.DataSource = dtNSContainerTypesList
                cbNonBarcode.DisplayMember = dtNSContainerTypesList.Columns(1).ColumnName
                cbNonBarcode.ValueMember = dtNSContainerTypesList.Columns(0).ColumnName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip4_GetNonSerializedSKUs", ex.Message)
        End Try
    End Sub
End Class
