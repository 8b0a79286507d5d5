''' <summary>
''' Main menu form: picture boxes open the receive, ship, commission, check-status and audit
''' screens, and menu items open sub-screens, change login, switch offline mode or exit. Each time
''' the form loads or is activated it syncs the offline checkbox with the shared m_bWorkOffline
''' flag. It then applies the images and captions for m_sLanguage and recomputes, from the global
''' gbool permission flags, which disabled pictures and menu items are available. The same flags
''' also pick which screen each picture opens. Switching back online uploads any pending offline or
''' audit log, and nearly every handler logs its exceptions through ErrorLog with a form-and-method
''' tag instead of letting them escape.
''' </summary>
Public Class frmWorkbook

    ''' <summary>
    ''' Runs only after a Yes to the confirmation, and is also reached through Escape in
    ''' Form_KeyDown. On No the form stays open with nothing changed.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miExit.Click
        Dim result As MsgBoxResult
        result = MsgBox(m_sLanguageExistApplication, MsgBoxStyle.YesNo + MsgBoxStyle.Question, m_sLanguageWarning)
        If result = MsgBoxResult.Yes Then
            ' frmWorkbook_Load turns the taskbar off while locked, so it has to be turned back on
            ' here or it would stay off after this form closes.
            If gboolLocked = True Then
                EnableTaskBar(True)
            End If
            ' The checkbox, not m_bWorkOffline, decides whether the login form reopens. The two
            ' are kept equal by frmWorkbook_Load and miOfflineMode_Click.
            If miOfflineMode.Checked = False Then
                Dim OBJMENU As New frmLogin
                OBJMENU.Show()
            End If
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' Swaps every picture and caption to one of five languages, with image resources picked by
    ''' prefix (EN, SP, GE, FR, PO). m_sLanguage is compared with = against each name in turn. Any
    ''' value that matches no branch, including an empty string, changes nothing and leaves the
    ''' previous language's images and texts in place. Only images and texts change here. Which
    ''' pictures are visible is left to DisableFunctions.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                pbCommissionDisabled.Image = My.Resources.EN_Commission_DISABLED
                pbCommissionEnabled.Image = My.Resources.EN_Commission_ENABLED
                pbReceiveDisabled.Image = My.Resources.EN_Receive_DISABLED
                pbReceiveEnabled.Image = My.Resources.EN_Receive_ENABLED
                pbShipDisabled.Image = My.Resources.EN_Ship_DISABLED
                pbShipEnabled.Image = My.Resources.EN_Ship_ENABLED
                pbCheckStatusDisabled.Image = My.Resources.EN_CheckStatus_DISABLED
                pbCheckStatusEnabled.Image = My.Resources.EN_CheckStatus_ENABLED
                pbAuditDisabled.Image = My.Resources.EN_Audit_DISABLED
                pbAuditEnabled.Image = My.Resources.EN_Audit_ENABLED
                pbMore.Image = My.Resources.EN_MoreFunctions
                miExit.Text = "Exit"
                miOptions.Text = "Options"
                miChangeLogin.Text = "Change Login"
                miOfflineMode.Text = "Offline Mode"
                Label1.Text = "Please wait..."
                miCommissionSingle.Text = "By SKU"
                miCommissionByLocation.Text = "By Location"
                miShipASNScannerNew.Text = "New Shipment"
                miShipASNScannerOpen.Text = "Edit Open Shipment"
            ElseIf sLanguage = "Spanish" Then
                ' Same controls as the English branch, in the same order, so a control added to
                ' one branch must be added to all five.
                pbCommissionDisabled.Image = My.Resources.SP_Commission_DISABLED
                pbCommissionEnabled.Image = My.Resources.SP_Commission_ENABLED
                pbReceiveDisabled.Image = My.Resources.SP_Receive_DISABLED
                pbReceiveEnabled.Image = My.Resources.SP_Receive_ENABLED
                pbShipDisabled.Image = My.Resources.SP_Ship_DISABLED
                pbShipEnabled.Image = My.Resources.SP_Ship_ENABLED
                pbCheckStatusDisabled.Image = My.Resources.SP_CheckStatus_DISABLED
                pbCheckStatusEnabled.Image = My.Resources.SP_CheckStatus_ENABLED
                pbAuditDisabled.Image = My.Resources.SP_Audit_DISABLED
                pbAuditEnabled.Image = My.Resources.SP_Audit_ENABLED
                pbMore.Image = My.Resources.SP_MoreFunctions
                miExit.Text = "Salida"
                miOptions.Text = "Opciones"
                miChangeLogin.Text = "Cambiar inicio de sesión"
                miOfflineMode.Text = "Modo offline"
                Label1.Text = "Por favor espera..."
                miCommissionSingle.Text = "Por SKU"
                miCommissionByLocation.Text = "Por Localización"
                miShipASNScannerNew.Text = "Nuevo envío"
                miShipASNScannerOpen.Text = "Edit Open Shipment"
            ElseIf sLanguage = "German" Then
                pbCommissionDisabled.Image = My.Resources.GE_Commission_DISABLED
                pbCommissionEnabled.Image = My.Resources.GE_Commission_ENABLED
                pbReceiveDisabled.Image = My.Resources.GE_Receive_DISABLED
                pbReceiveEnabled.Image = My.Resources.GE_Receive_ENABLED
                pbShipDisabled.Image = My.Resources.GE_Ship_DISABLED
                pbShipEnabled.Image = My.Resources.GE_Ship_ENABLED
                pbCheckStatusDisabled.Image = My.Resources.GE_CheckStatus_DISABLED
                pbCheckStatusEnabled.Image = My.Resources.GE_CheckStatus_ENABLED
                pbAuditDisabled.Image = My.Resources.GE_Audit_DISABLED
                pbAuditEnabled.Image = My.Resources.GE_Audit_ENABLED
                pbMore.Image = My.Resources.GE_MoreFunctions
                miExit.Text = "Ausgang"
                miOptions.Text = "Optionen"
                miChangeLogin.Text = "ändern Login"
                miOfflineMode.Text = "Offline-Modus"
                Label1.Text = "Warten Sie mal..."
                miCommissionSingle.Text = "Nach SKU"
                miCommissionByLocation.Text = "Nach Ort suchen"
                miShipASNScannerNew.Text = "Neue Sendung"
                miShipASNScannerOpen.Text = "Edit Open Shipment"

            ElseIf sLanguage = "French" Then
                pbCommissionDisabled.Image = My.Resources.FR_Commission_DISABLED
                pbCommissionEnabled.Image = My.Resources.FR_Commission_ENABLED
                pbReceiveDisabled.Image = My.Resources.FR_Receive_DISABLED
                pbReceiveEnabled.Image = My.Resources.FR_Receive_ENABLED
                pbShipDisabled.Image = My.Resources.FR_Ship_DISABLED
                pbShipEnabled.Image = My.Resources.FR_Ship_ENABLED
                pbCheckStatusDisabled.Image = My.Resources.FR_CheckStatus_DISABLED
                pbCheckStatusEnabled.Image = My.Resources.FR_CheckStatus_ENABLED
                pbAuditDisabled.Image = My.Resources.FR_Audit_DISABLED
                pbAuditEnabled.Image = My.Resources.FR_Audit_ENABLED
                pbMore.Image = My.Resources.FR_MoreFunctions
                miExit.Text = "Sortie"
                miOptions.Text = "Options"
                miChangeLogin.Text = "Changer de connexion"
                miOfflineMode.Text = "Mode hors-ligne"
                Label1.Text = "Attendez s'il vous plaît..."
                miCommissionSingle.Text = "Par SKU"
                miCommissionByLocation.Text = "Par Lieu"
                miShipASNScannerNew.Text = "Nouvel arrivage"
                miShipASNScannerOpen.Text = "Edit Open Shipment"


            ElseIf sLanguage = "Portuguese" Then
                pbCommissionDisabled.Image = My.Resources.PO_Commission_DISABLED
                pbCommissionEnabled.Image = My.Resources.PO_Commission_ENABLED
                pbReceiveDisabled.Image = My.Resources.PO_Receive_DISABLED
                pbReceiveEnabled.Image = My.Resources.PO_Receive_ENABLED
                pbShipDisabled.Image = My.Resources.PO_Ship_DISABLED
                pbShipEnabled.Image = My.Resources.PO_Ship_ENABLED
                pbCheckStatusDisabled.Image = My.Resources.PO_CheckStatus_DISABLED
                pbCheckStatusEnabled.Image = My.Resources.PO_CheckStatus_ENABLED
                pbAuditDisabled.Image = My.Resources.PO_Audit_DISABLED
                pbAuditEnabled.Image = My.Resources.PO_Audit_ENABLED
                pbMore.Image = My.Resources.PO_MoreFunctions
                miExit.Text = "Saída"
                miOptions.Text = "Opções"
                miChangeLogin.Text = "Mudança de login"
                miOfflineMode.Text = "Modo offline"
                Label1.Text = "Por favor, espere..."
                miCommissionSingle.Text = "Por SKU"
                miCommissionByLocation.Text = "Por Localização"
                miShipASNScannerNew.Text = "Nova remessa"
                miShipASNScannerOpen.Text = "Edit Open Shipment"

            End If
        Catch ex As Exception
            ' Failures are only logged, so one missing resource leaves the controls set before it
            ' in the new language and the rest unchanged.
            ErrorLog("frmWorkbook_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Also handles Activated, so this runs again whenever the form regains focus, for instance
    ''' when a screen it opened is closed. That way changes to language, permissions or offline
    ''' state made elsewhere are picked up. The offline checkbox is synced first because
    ''' miExit_Click and miChangeLogin_Click read it.
    ''' </summary>
    Private Sub frmWorkbook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        Try
            miOfflineMode.Checked = m_bWorkOffline
            ChangeLanguage(m_sLanguage)
            DisableFunctions()
            ' Locked mode keeps the taskbar off while this menu is active. Otherwise it is turned
            ' back on each time.
            If gboolLocked = True Then
                EnableTaskBar(False)
            Else
                EnableTaskBar(True)
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook_Load", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes availability from the shared flags. A function's disabled picture is shown when
    ''' the function is not allowed. The enabled pictures are never hidden here. Menu items are
    ''' enabled or disabled directly. It is called on every activation and after each offline
    ''' toggle.
    ''' </summary>
    Private Sub DisableFunctions()
        Try
            ' Offline, check status and change login are always off, as are trailer receive,
            ' existing-shipment receive and commission by location. Audit is off when audit is not
            ' allowed or when shipment audit is on. Example: gboolAudit True and
            ' gboolAuditShipment True gives True Or True, so audit is disabled.
            If m_bWorkOffline Then
                pbReceiveDisabled.Visible = Not (gboolReceive)
                pbShipDisabled.Visible = Not (gboolShip)
                pbCheckStatusDisabled.Visible = True
                pbAuditDisabled.Visible = ((Not (gboolAudit)) Or gboolAuditShipment)
                pbCommissionDisabled.Visible = Not (gboolCommission)
                miChangeLogin.Enabled = False
                miReceiveFromLocation.Enabled = ((gboolReceiveBlankLocation) Or (gboolReceiveByLocation)) And (gboolReceive)
                miReceiveFromTrailer.Enabled = False
                miReceiveExistingShipment.Enabled = False
                miCommissionSingle.Enabled = gboolCommission
                miCommissionByLocation.Enabled = False
            Else

                ' Receive is disabled without the receive permission or when all four receive
                ' modes are False. Example: gboolReceive True with every mode False gives False Or
                ' True, so it is disabled. gboolReceiveDock is not part of this test.
                pbReceiveDisabled.Visible = Not (gboolReceive) Or (Not gboolReceiveBlankLocation And Not gboolReceiveByLocation And Not gboolReceiveTrailer And Not gboolReceiveShipment)
                ' The same pattern as receive, over the four ship modes.
                pbShipDisabled.Visible = Not (gboolShip) Or (Not gboolShipASNScanner And Not gboolShipASN And Not gboolShipByLocation And Not gboolShipShipment)
                pbCheckStatusDisabled.Visible = Not (gboolCheckStatus)
                ' Online, audit availability depends only on the shipment-audit flag; gboolAudit
                ' is not read.
                pbAuditDisabled.Visible = Not (gboolAuditShipment)
                pbCommissionDisabled.Visible = Not (gboolCommission)
                miChangeLogin.Enabled = True
                miReceiveFromLocation.Enabled = ((gboolReceiveBlankLocation) Or (gboolReceiveByLocation)) And (gboolReceive)
                miReceiveFromTrailer.Enabled = (gboolReceiveTrailer) And (gboolReceive)
                miReceiveExistingShipment.Enabled = (gboolReceiveShipment) And (gboolReceive)
                miCommissionSingle.Enabled = gboolCommission
                miCommissionByLocation.Enabled = gboolCommission
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook_DisableFunctions", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Offline, any receive permission opens frmReceive whatever the mode flags are. The Exit Sub
    ''' keeps the online chain below from running.
    ''' </summary>
    Private Sub pbReceiveEnabled_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbReceiveEnabled.Click
        Try
            If m_bWorkOffline And gboolReceive Then
                Dim objMenu As New frmReceive
                objMenu.Show()
                Exit Sub
            End If

            ' Online, the first matching mode wins, in this order: location, trailer, dock,
            ' shipment. Example: trailer and shipment both True opens frmReceive2. If no mode is
            ' set, the click does nothing.
            If (gboolReceiveBlankLocation Or gboolReceiveByLocation) And gboolReceive Then
                Dim objMenu As New frmReceive
                objMenu.Show()
            ElseIf gboolReceiveTrailer And gboolReceive Then
                Dim objMenu As New frmReceive2
                objMenu.Show()
            ElseIf gboolReceiveDock And gboolReceive Then
                Dim objMenu As New frmReceive4
                objMenu.Show()
            ElseIf gboolReceiveShipment And gboolReceive Then
                Dim objMenu As New frmReceive3
                objMenu.Show()
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook_pbReceiveEnabled_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Offline, only the by-location flag decides between frmShip1 and frmShip4. Without the ship
    ''' permission this falls through to the online chain, where every branch also needs gboolShip,
    ''' so nothing opens.
    ''' </summary>
    Private Sub pbShipEnabled_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbShipEnabled.Click
        Try
            If m_bWorkOffline And gboolShip Then
                If gboolShipByLocation Then
                    Dim objMenu As New frmShip1
                    objMenu.Show()
                Else
                    Dim objMenu As New frmShip4
                    objMenu.Show()
                End If

                Exit Sub
            End If

            ' Online, the ASN scanner mode takes priority and shows the new/open menu rather than
            ' a form. The other modes are tried in this order: ASN, by location, then shipment.
            If gboolShipASNScanner And gboolShip Then
                ' The menu opens at the picture box's top-left corner. ContextMenu is not assigned
                ' in this file. If it is Nothing, the call throws and the Catch logs it.
                pbShipEnabled.ContextMenu.Show(pbShipEnabled, New Point(0, 0))
            ElseIf gboolShipASN And gboolShip Then
                Dim objMenu As New frmShip4
                objMenu.Show()
            ElseIf gboolShipByLocation And gboolShip Then
                Dim objMenu As New frmShip1
                objMenu.Show()
            ElseIf gboolShipShipment And gboolShip Then
                Dim objMenu As New frmShip3
                objMenu.Show()
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook_pbShipEnabled_Click", ex.Message)
        End Try
    End Sub

    Private Sub pbCommissionEnabled_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCommissionEnabled.Click
        Try
            ' Shows the By SKU / By Location menu, whose items DisableFunctions enables or
            ' disables. The picture itself is not checked against gboolCommission here.
            pbCommissionEnabled.ContextMenu.Show(pbCommissionEnabled, New Point(0, 0))
        Catch ex As Exception
            ErrorLog("frmWorkbook_pbCommissionEnabled_Click", ex.Message)
        End Try
    End Sub

    Private Sub pbCheckStatusEnabled_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbCheckStatusEnabled.Click
        Try
            Dim objMenu As New frmCheckStatus
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_pbCheckStatusEnabled_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmWorkbook2 for the functions behind the More picture. This form stays open
    ''' underneath.
    ''' </summary>
    Private Sub pbMore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbMore.Click
        Try
            Dim objMenu As New frmWorkbook2
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_pbMore_Click", ex.Message)
        End Try
    End Sub

    Private Sub miCommissionSingle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miCommissionSingle.Click
        Try
            Dim objMenu As New frmCommission
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_miCommissionSingle_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the same screen as location receive through pbReceiveEnabled_Click. Its availability
    ''' comes from the Enabled state set in DisableFunctions.
    ''' </summary>
    Private Sub miReceiveFromLocation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miReceiveFromLocation.Click
        Try
            Dim objMenu As New frmReceive
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_miReceiveFromLocation_Click", ex.Message)
        End Try
    End Sub

    Private Sub pbAuditEnabled_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbAuditEnabled.Click
        Try
            ' The shipment-audit flag picks the screen. gboolAudit is not read here; it only
            ' affects which picture DisableFunctions shows.
            If gboolAuditShipment Then
                Dim OBJAuditMenu As New frmAuditShip
                OBJAuditMenu.Show()
            Else
                Dim OBJAuditMenu As New frmAudit
                OBJAuditMenu.Show()
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook3_pbAuditEnabled_Click", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Trailer receive, enabled only online with both the trailer and receive flags.
    ''' </summary>
    Private Sub miReceiveFromTrailer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miReceiveFromTrailer.Click
        Try
            Dim objMenu As New frmReceive2
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_miReceiveFromTrailer_Click", ex.Message)
        End Try
    End Sub

    Private Sub miCommissionByLocation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miCommissionByLocation.Click
        Try
            Dim objMenu As New frmCommissionByLocation
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_miCommissionByLocation_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Existing-shipment receive, enabled only online with both the shipment and receive flags.
    ''' </summary>
    Private Sub miReceiveExistingShipment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles miReceiveExistingShipment.Click
        Try
            Dim objMenu As New frmReceive3
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_miReceiveExistingShipment_Click", ex.Message)
        End Try
    End Sub

    Private Sub miShipASNScannerNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miShipASNScannerNew.Click
        Try
            ' The new-shipment path constructs frmShip with 0. An open shipment is picked through
            ' frmPastShip instead.
            Dim objMenu As New frmShip(0)
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_miShipASNScannerNew_Click", ex.Message)
        End Try
    End Sub

    Private Sub miShipASNScannerOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miShipASNScannerOpen.Click
        Try
            Dim objMenu As New frmPastShip
            objMenu.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_miShipASNScannerOpen_Click", ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Opens a login form on top without closing this menu. When the offline box is checked nothing
    ''' happens, and DisableFunctions also disables this item offline.
    ''' </summary>
    Private Sub miChangeLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miChangeLogin.Click
        Try
            If miOfflineMode.Checked = False Then
                Dim objMenu As New frmLogin
                objMenu.Show()
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook_miChangeLogin_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Flips the check mark itself, then makes m_bWorkOffline match it and refreshes availability
    ''' before doing anything else.
    ''' </summary>
    Private Sub miOfflineMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOfflineMode.Click
        Try
            miOfflineMode.Checked = Not (miOfflineMode.Checked)
            If miOfflineMode.Checked = True Then
                m_bWorkOffline = True
                DisableFunctions()
                ' Exit Sub inside Try still runs Finally, which hides the upload panel and resets
                ' the cursor.
                Exit Sub
            End If

            ' The flag is cleared and the menus refreshed before the upload starts, so online
            ' functions are enabled even if the upload fails.
            m_bWorkOffline = False
            DisableFunctions()
            Cursor.Current = Cursors.WaitCursor
            ' An upload is attempted when either log file exists. UploadLogFile gets the counter
            ' label, panel and progress bar so it can report progress on this form.
            If System.IO.File.Exists(m_sOfflineLog) Or System.IO.File.Exists(m_sAuditLog) Then
                UploadPanel.Visible = True
                UploadLogFile(lblCounter, UploadPanel, UploadProgressBar)
            Else
                MessageBox.Show(m_sLanguageNoRecordsUpload, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook_miOfflineMode_Click", ex.Message)
        Finally
            ' Runs on success, on failure and on the offline path, so the panel and wait cursor
            ' never stay up after this handler.
            UploadPanel.Visible = False
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Escape goes through the same Yes/No confirmation as the Exit menu item rather than closing
    ''' directly.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Windows.Forms.Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

End Class
