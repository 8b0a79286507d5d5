' Runs a handheld-scanner screen that builds a shipment. Scans and typed values fill part, PO,
' trigger, quantity and container fields on one tab and the shipment header fields on the summary
' tab. Once part, quantity and container are all filled, the line is posted with the ReusablesWS
' ShipmentAddBarcode call, or written with SaveOfflineLog when m_bWorkOffline is set. All input
' paths feed ExecuteScan: Honeywell objScanner events, Intermec bcr events, Motorola ReadNotify
' callbacks and the Submit button. Its tab and focus checks therefore decide where each scan
' lands. m_lShippingID carries the shipment between calls: zero starts a new shipment, the first
' successful online add stores the returned ID, and Complete closes it and resets it to zero.
Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Net
Public Class frmShip
    Inherits System.Windows.Forms.Form
    ' Special scanner object
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Keeps the Motorola read-notify delegate so that ReaderForm_Activated can put this exact
    ''' handler back into MyEventHandler each time the form is activated again.
    ''' </summary>
    Dim ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only in Intermec mode during Load, so in other modes it stays Nothing. Closing
    ''' checks for that before it disposes the reader.
    ''' </summary>
    Friend WithEvents bcr As Intermec.DataCollection.BarcodeReader

    ''' <summary>
    ''' Zero means no shipment exists yet. The value is set by the constructor, replaced by the ID
    ''' that the first successful online add returns, and reset to zero by Complete. Every
    ''' web-service call in the form sends it.
    ''' </summary>
    Dim m_lShippingID As Integer = 0


    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        ' Treats the container box text as if it were a scan. ExecuteScan also posts the line
        ' whenever part, quantity and container are all filled, so Submit is the manual way to
        ' push a typed entry.
        ExecuteScan(tbContainerBarcode.Text)
    End Sub

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Passing 0 opens a blank new shipment. Any other ID makes Load fetch that shipment's lines
    ''' and header through GetItems.
    ''' </summary>
    Public Sub New(ByVal lID As Integer)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        m_lShippingID = lID
        ' Add any initialization after the InitializeComponent() call
    End Sub
    ''' <summary>
    ''' Sets captions only for the five language names tested below; any other value leaves the
    ''' designer captions unchanged. Several captions are the same English text in every branch. An
    ''' exception is logged and not shown.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "New Shipment"
                btnSubmit.Text = "SUBMIT"
                miExit.Text = "Exit"
                miComplete.Text = "Complete"
                TabPage3.Text = "Summary"
                TabPage2.Text = "Details"
                TabPage1.Text = "Parts"
                Label3.Text = "Shipment #"
                Label2.Text = "Dock Door"
                Label7.Text = "Carrier"
                Label8.Text = "Trailer"
                Label10.Text = "Bill lading"
                Label11.Text = "Packing List"

                Label4.Text = "Freight #"
                Label9.Text = "Tracking #"
                Label1.Text = "G. Weight"


            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Ship Against Shipment"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Salida"
                miComplete.Text = "Complete"
                TabPage3.Text = "Resumen"
                TabPage2.Text = "Detalles"
                TabPage1.Text = "Parts"
                Label3.Text = "Numero de envío"
                Label2.Text = "Puerta de expedición"
                Label7.Text = "Portador"
                Label8.Text = "Remolque"
                Label10.Text = "Bill lading"
                Label11.Text = "Packing List"

                Label4.Text = "Freight #"
                Label9.Text = "Tracking #"
                Label1.Text = "G. Weight"


            ElseIf sLanguage = "German" Then
                Me.Text = "Ship Against Shipment"
                btnSubmit.Text = "EINREICHEN"
                miExit.Text = "Ausgang"
                miComplete.Text = "Complete"
                TabPage3.Text = "Zusammenfassung"
                TabPage2.Text = "Einzelheiten"
                TabPage1.Text = "Parts"
                Label3.Text = "Lieferungsnummer"
                Label2.Text = "Dock Tür"
                Label7.Text = "Der Spediteur"
                Label8.Text = "Wohnwagen"

                Label10.Text = "Bill lading"
                Label11.Text = "Packing List"

                Label4.Text = "Freight #"
                Label9.Text = "Tracking #"
                Label1.Text = "G. Weight"

            ElseIf sLanguage = "French" Then
                Me.Text = "Ship Against Shipment"
                btnSubmit.Text = "ENVOYER"
                miExit.Text = "Sortie"
                miComplete.Text = "Complete"
                TabPage3.Text = "Résumé"
                TabPage2.Text = "Détails"
                TabPage1.Text = "Parts"
                Label3.Text = "Numéro d'expédition"
                Label2.Text = "Porte Dock"
                Label7.Text = "Porteur"
                Label8.Text = "Remorque"

                Label10.Text = "Bill lading"
                Label11.Text = "Packing List"

                Label4.Text = "Freight #"
                Label9.Text = "Tracking #"
                Label1.Text = "G. Weight"

            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Ship Against Shipment"
                btnSubmit.Text = "ENVIAR"
                miExit.Text = "Saída"
                miComplete.Text = "Complete"
                TabPage3.Text = "Resumo"
                TabPage2.Text = "Detalhes"
                TabPage1.Text = "Parts"
                Label3.Text = "Número de envio"
                Label2.Text = "Porta da doca"
                Label7.Text = "Portador"
                Label8.Text = "Reboque"

                Label10.Text = "Bill lading"
                Label11.Text = "Packing List"

                Label4.Text = "Freight #"
                Label9.Text = "Tracking #"
                Label1.Text = "G. Weight"

            End If

        Catch ex As Exception
            ErrorLog("frmShip_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmShip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The wait cursor is reset in Finally, so it clears even when a step below throws.
            Cursor.Current = Cursors.WaitCursor

            ' The counter starts at zero and counts lines added in this session. Clicking it
            ' resets it.
            btnCounter.Text = 0
            ChangeLanguage(m_sLanguage)

            ' The combos are bound before GetItems runs, because GetItems selects location and
            ' carrier by value from the loaded row and that needs a data source to match against.
            GetLocations()
            GetDockDoors()
            GetCarriers()
            ' A new shipment gets the default units, and Complete stays disabled until the first
            ' successful add enables it.
            If m_lShippingID = 0 Then
                Me.Text = "New Shipment"
                cbPartQtyUM.Text = "EA"
                cbWeightUM.Text = "LB"
                miComplete.Enabled = False
            Else
                Me.Text = "S# " + m_lShippingID.ToString()
                ' This inner Try reports a failed detail load but lets Load continue, so the
                ' scanner is still started and the form stays usable.
                Try
                    GetItems()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "EXCEPTION")
                    ErrorLog("frmShip4_Load", ex.Message)
                End Try
                miComplete.Enabled = True
            End If

            ' scanner
            If m_strDeviceSupport = "HONEYWELL" Then
                ' Notification setup runs before the scanner is switched on. If TurnOnScanner
                ' returns False, the user gets an error and two beeps, but the form remains open
                ' for typed entry.
                objScanner.InitializeNotifyObjects()
                If objScanner.TurnOnScanner() = False Then
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                ' ThreadedRead(True) starts background reading; each decoded barcode then arrives
                ' through bcr_BarcodeRead.
                bcr = New Intermec.DataCollection.BarcodeReader()
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' On success, the handler is stored both in this form's field and in
                ' MyEventHandler. The Activated hook is added so reading restarts whenever the
                ' form regains activation.
                If InitReader() Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    MyEventHandler = ReaderFormEventHandler
                    AddHandler Me.Activated, AddressOf ReaderForm_Activated

                    ' Start the read.
                    StartRead()
                Else
                    MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Scanning.myBeep(2)
                End If
            End If

            ' Focus starts on the container box. The unprefixed scan branches in ExecuteScan fill
            ' whichever box has focus.
            tbContainerBarcode.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip4_Load", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Releases only the device that Load started for the current m_strDeviceSupport value. Errors
    ''' are shown and logged, but e.Cancel is never set, so the form still closes.
    ''' </summary>
    Private Sub frmShip_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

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
            ErrorLog("frmShip_Closing", ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Routes one scan by the selected tab, then submits. Non-alphanumeric characters are stripped.
    ''' Scans with a leading prefix letter go to a fixed field; other scans go to the focused field,
    ''' and focus moves on to the next field. Finally, whenever part, quantity and container are all
    ''' non-empty, the line is posted, and on success the item fields are cleared for the next one.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try

            ' only proceed if we actually got some information passed to us
            If Trim(strScanData) > "" Then
                ' Every character outside A-Z, a-z and 0-9 is removed before the prefixes are
                ' tested. For example, "P-AB 12" becomes "PAB12" and sets the part number to
                ' "AB12". Case matters: Q is accepted in either case, but the container prefix
                ' only as lowercase r.
                Dim regExp As New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")
                strScanData = regExp.Replace(strScanData, "")
                Dim bReadWasHandled As Boolean = False
                'addshipmentscan.asp
                ' Picklist scan form
                If TabControl1.SelectedIndex = 1 Then
                    ' we're going to handle this in 2 parts by working out if this is
                    ' a special multi-byte scan (i.e. it starts with a certain special 
                    ' character), or a plain 1-byte scan.
                    If strScanData.StartsWith("P") Then
                        ' this is a passed part #, handle it
                        strScanData = strScanData.Remove(0, 1)
                        tbPartNbr.Text = strScanData
                        tbPONbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    ' Each prefix test runs on text already stripped by the earlier tests. So
                    ' "PK7" first sets the part to "K7", then matches K and sets the PO to "7".
                    If strScanData.StartsWith("K") Then
                        ' this is a passed PO #, handle it
                        strScanData = strScanData.Remove(0, 1)
                        tbPONbr.Text = strScanData
                        tbTrigNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If strScanData.StartsWith("Z") Then
                        ' this is a passed trigger #, handle it
                        strScanData = strScanData.Remove(0, 1)
                        tbTrigNbr.Text = strScanData
                        tbPartQty.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If strScanData.StartsWith("q") Or strScanData.StartsWith("Q") Then
                        ' this is a passed quantity, handle it
                        strScanData = strScanData.Remove(0, 1)
                        tbPartQty.Text = strScanData
                        tbContainerBarcode.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If strScanData.StartsWith("r") Then
                        ' this is a passed container #, handle it
                        strScanData = strScanData.Remove(0, 1)
                        tbContainerBarcode.Text = strScanData
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If

                    ' The flag matters because every branch moves focus to the next box. Without
                    ' it, the next If would see the new focus and write the same scan there too.
                    ' For example, with the part box focused, "12345" fills the part, focus moves
                    ' to PO, and the flag stops PO from also taking "12345".
                    If (tbPartNbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a part #, handle it
                        tbPartNbr.Text = Trim(strScanData)
                        tbPONbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If (tbPONbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a PO #, handle it
                        tbPONbr.Text = Trim(strScanData)
                        tbTrigNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If (tbTrigNbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a trigger #, handle it
                        tbTrigNbr.Text = Trim(strScanData)
                        tbPartQty.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If (tbPartQty.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a quantity, handle it
                        tbPartQty.Text = Trim(strScanData)
                        tbContainerBarcode.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If

                    ' Container is last in the chain, so focus stays on it and no later branch
                    ' needs the flag.
                    If (tbContainerBarcode.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a Container #, handle it
                        tbContainerBarcode.Text = Trim(strScanData)
                        tbContainerBarcode.Focus()
                    End If


                    'Summary
                ElseIf TabControl1.SelectedIndex = 0 Then
                    ' Index 0 is the summary tab. Here "2S" marks a shipment number and "S" a
                    ' packing list. Because the "S" test then runs on the stripped text, "2SS9"
                    ' sets the shipment to "S9" and the packing list to "9".
                    If strScanData.StartsWith("2S") Then
                        ' this is a passed shipment #, handle it
                        strScanData = strScanData.Remove(0, 2)
                        tbShipmentNbr.Text = strScanData
                        tbTrailerNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If strScanData.StartsWith("S") Then
                        ' this is a passed packing-list, handle it
                        strScanData = strScanData.Remove(0, 1)
                        tbPackingList.Text = strScanData
                        tbWeightNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    'addshipmentsummary.asp
                    If (tbShipmentNbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a shipment #, handle it
                        tbShipmentNbr.Text = Trim(strScanData)
                        tbTrailerNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    ' The focus chain on this tab runs shipment, trailer, tracking, freight, bill
                    ' of lading, packing list, then weight. Each step fills the focused box and
                    ' passes focus on.
                    If (tbTrailerNbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a trailer #, handle it
                        tbTrailerNbr.Text = Trim(strScanData)
                        tbTrackingNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If (tbTrackingNbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a tracking #, handle it
                        tbTrackingNbr.Text = Trim(strScanData)
                        tbFreightNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If (tbFreightNbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a freight #, handle it
                        tbFreightNbr.Text = Trim(strScanData)
                        tbBillLadingNbr.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    If (tbBillLadingNbr.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a bill of lading #, handle it
                        tbBillLadingNbr.Text = Trim(strScanData)
                        tbPackingList.Focus()
                        ' make sure we don't fall into some other logic later on based on this data
                        bReadWasHandled = True
                    End If
                    ' Packing list is the last scanned header field. Focus ends on weight, which
                    ' no scan branch fills, so weight is typed.
                    If (tbPackingList.Focused = True) And (bReadWasHandled = False) Then
                        ' this is a single-byte scan of a packing list, handle it
                        tbPackingList.Text = Trim(strScanData)
                        tbWeightNbr.Focus()
                    End If
                End If
            End If
            'addshipmentitem.asp
            If tbPartNbr.Text <> "" And tbPartQty.Text <> "" And tbContainerBarcode.Text <> "" Then
                ' Once part, quantity and container are non-empty, this block runs after every
                ' call, whether or not the scan was routed. It checks location, carrier and
                ' shipment number in that order and reports only the first one missing. A
                ' SelectedValue of 0 counts as no choice. The fields are kept, so the next scan or
                ' Submit tries again.
                If cbLocations.SelectedValue = 0 Then
                    MessageBox.Show("Ship To location field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)

                ElseIf cbCarriers.SelectedValue = 0 Then
                    MessageBox.Show("Carrier field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                ElseIf tbShipmentNbr.Text = "" Then
                    MessageBox.Show("Shipping # field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Else
                    ' An empty strErrMsg after the save or service call is the only success test.
                    ' SaveOfflineLog sets it explicitly, and the service call has it passed in, so
                    ' any text left in it is shown as the failure.
                    Dim strErrMsg As String = ""
                    Dim dtsShipmentAddBarcode As DataTable = Nothing
                    If m_bWorkOffline = True Then
                        ' Offline, the add is queued as a "SHIPADD" record holding the current IDs
                        ' and field values. No table comes back, so m_lShippingID and the title
                        ' stay unchanged.
                        If SaveOfflineLog("SHIPADD", m_strAccessID, m_lShippingID, tbContainerBarcode.Text, tbPartNbr.Text, m_lLocationID, m_lDeviceID, m_strUsername, tbPartQty.Text, cbCarriers.SelectedValue, tbPONbr.Text, tbShipmentNbr.Text, tbTrigNbr.Text, tbTrailerNbr.Text, cbDockdoors.SelectedValue, cbLocations.SelectedValue, 0, tbBillLadingNbr.Text, 0) = True Then
                            strErrMsg = ""
                        Else
                            strErrMsg = m_sLanguageCannotSaveToOfflineMode

                        End If
                    Else
                        ' gboolTestMode only selects the DRASADEX_DEV proxy class instead of
                        ' DRASADEX; both branches are otherwise the same. When m_bUseProxy is set,
                        ' requests go through m_strProxyURL with the default credentials.
                        If gboolTestMode = True Then
                            Dim rtiWS As New DRASADEX_DEV.ReusablesWS()
                            If m_bUseProxy = True Then
                                Dim myProxy As New WebProxy(m_strProxyURL, True)
                                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                                rtiWS.Proxy = myProxy
                            End If
                            ' Quantity and weight are sent as "0" plus their trimmed text. "5"
                            ' becomes "05" and a blank box becomes "0", so the service never
                            ' receives empty numeric text. Location and carrier values are
                            ' converted with CLng.
                            dtsShipmentAddBarcode = rtiWS.ShipmentAddBarcode(m_strAccessID, m_lLocationID, m_lShippingID, tbContainerBarcode.Text, CLng(cbLocations.SelectedValue), tbPartNbr.Text, tbPONbr.Text, tbTrigNbr.Text, "0" + Trim(tbPartQty.Text), cbPartQtyUM.Text, CLng(cbCarriers.SelectedValue), cbDockdoors.SelectedValue, tbTrailerNbr.Text, tbTrackingNbr.Text, tbPackingList.Text, tbBillLadingNbr.Text, tbFreightNbr.Text, "0" + Trim(tbWeightNbr.Text), cbWeightUM.Text, m_lDeviceID, tbShipmentNbr.Text, strErrMsg, "ShipmentAddBarcode_Scanner", "frmShip_Scanner", m_strUsername)
                        Else
                            Dim rtiWS As New DRASADEX.ReusablesWS()
                            If m_bUseProxy = True Then
                                Dim myProxy As New WebProxy(m_strProxyURL, True)
                                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                                rtiWS.Proxy = myProxy
                            End If
                            dtsShipmentAddBarcode = rtiWS.ShipmentAddBarcode(m_strAccessID, m_lLocationID, m_lShippingID, tbContainerBarcode.Text, CLng(cbLocations.SelectedValue), tbPartNbr.Text, tbPONbr.Text, tbTrigNbr.Text, "0" + Trim(tbPartQty.Text), cbPartQtyUM.Text, CLng(cbCarriers.SelectedValue), cbDockdoors.SelectedValue, tbTrailerNbr.Text, tbTrackingNbr.Text, tbPackingList.Text, tbBillLadingNbr.Text, tbFreightNbr.Text, "0" + Trim(tbWeightNbr.Text), cbWeightUM.Text, m_lDeviceID, tbShipmentNbr.Text, strErrMsg, "ShipmentAddBarcode_Scanner", "frmShip_Scanner", m_strUsername)
                        End If
                    End If
                    ' The Submit button colour shows the last result: Gold for a save queued
                    ' offline, LimeGreen for an online add, Crimson for a failure.
                    If strErrMsg = "" Then
                        If m_bWorkOffline = True Then
                            btnSubmit.BackColor = Color.Gold
                        Else
                            btnSubmit.BackColor = Color.LimeGreen
                        End If
                        If Not dtsShipmentAddBarcode Is Nothing Then
                            ' The first returned row's ShippingID becomes the current shipment, so
                            ' later adds attach to it. For example, a first add sent with 0 that
                            ' returns 812 sets the title to "S# 812".
                            m_lShippingID = dtsShipmentAddBarcode.Rows(0)("ShippingID").ToString()
                            Me.Text = "S# " + m_lShippingID.ToString()
                        End If

                        ' Text "3" plus 1 gives 4. VB converts the string operand to a number
                        ' because the other operand is numeric, and the sum is written back as
                        ' text.
                        btnCounter.Text = btnCounter.Text + 1
                        miComplete.Enabled = True

                        ' Only the item fields are cleared. Header fields and combo selections
                        ' stay, so the next item joins the same shipment without re-entry.
                        tbPartNbr.Text = ""
                        tbPONbr.Text = ""
                        tbPartQty.Text = ""
                        tbTrigNbr.Text = ""
                        tbContainerBarcode.Text = ""

                        tbPartNbr.Focus()
                        ' GetItems ends on the Summary tab when it finds rows, so focus is set
                        ' again after it. It calls the web service, so it is skipped in offline
                        ' mode.
                        If m_bWorkOffline = False Then
                            GetItems()
                        End If

                        tbContainerBarcode.Focus()


                        ' A success beep is given on Honeywell and Intermec devices; Motorola gets
                        ' none.
                        If m_strDeviceSupport = "HONEYWELL" Then
                            clsScanner.myBeep(0)
                        ElseIf m_strDeviceSupport = "INTERMEC" Then
                            clsScanner.myINTBeep(0)
                        End If
                    Else
                        ' On failure the item fields are left filled, so the user can correct one
                        ' value and submit again.
                        btnSubmit.BackColor = Color.Crimson
                        MessageBox.Show(strErrMsg, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        If m_strDeviceSupport = "HONEYWELL" Then
                            clsScanner.myBeep(1)
                        ElseIf m_strDeviceSupport = "INTERMEC" Then
                            clsScanner.myINTBeep(1)
                        ElseIf m_strDeviceSupport = "MOTOROLA" Then

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any exception here, including a failed service call or GetItems, is shown and
            ' logged. The entered fields are left as they were.
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip_ExecuteScan", ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Binds the location list, using column 0 as the value and column 1 as the display text. An
    ''' empty table leaves the combo unbound.
    ''' </summary>
    Private Sub GetLocations()
        'addshipment.asp
        Try
            If dtShipLocationsList.Rows.Count <> 0 Then
                Me.cbLocations.DataSource = dtShipLocationsList
                Me.cbLocations.DisplayMember = dtShipLocationsList.Columns(1).ColumnName
                Me.cbLocations.ValueMember = dtShipLocationsList.Columns(0).ColumnName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip_GetLocations", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same binding pattern for dock doors: column 0 is the value and column 1 is the
    ''' display text.
    ''' </summary>
    Private Sub GetDockDoors()
        'addshipment.asp
        Try
            If dtDockDoorList.Rows.Count <> 0 Then
                Me.cbDockdoors.DataSource = dtDockDoorList
                Me.cbDockdoors.DisplayMember = dtDockDoorList.Columns(1).ColumnName
                Me.cbDockdoors.ValueMember = dtDockDoorList.Columns(0).ColumnName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip_GetDockDoors", ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same binding pattern for carriers. The value bound here is what the required-field
    ''' checks compare with 0.
    ''' </summary>
    Private Sub GetCarriers()
        'addshipment.asp
        Try
            If dtCarrierList.Rows.Count <> 0 Then

                Me.cbCarriers.DataSource = dtCarrierList
                Me.cbCarriers.DisplayMember = dtCarrierList.Columns(1).ColumnName
                Me.cbCarriers.ValueMember = dtCarrierList.Columns(0).ColumnName
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmShip_GetCarriers", ex.Message)
        End Try
    End Sub
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        ' Resets only the on-screen count; the shipment and m_lShippingID are unaffected.
        btnCounter.Text = 0
    End Sub

    ' Special scanner functions
    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        ' this function handles data received back from the scanner object

        Try
            ' This is the Honeywell path into the shared routing in ExecuteScan.
            ExecuteScan(strScanData)
        Catch ex As Exception
            ErrorLog("frmShip_Scan", ex.Message)
        End Try

    End Sub
    'motorola
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Puts this form's ReadNotify handler back and arms a new read every time the form is
        ' activated. This also restarts reading after a read that ended without being re-armed.
        MyEventHandler = ReaderFormEventHandler
        StartRead()
    End Sub
    ''' <summary>
    ''' Acts on the latest result held in Scanning.MyReaderData.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As EventArgs)

        Dim MyReaderData As Symbol.Barcode.ReaderData = Scanning.MyReaderData

        Select Case MyReaderData.Result

            ' The next read is armed only after HandleData returns. A scan that triggers a
            ' web-service call therefore delays the next read until that call finishes.
            Case Symbol.Results.SUCCESS

                ' Indicate the data to the user.
                HandleData(MyReaderData)
                ' Start the next read.
                StartRead()

            ' This one result code is treated as fatal: it is shown, and the form closes, which
            ' runs Closing and TermReader. Any other result falls through without StartRead, so
            ' reading pauses until the form is activated again.
            Case CType(&HA0000023, Symbol.Results)

                ' Indicate failure to the user.
                Dim sReason As String = "Read Failed" + ControlChars.CrLf + "Result = " + MyReaderData.Result.ToString()
                MessageBox.Show(sReason, "ReadNotify")

                ' Close the form, read cannot continue.
                MessageBox.Show("The application will now exit.")
                Me.Close()
                Exit Select
        End Select
    End Sub 'MyReader_ReadNotify
    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)

        ' Get the data that was read.
        Dim ScanText As String = TheReaderData.Text

        ' Motorola scans enter the same routing as every other input path.
        ExecuteScan(ScanText)

    End Sub
    Private Sub bcr_BarcodeRead(ByVal sender As System.Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs) Handles bcr.BarcodeRead
        ' this function handles data received back from a Intermec scanner 
        Try
            ' Intermec scans arrive with their text in strDataBuffer and take the same path as the
            ' others.
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            ErrorLog("frmShip_Scan", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Has no Try of its own, so every caller must catch errors; Load and ExecuteScan both do. The
    ''' list is cleared first, so an error message or a zero-row result leaves it empty.
    ''' </summary>
    Private Sub GetItems()
        Dim dtsShipmentDetail As DataTable
        Dim lvi As ListViewItem
        Dim strErrMsg As String = ""

        ListView1.Items.Clear()
        If gboolTestMode = True Then
            Dim rtiWS As New DRASADEX_DEV.ReusablesWS()
            If m_bUseProxy = True Then
                Dim myProxy As New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                rtiWS.Proxy = myProxy
            End If

            dtsShipmentDetail = rtiWS.getShipmentDetail(m_strAccessID, m_lLocationID, m_lShippingID, m_lDeviceID, strErrMsg, "getShipmentDetail_Scanner", "frmShip_Scanner", m_strUsername)
        Else
            Dim rtiWS As New DRASADEX.ReusablesWS()
            If m_bUseProxy = True Then
                Dim myProxy As New WebProxy(m_strProxyURL, True)
                myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                rtiWS.Proxy = myProxy
            End If
            dtsShipmentDetail = rtiWS.getShipmentDetail(m_strAccessID, m_lLocationID, m_lShippingID, m_lDeviceID, strErrMsg, "getShipmentDetail_Scanner", "frmShip_Scanner", m_strUsername)
        End If

        ' When zero rows come back, nothing else happens, and the header fields keep their current
        ' values.
        If strErrMsg <> "" Then
            MsgBox(strErrMsg)
        ElseIf dtsShipmentDetail.Rows.Count = 0 Then
        Else
            Dim aryItemData() As String

            ' Each row's first six columns, taken by position, become the columns of one list
            ' item. The header values below are read by column name from row 0 only.
            For Each objDataRow As DataRow In dtsShipmentDetail.Rows
                aryItemData = New String() {objDataRow(0).ToString, objDataRow(1).ToString, objDataRow(2).ToString, objDataRow(3).ToString, objDataRow(4).ToString, objDataRow(5).ToString}
                lvi = New ListViewItem(aryItemData)
                ListView1.Items.Add(lvi)

            Next
            'Retrieve columns for edit page
            TabControl1.SelectedIndex = 1

            ' The location is set while index 1 is selected, and the method then leaves the form
            ' on index 0, the tab where ExecuteScan fills header fields. Setting SelectedValue
            ' also raises the combos' SelectedIndexChanged handlers, which move focus.
            cbLocations.SelectedValue = dtsShipmentDetail.Rows(0)("ShipToID")
            TabControl1.SelectedIndex = 0

            cbCarriers.SelectedValue = dtsShipmentDetail.Rows(0)("CarrierID")
            ' The dock door is matched by display text, while location and carrier are matched by
            ' value.
            cbDockdoors.Text = dtsShipmentDetail.Rows(0)("Dock").ToString
            cbWeightUM.Text = dtsShipmentDetail.Rows(0)("WeightUM").ToString
            tbShipmentNbr.Text = dtsShipmentDetail.Rows(0)("ShipNbr").ToString
            tbTrailerNbr.Text = dtsShipmentDetail.Rows(0)("Trailer").ToString
            tbPackingList.Text = dtsShipmentDetail.Rows(0)("PackList").ToString
            tbFreightNbr.Text = dtsShipmentDetail.Rows(0)("FreightNbr").ToString
            tbBillLadingNbr.Text = dtsShipmentDetail.Rows(0)("LadingNbr").ToString
            tbTrackingNbr.Text = dtsShipmentDetail.Rows(0)("TrackingNbr").ToString
            tbWeightNbr.Text = dtsShipmentDetail.Rows(0)("Weight").ToString
        End If
    End Sub
    Private Sub cbLocations_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLocations.SelectedIndexChanged
        Try

            ' These SelectedIndexChanged handlers walk focus through setup: location to part,
            ' carrier to dock door, dock door to shipment number, quantity unit to container. They
            ' also fire when binding or code changes the selection.
            If cbLocations.Text <> "" Then

                tbPartNbr.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("frmShip_ComboBox1_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPartQtyUM.SelectedIndexChanged
        Try

            If cbPartQtyUM.Text <> "" Then
                ' After a quantity unit is picked, focus goes to the container box. An empty text
                ' leaves focus where it is.
                tbContainerBarcode.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("frmShip_ComboBox5_SelectedIndexChanged", ex.Message)
        End Try
    End Sub
    Private Sub cbCarriers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCarriers.SelectedIndexChanged
        Try

            If cbCarriers.Text <> "" Then
                ' After a carrier is picked, the next setup field is the dock door.
                cbDockdoors.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("frmShip_ComboBox3_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    Private Sub cbDockdoors_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDockdoors.SelectedIndexChanged

        Try

            If cbDockdoors.Text <> "" Then


                ' After a dock door is picked, focus moves to the shipment number, the last
                ' required header field.
                tbShipmentNbr.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show("frmShip_ComboBox2_SelectedIndexChanged", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the current shipment through ShipmentComplete. On success, the form is reset so the
    ''' next add starts a new shipment with ID 0.
    ''' </summary>
    Private Sub miComplete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miComplete.Click
        Try


            Cursor.Current = Cursors.WaitCursor


            ' The colour is cleared first, so the button reflects only this attempt.
            btnSubmit.BackColor = Color.Transparent

            Dim strErrMsg As String = ""
            ' The order checked here is carrier, location, shipment number, which differs from the
            ' location-first order in ExecuteScan. Focus goes to the first missing field.
            If cbCarriers.SelectedValue = 0 Then
                MessageBox.Show("Carrier field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbCarriers.Focus()
            ElseIf cbLocations.SelectedValue = 0 Then
                MessageBox.Show("Location field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                cbLocations.Focus()
            ElseIf tbShipmentNbr.Text = "" Then
                MessageBox.Show("Shipment number field is required.", m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                tbShipmentNbr.Focus()
            Else
                'addshipment.asp
                If gboolTestMode = True Then
                    Dim rtiWSSCAN As New DRASADEX_DEV.ReusablesWS()
                    If m_bUseProxy = True Then
                        Dim myProxy As New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        rtiWSSCAN.Proxy = myProxy
                    End If
                    ' Weight is sent as "0" plus its trimmed text; for example, "12.5" becomes
                    ' "012.5" and a blank box becomes "0".
                    rtiWSSCAN.ShipmentComplete(m_strAccessID, m_lLocationID, m_lShippingID, m_lDeviceID, strErrMsg, "ShipmentComplete_Scanner", "frmShip_Scanner", m_strUsername, "", "", "0" + Trim(tbWeightNbr.Text), "")
                Else
                    Dim rtiWSSCAN As New DRASADEX.ReusablesWS()
                    If m_bUseProxy = True Then
                        Dim myProxy As New WebProxy(m_strProxyURL, True)
                        myProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        rtiWSSCAN.Proxy = myProxy
                    End If
                    rtiWSSCAN.ShipmentComplete(m_strAccessID, m_lLocationID, m_lShippingID, m_lDeviceID, strErrMsg, "ShipmentComplete_Scanner", "frmShip_Scanner", m_strUsername, "", "", "0" + Trim(tbWeightNbr.Text), "")
                End If


                If strErrMsg = "" Then
                    ' The success colour depends on m_bWorkOffline, just as after an add.
                    If m_bWorkOffline = True Then
                        btnSubmit.BackColor = Color.Gold
                    Else
                        btnSubmit.BackColor = Color.LimeGreen
                    End If
                    'ID Submit
                    m_lShippingID = 0
                    ' With m_lShippingID now 0, the next successful add creates a new shipment.
                    ' Location and dock door selections are not cleared and carry over to it.
                    Me.Text = "New Shipment"
                    btnCounter.Text = 0
                    miComplete.Enabled = False
                    'Clear the recs in the window
                    cbCarriers.Text = ""
                    tbTrailerNbr.Text = ""
                    tbShipmentNbr.Text = ""
                    tbFreightNbr.Text = ""
                    tbWeightNbr.Text = ""
                    tbBillLadingNbr.Text = ""
                    tbTrackingNbr.Text = ""
                    tbPackingList.Text = ""

                    cbPartQtyUM.SelectedValue = 0
                    ListView1.Items.Clear()
                    tbContainerBarcode.Focus()

                    If m_strDeviceSupport = "HONEYWELL" Then
                        clsScanner.myBeep(0)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(0)
                    End If

                Else
                    btnSubmit.BackColor = Color.Crimson
                    MessageBox.Show(strErrMsg, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    If m_strDeviceSupport = "HONEYWELL" Then
                        clsScanner.myBeep(1)
                    ElseIf m_strDeviceSupport = "INTERMEC" Then
                        clsScanner.myINTBeep(1)
                    ElseIf m_strDeviceSupport = "MOTOROLA" Then

                    End If

                End If
            End If
        Catch ex As Exception
            ' Any exception marks the attempt failed. Four network messages are matched by exact
            ' text and offer the frmSystemCheck screen, shown without blocking; any other wording
            ' gets a plain error box. Every case is logged.
            btnSubmit.BackColor = Color.Crimson
            If ex.Message = "Unable to read data from the transport connection." _
            Or ex.Message = "Unable to connect to the remote server" _
            Or ex.Message = "The remote name could not be resolved" _
            Or ex.Message = "Could not establish connection to network." Then
                Dim msgresult = MsgBox(m_sLanguageCheckInternet, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "WAVE reusables")
                If msgresult = MsgBoxResult.Yes Then
                    Dim sys As New frmSystemCheck
                    sys.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ErrorLog("frmShip_miComplete_Click", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
End Class
