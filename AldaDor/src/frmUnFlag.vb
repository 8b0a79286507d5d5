' Lets a handheld user clear the flag on a barcode that is scanned or typed, either by calling the
' ReusablesWS web service or, when working offline, by writing an offline log. m_strDeviceSupport
' picks one of three reader stacks: the clsScanner Scan event, the BarcodeReader BarcodeRead
' event, or a ReadNotify handler wired through MyEventHandler. All three feed ExecuteScan, which
' cleans the text into txtBarcodeNbr and can submit it automatically. btnSubmit_Click pauses the
' reader, validates, may ask for a quantity, then logs and sends the flag clear. It then colours
' the button and beeps by outcome, and resumes the reader in Finally. Load starts the chosen
' reader and Closing releases it, so the two must stay paired for each device type.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports Symbol.Barcode
Imports INTERMEC.DataCollection
Imports Symbol.Exceptions

Public Class frmUnFlag

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Raises Scan for the clsScanner device type; it is turned off and set to Nothing on closing.
    ''' </summary>
    Private WithEvents objScanner As New clsScanner
    ''' <summary>
    ''' Kept so that ReaderForm_Activated can point the shared MyEventHandler back at this form's
    ''' ReadNotify handler.
    ''' </summary>
    Private ReaderFormEventHandler As EventHandler = Nothing
    ''' <summary>
    ''' Created only in Load for the BarcodeReader device type and left Nothing otherwise, which is
    ''' why Closing checks it before Dispose.
    ''' </summary>
    Friend WithEvents bcr As BarcodeReader


#Region " Modified Codes"
    ''' <summary>
    ''' Submits one flag clear for the barcode in txtBarcodeNbr, whether it was typed, sent by
    ''' Enter, or auto-submitted from ExecuteScan.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        Try
            Dim strError As String = ""
            Dim foundRows() As System.Data.DataRow

            Dim intQuantity As Integer = 0
            Dim intSKUID As Integer = 0

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            btnSubmit.BackColor = System.Drawing.Color.Transparent

            ' The reader is paused so that scans cannot arrive while a dialog or web call is
            ' running. Finally resumes it, and that also runs on each Exit Sub below.
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StopRead()
            End If

            If txtBarcodeNbr.Text = "" Then
                Windows.Forms.MessageBox.Show(Label3.Text & m_sLanguageIsRequiredField, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                txtBarcodeNbr.Focus()
                Exit Sub
            End If

            ' Single quotes are doubled so that a barcode containing one cannot end the filter
            ' string early; for example, AB'1 becomes Barcode='AB''1'.
            foundRows = dtNSRTIList.Select("Barcode='" & txtBarcodeNbr.Text.Replace("'", "''") & "'")

            ' Only barcodes listed in dtNSRTIList need the frmNB dialog. If its TextBox1 text is
            ' not a whole number, CInt throws and the Catch block reports it.
            If foundRows.Length > 0 Then
                Using frmNBObj As New frmNB
                frmNBObj.ShowDialog()

                ' Cancel clears the field and stops without logging or sending anything.
                If frmNBObj.DialogResult = DialogResult.Cancel Then
                    txtBarcodeNbr.Text = ""
                    txtBarcodeNbr.Focus()
                    Exit Sub
                End If

                intQuantity = CInt(frmNBObj.TextBox1.Text)
                intSKUID = CInt(foundRows(0).Item(1).ToString)
                End Using
            End If

            ' The local log is always written first, both online and offline.
            SaveLog("FLAGCLEAR", m_strAccessID, 0, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, _
            "", "", "", _
            "", "", "", "", 0, 0, "", 0)

            ' Offline, success is whatever SaveOfflineLog returns. Online, strError is passed to
            ' FlagClear and read afterwards, and an empty value counts as success.
            If m_bWorkOffline Then
                If SaveOfflineLog("FLAGCLEAR", m_strAccessID, 0, txtBarcodeNbr.Text, "", m_lLocationID, m_lDeviceID, m_strUsername, _
                "", "", "", _
                "", "", "", "", 0, 0, "", 0) = True Then
                    strError = ""
                Else
                    strError = m_sLanguageCannotSaveToOfflineMode
                End If
            Else
                ' The test-mode and production proxies take the same arguments; only the service
                ' class differs.
                If gboolTestMode Then
                    Dim rtiWS As New DRASADEX_DEV.ReusablesWS
                    If m_bUseProxy Then
                        Dim wbProxy As System.Net.IWebProxy
                        ' The proxy is set up with default credentials for each call, and only
                        ' when m_bUseProxy is set.
                        wbProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        wbProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        rtiWS.Proxy = wbProxy
                    End If

                    rtiWS.FlagClear(m_strAccessID, txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, strError, "FlagClear_Scanner", "ClearRTIFlag_Scanner", m_strUsername)
                Else
                    Dim rtiWS As New DRASADEX.ReusablesWS
                    If m_bUseProxy Then
                        Dim wbProxy As System.Net.IWebProxy
                        wbProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        wbProxy.Credentials = System.Net.CredentialCache.DefaultCredentials
                        rtiWS.Proxy = wbProxy
                    End If

                    rtiWS.FlagClear(m_strAccessID, txtBarcodeNbr.Text, m_lLocationID, m_lDeviceID, strError, "FlagClear_Scanner", "ClearRTIFlag_Scanner", m_strUsername)
                End If
            End If

            ' Gold marks a clear saved offline and LimeGreen one sent online. Each success adds
            ' one to the on-screen counter, so a counter showing 4 becomes 5.
            If strError = "" Then
                If m_bWorkOffline Then
                    btnSubmit.BackColor = System.Drawing.Color.Gold
                Else
                    btnSubmit.BackColor = System.Drawing.Color.LimeGreen
                End If
                btnCounter.Text = CDbl(btnCounter.Text) + 1
                txtBarcodeNbr.Text = ""
                txtBarcodeNbr.Focus()

                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(0)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(0)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    myBeep(0)
                End If
            Else
                ' Crimson and a failure beep code signal the error before its text is shown.
                btnSubmit.BackColor = System.Drawing.Color.Crimson
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(3)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(2)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    myBeep(3)
                End If

                Windows.Forms.MessageBox.Show(strError, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        Catch ex As Exception
            btnSubmit.BackColor = System.Drawing.Color.Crimson
            ' These four network messages offer to open frmSystemCheck. Any other exception shows
            ' its raw message. Both cases are written to ErrorLog.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim sAns As Object
                sAns = MsgBox(m_sLanguageCheckInternet, MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "WAVE reusables")
                If sAns = MsgBoxResult.Yes Then
                    Dim frmSystemCheckObj As New frmSystemCheck
                    frmSystemCheckObj.Show()
                End If
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "WAWE reusables")
            End If
            ErrorLog("frmUnFlag_btnSubmit_Click", ex.Message)
        Finally
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOnScanner()
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                StartRead()
            End If

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub
#End Region

#Region "Exit Menu"
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub
#End Region

#Region "Change Language"
    ''' <summary>
    ''' Sets the caption, the submit button and the exit menu for five languages. Any other value
    ''' leaves the designer texts as they are.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            Select Case sLanguage
                Case "English"
                    Me.Text = "Clear Flag"
                    btnSubmit.Text = "SUBMIT"
                    miExit.Text = "Exit"
                Case "Spanish"
                    Me.Text = "Quitar Bandera"
                    btnSubmit.Text = "ENVIAR"
                    miExit.Text = "Salida"
                Case "German"
                    Me.Text = "Entfernen Flagge"
                    btnSubmit.Text = "EINREICHEN"
                    miExit.Text = "Ausgang"
                Case "French"
                    Me.Text = "Supprimer Marque"
                    btnSubmit.Text = "ENVOYER"
                    miExit.Text = "Sortie"
                Case "Portuguese"
                    Me.Text = "Remover Bandeira"
                    btnSubmit.Text = "ENVIAR"
                    miExit.Text = "Saída"
            End Select
        Catch ex As Exception
            ErrorLog("frmUnFlag_ChangeLanguage", ex.Message)
        End Try
    End Sub
#End Region

#Region "Form Load and Unload"
    ''' <summary>
    ''' Resets the counter, applies m_sLanguage, and starts the reader for the configured device
    ''' type. If the reader fails to start, the user sees a message and hears a beep, but the form
    ''' stays usable for typed entry.
    ''' </summary>
    Private Sub frmUnFlag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            btnCounter.Text = 0

            ChangeLanguage(m_sLanguage)

            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.InitializeNotifyObjects()
                If objScanner.TurnOnScanner() = False Then
                    Windows.Forms.MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    clsScanner.myBeep(2)
                End If
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                bcr = New BarcodeReader

                ' Starts threaded reading, and its results arrive through bcr_BarcodeRead.
                bcr.ThreadedRead(True)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                ' Only when InitReader succeeds are the ReadNotify handler installed, the
                ' Activated hook added and the first read started.
                If InitReader() Then
                    ReaderFormEventHandler = New EventHandler(AddressOf MyReader_ReadNotify)
                    MyEventHandler = ReaderFormEventHandler
                    AddHandler Activated, AddressOf ReaderForm_Activated
                    StartRead()
                Else
                    Windows.Forms.MessageBox.Show(m_sLanguageScannerFailure, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    myBeep(2)
                End If
            End If

            txtBarcodeNbr.Focus()

            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmUnFlag_Load", ex.Message)
        Finally
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Releases whichever reader Load started, matching its device type.
    ''' </summary>
    Private Sub frmFlag_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                objScanner.TurnOffScanner()
                objScanner = Nothing
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                TermReader()
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                If Not (bcr Is Nothing) Then
                    bcr.Dispose()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmUnFlag_Closing", ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Shared by all three reader paths. Whitespace-only data gets an error beep instead of being
    ''' entered.
    ''' </summary>
    Private Sub ExecuteScan(ByVal strScanData As String)
        Try
            If Trim(strScanData) > "" Then
                ' Removes everything except ASCII letters and digits, so AB-12 3 becomes AB123.
                ' Data made only of symbols ends up empty, and an auto-submit then hits the
                ' required-field warning.
                Dim reg As New System.Text.RegularExpressions.Regex("[^a-zA-Z0-9]")
                strScanData = reg.Replace(strScanData, "")

                txtBarcodeNbr.Text = Trim(strScanData)
                ' Focus moves to the submit button so that Enter or a tap submits the scanned
                ' value.
                btnSubmit.Focus()

                If gboolAutoSubmit = True Then
                    btnSubmit_Click(Me, EventArgs.Empty)
                End If
            Else
                If m_strDeviceSupport = "HONEYWELL" Then
                    clsScanner.myBeep(1)
                ElseIf m_strDeviceSupport = "INTERMEC" Then
                    clsScanner.myINTBeep(1)
                ElseIf m_strDeviceSupport = "MOTOROLA" Then
                    myBeep(1)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            ErrorLog("frmUnFlag_ExecuteScan", ex.Message)
        End Try
    End Sub

    Private Sub Scan(ByVal strScanData As String) Handles objScanner.Scan
        Try
            ExecuteScan(strScanData)
        Catch ex As Exception
            ErrorLog("frmShipCore_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' MyEventHandler is not a member of this form, so on each activation it is pointed back here
    ''' and reading is restarted.
    ''' </summary>
    Private Sub ReaderForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        MyEventHandler = ReaderFormEventHandler
        StartRead()
    End Sub

    ''' <summary>
    ''' Handles one completed read from the shared Scanning.MyReaderData.
    ''' </summary>
    Private Sub MyReader_ReadNotify(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim MyReaderData As ReaderData = Scanning.MyReaderData

        ' A successful read is processed and reading is re-armed for the next scan. For any result
        ' other than these two, nothing is processed and no new read is started.
        If MyReaderData.Result = Symbol.Results.SUCCESS Then
            HandleData(MyReaderData)
            StartRead()
        ElseIf MyReaderData.Result = CType(-1610612701, Symbol.Results) Then
            Dim message As String = "Read Failed" + vbCrLf + "Result = " + MyReaderData.Result.ToString()
            MessageBox.Show(message, "ReadNotify")
            MessageBox.Show("The application will now exit.")
            Me.Close()
        End If
    End Sub

    Private Sub HandleData(ByVal TheReaderData As Symbol.Barcode.ReaderData)
        ExecuteScan(TheReaderData.Text)
    End Sub

    ''' <summary>
    ''' Handles reads from the BarcodeReader device type. Errors are logged only, without a message
    ''' box.
    ''' </summary>
    Private Sub bcr_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs) Handles bcr.BarcodeRead
        Try
            ExecuteScan(bre.strDataBuffer)
        Catch ex As Exception
            ErrorLog("frmFlag_Scan", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Tapping the counter resets it to zero.
    ''' </summary>
    Private Sub btnCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCounter.Click
        btnCounter.Text = 0
    End Sub

    ''' <summary>
    ''' Enter submits and Escape closes the form, acting like the button and the menu item.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSubmit_Click(Me, EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            miExit_Click(Me, EventArgs.Empty)
        End If
    End Sub

End Class
