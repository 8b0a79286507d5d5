' Records shipments of scanned items to a chosen location on a handheld scanner. Scans come from
' one of three device families (Honeywell through objScanner's Scan event, Intermec through bcr's
' BarcodeRead, Motorola through a read-notify handler). Each scan passes through ExecuteScan,
' which strips it to letters and digits, places it in the barcode box and can submit at once.
' btnSubmit_Click validates the input, writes a local log entry, then saves the transaction
' offline or sends it to a web service, and reports the outcome with the button colour and a beep.
' The handlers share m_bSerialized (barcode mode versus SKU-plus-quantity mode) and m_bLoading,
' and scanning is paused during a submit and resumed in its Finally block.
Imports Intermec.DataCollection '-- Required for Intermec Scan Engine to be used
Imports Symbol.Barcode
Imports System.Text.RegularExpressions
Public Class frmShip1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Honeywell wrapper whose Scan event feeds the Scan handler; it is created with the form for
    ''' every device type but only turned on in Load when the device is HONEYWELL.
    ''' </summary>
    Dim WithEvents objScanner As New clsScanner
    Dim ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only in Load for INTERMEC devices and Nothing otherwise, which is why Closing checks
    ''' it before disposing.
    ''' </summary>
    Friend WithEvents bcr As BarcodeReader
    ''' <summary>
    ''' True only while Load runs, so that the SelectedIndexChanged events raised by binding the
    ''' location combo do not overwrite the stored m_lShipLocationID.
    ''' </summary>
    Dim m_bLoading As Boolean = False
    ''' <summary>
    ''' True means the item is identified by the barcode text box; False means it is picked from the
    ''' SKU combo with a typed quantity. PictureBox1_Click toggles it.
    ''' </summary>
    Dim m_bSerialized As Boolean = True

#Region " Windows Form Designer generated code "

     Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


    ''' <summary>
    ''' Also called directly by ExecuteScan when auto-submit is on, and by the Enter key in
    ''' Form_KeyDown.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            btnSubmit.BackColor = Color.Transparent

            Dim strErrMsg As String = ""
            Dim iAdjQty, iSKUNbr As Integer
            iAdjQty = 0
            iSKUNbr = 0

            ' Pauses Honeywell and Motorola scanning so no scan arrives mid-submit; the Finally
            ' block turns it back on, including after the early Exit Sub returns below.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StopRead()
            End If

            ' A selected value of 0 is treated as no location chosen; the comparison is late-bound
            ' on the combo's Object value.
            If cbLocations.SelectedValue = 0 Then
                MessageBox.Show("Location field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbLocations.Focus()
                Exit Sub
            End If

            ' Each mode checks only its own fields: the barcode in serialized mode, and the SKU
            ' and quantity in non-serialized mode.
            If txtBarcodeNbr.Text = "" And m_bSerialized = True Then
                MessageBox.Show("RTI # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            ElseIf cbNonBarcode.SelectedValue = 0 And m_bSerialized = False Then
                MessageBox.Show("SKU # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            ElseIf txtQuantity.Text = "" And m_bSerialized = False Then
                MessageBox.Show("Quantity field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' In non-serialized mode, quantity text that is not a number makes CType throw, which
            ' lands in the Catch block below and is shown as a message. In serialized mode,
            ' quantity and SKU stay 0 unless the barcode is in dtNSRTIList.
            If m_bSerialized = False Then
                iAdjQty = CType(txtQuantity.Text, Integer)
                iSKUNbr = CType(cbNonBarcode.SelectedValue, Integer)
            Else
                Dim foundRows() As DataRow
                ' Single quotes are doubled so the filter expression stays valid for typed
                ' barcodes; for example A'B becomes Barcode='A''B'.
                foundRows = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")

                ' A barcode found in the non-serialized list needs a quantity from the frmNB
                ' dialog, and its SKU is taken from column 1 of the first matching row.
                If foundRows.Length > 0 Then
                    Using objNB As New frmNB
                    objNB.ShowDialog()
                    ' Cancelling clears the barcode and abandons the submit before anything is
                    ' logged or sent.
                    If objNB.DialogResult = Windows.Forms.DialogResult.Cancel Then
                        txtBarcodeNbr.Text = ""
                        txtBarcodeNbr.Focus()
                        Exit Sub
                    Else
                        iAdjQty = CType(objNB.TextBox1.Text, Integer)
                        iSKUNbr = CType(foundRows(0).Item(1).ToString(), Integer)
                    End If
                    End Using
                End If

            End If

            ' Every submission that passes validation is logged here first, whichever save path
            ' follows; the argument order matches SaveOfflineLog below.
            SaveLog("SHIPBYLOCATION", m_strAccessID, iSKUNbr, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, iAdjQty, 0, "", "", "", "", "", cbLocations.SelectedValue, 0, "", 0)

            ' Three paths: the offline log when working offline, the DRASADEX_DEV service in test
            ' mode, otherwise the DRASADEX service. Each path leaves its result in strErrMsg, and
            ' the checks below treat an empty strErrMsg as success.
            If m_bWorkOffline = True Then
                If SaveOfflineLog("SHIPBYLOCATION", m_strAccessID, iSKUNbr, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, iAdjQty, 0, "", "", "", "", "", cbLocations.SelectedValue, 0, "", 0) Then
                    strErrMsg = ""
                Else
                    strErrMsg = m_sLanguageCannotSaveToOfflineMode
                End If
            ElseIf gboolTestMode Then
                Dim objReusables As New DRASADEX_DEV.ReusablesWS
                If m_bUseProxy Then
                    ' The proxy is built with bypass-on-local set to True and uses the current
                    ' user's default credentials; the same setup is repeated for the production
                    ' service.
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    objReusables.Proxy = myProxy
                End If
                objReusables.ShipRTITransactionOnly(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, iSKUNbr, iAdjQty, m_lLocationID, m_lDeviceID, strErrMsg, "ShipRTITransactionOnly_Scanner", "ShipByLocation_Scanner", m_strUsername)
            Else
                Dim objReusables As New DRASADEX.ReusablesWS
                If m_bUseProxy Then
                    Dim myProxy As New System.Net.WebProxy(m_strProxyURL, True)
                    myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                    objReusables.Proxy = myProxy
                End If
                objReusables.ShipRTITransactionOnly(m_strAccessID, cbLocations.SelectedValue, txtBarcodeNbr.Text, iSKUNbr, iAdjQty, m_lLocationID, m_lDeviceID, strErrMsg, "ShipRTITransactionOnly_Scanner", "ShipByLocation_Scanner", m_strUsername)
            End If

            ' Gold marks a transaction saved offline, LimeGreen one sent online, and Crimson
            ' (below) a failure.
            If strErrMsg = "" Then
                If m_bWorkOffline = True Then
                    btnSubmit.BackColor = Color.Gold
                Else
                    btnSubmit.BackColor = Color.LimeGreen
                End If
                ' Counts successful submits since the form opened: the text is converted to a
                ' number, incremented, and written back. Tapping the button resets it.
                btnCounter.Text = CType(btnCounter.Text, Double) + 1
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()

                ' Each device family has its own beep routine, and Intermec uses BadRead where the
                ' others use Failure.
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(BeepType.GoodRead)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(BeepType.GoodRead)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    myBeep(BeepType.GoodRead)
                End If
            Else

                btnSubmit.BackColor = Color.Crimson
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(BeepType.Failure)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(BeepType.BadRead)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    myBeep(BeepType.Failure)
                End If

                MessageBox.Show(strErrMsg, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            btnSubmit.BackColor = Color.Crimson
            ' Connection failures are recognised only by these exact exception messages. They
            ' offer to open frmSystemCheck, while any other exception message is shown as is.
            If ex.Message = "Unable to read data from the transport connection." _
                Or ex.Message = "Unable to connect to the remote server" _
                Or ex.Message = "The remote name could not be resolved" _
                Or ex.Message = "Could not establish connection to network." Then

                Dim responseD As Object
                Dim message As Object
                message = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                responseD = MsgBox(m_sLanguageCheckInternet, message, "WAVE reusables")

                If responseD = MsgBoxResult.Yes Then
                    Dim objSystemCheck As New frmSystemCheck
                    objSystemCheck.Show()
                End If

            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ' Every exception from the submit is logged, after the user has seen a message.
            ErrorLog("frmShip1_btnSubmit_Click", ex.Message)
        Finally
            ' Runs on success, failure, validation exits and dialog cancel alike, so Honeywell and
            ' Motorola scanning resumes after every submit attempt.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StartRead()
            End If
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' An unrecognised language leaves the designer texts unchanged. Label1 and Label3 are not
    ''' translated here, and Label1's text is reset in English by PictureBox1_Click.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Ship To Location"
                btnSubmit.Text = "SUBMIT"
                miExit.Text = "Exit"
                Label2.Text = "To Location"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Entregar a la ubicación"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Salida"
                Label2.Text = "a la ubicación"
            ElseIf sLanguage = "German" Then
                Me.Text = "Liefern nach Standort"
                btnSubmit.Text = "EINREICHEN"
                miExit.Text = "Ausgang"
                Label2.Text = "In den Standort"
            ElseIf sLanguage = "French" Then
                Me.Text = "Livrer à l'emplacement"
                btnSubmit.Text = "ENVOYER"
                miExit.Text = "Sortie"
                Label2.Text = "à l'emplacement"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Entregar para localização"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Saída"
                Label2.Text = "a localização"
            End If
        Catch ex As Exception
            ErrorLog("frmShip1_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the SKU combo, then the location combo, with m_bLoading set so binding does not change
    ''' the stored location. It then resets the counter, applies the language and starts the scanner
    ''' that matches the device family.
    ''' </summary>
    Private Sub frmShip1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            m_bLoading = True

            PictureBox1.Image = My.Resources.Serialized

            GetNonSerializedSKUs()
            GetLocations()
            btnCounter.Text = 0

            ChangeLanguage(m_sLanguage)
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()

                Dim bolSuccess As Boolean
                bolSuccess = objScanner.TurnOnScanner()
                If bolSuccess = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(BeepType.BadRead)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New BarcodeReader()
                ' Reading runs on a background thread, and results arrive through the
                ' bcr_BarcodeRead handler below.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                If InitReader() = True Then
                    ' Points the shared MyEventHandler at this form's read handler. The Activated
                    ' handler re-points it and restarts reading whenever the form becomes active
                    ' again.
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    MyEventHandler = ReaderFormEventHandler
                    AddHandler Activated, New EventHandler(AddressOf ReaderForm_Activated)
                    StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    myBeep(BeepType.BadRead)
                End If
            End If

            txtBarcodeNbr.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip1_Load", ex.Message)
        Finally
            ' Cleared even if Load fails, so later user selections are stored as the default
            ' location.
            m_bLoading = False
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases only the scanner of the current device family; for Honeywell the wrapper reference
    ''' is also dropped.
    ''' </summary>
    Private Sub frmShip_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                If bcr IsNot Nothing Then
                    bcr.Dispose()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip1_Closing", ex.Message)
        End Try
    End Sub


#End Region

#Region "Scan"

#Region "Honeywell"
    ''' <summary>
    ''' Trim(...) &gt; "" is a string comparison that is true for any non-blank text. The regex
    ''' removes every character outside ASCII letters and digits, so "AB-12 3" becomes "AB123";
    ''' input made only of symbols ends up as an empty barcode.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)

        Try
            If Trim(strScanData) > "" Then

                Dim reg As New Regex("[^a-zA-Z0-9]")

                strScanData = reg.Replace(strScanData, "")

                txtBarcodeNbr.Text = Trim(strScanData)
                btnSubmit.Focus()
                ' With auto-submit on, a scan is sent without a button press, using the location
                ' and mode currently selected.
                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, System.EventArgs.Empty)
                End If
            Else
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(BeepType.Null)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(BeepType.Null) '-- Intermec
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    myBeep(BeepType.Null)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip1_ExecuteScan", ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Value column 0 holds the ID and display column 1 the name. The stored m_lShipLocationID is
    ''' preselected, or the first row when none is stored.
    ''' </summary>
    Private Sub GetLocations()
        Try
            'Combobox initialization
            If dtShipLocationsList.Rows.Count <> 0 Then
                cbLocations.DataSource = dtShipLocationsList
                cbLocations.DisplayMember = dtShipLocationsList.Columns(1).ColumnName
                cbLocations.ValueMember = dtShipLocationsList.Columns(0).ColumnName
            End If

            If m_lShipLocationID = 0 Then
                If cbLocations.Items.Count > 0 Then cbLocations.SelectedIndex = 0
            Else
                cbLocations.SelectedValue = m_lShipLocationID
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip1_GetLocations", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Honeywell scans arrive here and follow the same path as the other devices through
    ''' ExecuteScan.
    ''' </summary>
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            ErrorLog("frmShip_Scan", ex.Message)
        End Try
    End Sub

#Region "Motorola"

    ''' <summary>
    ''' Restores this form as the Motorola read target when it regains focus, for example after the
    ''' frmNB dialog or another form.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)

        MyEventHandler = ReaderFormEventHandler
        StartRead()

    End Sub

    ''' <summary>
    ''' After a successful read, StartRead is called again so the next scan is received. An
    ''' incompatible read closes the form, and any other result is ignored without starting a new
    ''' read.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When data is read, you can:
        ' ReaderData.Text or ReaderData.Binary is your data.

        Dim TheReaderData As ReaderData = MyReaderData

        If (TheReaderData.Result = Symbol.Results.SUCCESS) Then
            HandleData(TheReaderData)
            StartRead()
        ElseIf (TheReaderData.Result = Symbol.Results.E_SCN_READINCOMPATIBLE) Then
            ' the read is incompatible, the application exits
            Dim strError As String
            strError = "Read Failed" + Chr(13) + Chr(10) + "Result = " _
                       + TheReaderData.Result.ToString()
            MessageBox.Show(strError, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
        End If

    End Sub

    Private Sub HandleData(ByVal TheReaderData As ReaderData)
        ' When data is read, you can:
        ' ReaderData.Text or ReaderData.Binary is your data.


        ExecuteScan(TheReaderData.Text)

    End Sub


#End Region

#Region "Intermec"
    ''' <summary>
    ''' Intermec data arrives in strDataBuffer and goes through the same ExecuteScan path.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        '-- The barcode data is contained within the property strDataBuffer
        Try
            ExecuteScan(bre.strDataBuffer) '-- Show data
        Catch ex As Exception
            ErrorLog("frmShip_bcr_BarcodeRead", ex.Message)
        End Try
    End Sub
#End Region

#End Region
    ''' <summary>
    ''' Remembers the chosen location in m_lShipLocationID so GetLocations preselects it next time.
    ''' It ignores DBNull or Nothing values, rows whose ID is 0, and changes made during Load.
    ''' </summary>
    Private Sub cbLocations_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLocations.SelectedIndexChanged
        Try
            If Not cbLocations.SelectedValue Is DBNull.Value And Not cbLocations.SelectedValue Is Nothing Then
                If (CType(cbLocations.SelectedItem, DataRowView).Row(0) <> 0) And m_bLoading = False Then
                    m_lShipLocationID = CType(cbLocations.SelectedItem, DataRowView).Row(0)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip1_cbLocations_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Tapping the counter resets the count of successful submits to zero.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Enter acts as Submit and Escape as Exit.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, System.EventArgs.Empty)

        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Switches between serialized and non-serialized modes by swapping the icon, the label and the
    ''' visible inputs. btnSubmit_Click reads m_bSerialized to decide which fields to check and
    ''' send.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If m_bSerialized = True Then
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
    ''' The ID in column 0 becomes the selected value that btnSubmit_Click uses as the SKU number in
    ''' non-serialized mode; with an empty list the combo stays unbound.
    ''' </summary>
    Private Sub GetNonSerializedSKUs()
        Try

            'Combobox initialization
            If dtNSContainerTypesList.Rows.Count <> 0 Then
                cbNonBarcode.DataSource = dtNSContainerTypesList
                cbNonBarcode.DisplayMember = dtNSContainerTypesList.Columns(1).ColumnName
                cbNonBarcode.ValueMember = dtNSContainerTypesList.Columns(0).ColumnName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip1_GetNonSerializedSKUs", ex.Message)
        End Try
    End Sub
End Class
