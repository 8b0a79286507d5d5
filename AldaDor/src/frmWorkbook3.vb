''' <summary>
''' Serves as a menu screen with four picture-box functions (service, service tickets, associate,
''' compliance), each opening its own form when its enabled picture is clicked. Global flags and the
''' offline setting decide which "disabled" pictures are visible. m_sLanguage picks localized images
''' and menu text. Load also handles Activated, so the pictures, language, offline check mark and
''' taskbar state are re-read from the shared globals each time the form regains focus. Switching
''' offline mode back off uploads any stored offline or audit log. Exit and Escape both go through
''' the same Yes/No confirmation.
''' </summary>
Public Class frmWorkbook3

#Region "Menu functions"

    ''' <summary>
    ''' On Yes, a locked device gets its taskbar back, the login screen opens when online, and this
    ''' form closes.
    ''' </summary>
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Dim Response As MsgBoxResult
        Response = MsgBox(m_sLanguageExistApplication, MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation Or MsgBoxStyle.Question, m_sLanguageWarning)
        If Response = MsgBoxResult.Yes Then
            ' Load disables the taskbar while gboolLocked is set, so exit restores it before the
            ' form closes.
            If gboolLocked = True Then
                Helper.EnableTaskBar(True)
            End If
            If Not miOfflineMode.Checked Then
                Dim frm As New frmLogin
                frm.Show()
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Only the five exact language names below change anything; any other value, including an
    ''' empty one, leaves the images and texts as they already are. Enabled and disabled images are
    ''' swapped together so both states of each function stay in one language.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                pbServiceDisabled.Image = My.Resources.EN_Service_DISABLED
                pbServiceEnabled.Image = My.Resources.EN_Service_ENABLED
                pbServiceTicketDisabled.Image = My.Resources.EN_Tickets_DISABLED
                pbServiceTicketEnabled.Image = My.Resources.EN_Tickets_ENABLED
                pbAssociateDisabled.Image = My.Resources.EN_Associate_DISABLED
                pbAssociateEnabled.Image = My.Resources.EN_Associate_ENABLED
                pbComplianceDisabled.Image = My.Resources.EN_Compliance_DISABLED
                pbComplianceEnabled.Image = My.Resources.EN_Compliance_ENABLED
                pbBack.Image = My.Resources.EN_GoBack
                miExit.Text = "Exit"
                miOptions.Text = "Options"
                miChangeLogin.Text = "Change Login"
                miOfflineMode.Text = "Offline Mode"
                Label1.Text = "Please wait..."
            ElseIf sLanguage = "Spanish" Then
                pbServiceDisabled.Image = My.Resources.SP_Service_DISABLED
                pbServiceEnabled.Image = My.Resources.SP_Service_ENABLED
                pbServiceTicketDisabled.Image = My.Resources.SP_Tickets_DISABLED
                pbServiceTicketEnabled.Image = My.Resources.SP_Tickets_ENABLED
                pbAssociateDisabled.Image = My.Resources.SP_Associate_DISABLED
                pbAssociateEnabled.Image = My.Resources.SP_Associate_ENABLED
                pbComplianceDisabled.Image = My.Resources.SP_Compliance_DISABLED
                pbComplianceEnabled.Image = My.Resources.SP_Compliance_ENABLED
                pbBack.Image = My.Resources.SP_GoBack
                miExit.Text = "Salida"
                miOptions.Text = "Opciones"
                miChangeLogin.Text = "Cambiar inicio de sesión"
                miOfflineMode.Text = "Modo offline"
                Label1.Text = "Por favor espera..."
            ElseIf sLanguage = "German" Then
                pbServiceDisabled.Image = My.Resources.GE_Service_DISABLED
                pbServiceEnabled.Image = My.Resources.GE_Service_ENABLED
                pbServiceTicketDisabled.Image = My.Resources.GE_Tickets_DISABLED
                pbServiceTicketEnabled.Image = My.Resources.GE_Tickets_ENABLED
                pbAssociateDisabled.Image = My.Resources.GE_Associate_DISABLED
                pbAssociateEnabled.Image = My.Resources.GE_Associate_ENABLED
                pbComplianceDisabled.Image = My.Resources.GE_Compliance_DISABLED
                pbComplianceEnabled.Image = My.Resources.GE_Compliance_ENABLED
                pbBack.Image = My.Resources.GE_GoBack
                miExit.Text = "Ausgang"
                miOptions.Text = "Optionen"
                miChangeLogin.Text = "ändern Login"
                miOfflineMode.Text = "Offline-Modus"
                Label1.Text = "Warten Sie mal..."
            ElseIf sLanguage = "French" Then
                pbServiceDisabled.Image = My.Resources.FR_Service_DISABLED
                pbServiceEnabled.Image = My.Resources.FR_Service_ENABLED
                pbServiceTicketDisabled.Image = My.Resources.FR_Tickets_DISABLED
                pbServiceTicketEnabled.Image = My.Resources.FR_Tickets_ENABLED
                pbAssociateDisabled.Image = My.Resources.FR_Associate_DISABLED
                pbAssociateEnabled.Image = My.Resources.FR_Associate_ENABLED
                pbComplianceDisabled.Image = My.Resources.FR_Compliance_DISABLED
                pbComplianceEnabled.Image = My.Resources.FR_Compliance_ENABLED
                pbBack.Image = My.Resources.FR_GoBack
                miExit.Text = "Sortie"
                miOptions.Text = "Options"
                miChangeLogin.Text = "Changer de connexion"
                miOfflineMode.Text = "Mode hors-ligne"
                Label1.Text = "Attendez s'il vous plaît..."
            ElseIf sLanguage = "Portuguese" Then
                pbServiceDisabled.Image = My.Resources.PO_Service_DISABLED
                pbServiceEnabled.Image = My.Resources.PO_Service_ENABLED
                pbServiceTicketDisabled.Image = My.Resources.PO_Tickets_DISABLED
                pbServiceTicketEnabled.Image = My.Resources.PO_Tickets_ENABLED
                pbAssociateDisabled.Image = My.Resources.PO_Associate_DISABLED
                pbAssociateEnabled.Image = My.Resources.PO_Associate_ENABLED
                pbComplianceDisabled.Image = My.Resources.PO_Compliance_DISABLED
                pbComplianceEnabled.Image = My.Resources.PO_Compliance_ENABLED
                pbBack.Image = My.Resources.PO_GoBack
                miExit.Text = "Saída"
                miOptions.Text = "Opções"
                miChangeLogin.Text = "Mudança de login"
                miOfflineMode.Text = "Modo offline"
                Label1.Text = "Por favor, espere..."
            End If

        Catch ex As Exception
            ErrorLog("frmWorkbook3_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Because this also handles Activated, it runs on first load and again each time the form is
    ''' reactivated, such as after returning from a form opened here. That refreshes the language
    ''' and the disabled pictures from globals another form may have changed.
    ''' </summary>
    Private Sub frmWorkbook3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, Me.Activated
        Try
            ' The check mark is synced from the global before DisableFunctions runs, so the menu
            ' and the pictures reflect the same offline state.
            miOfflineMode.Checked = m_bWorkOffline
            ChangeLanguage(m_sLanguage)
            DisableFunctions()

            ' The taskbar state is reapplied on every activation. It is hidden while locked and
            ' shown otherwise, so unlocking takes effect the next time the form is activated.
            If gboolLocked = True Then
                Helper.EnableTaskBar(False)
            Else
                Helper.EnableTaskBar(True)
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook3_Load", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows a function's disabled picture when its global flag is False. Click handlers exist only
    ''' on the enabled pictures. Example: online with gboolService True and gboolAssociate False
    ''' hides the service and ticket disabled pictures and shows the associate one.
    ''' </summary>
    Private Sub DisableFunctions()
        Try
            ' Offline forces the service disabled picture on whatever gboolService says, and
            ' blocks Change Login.
            If m_bWorkOffline Then
                miChangeLogin.Enabled = False
                pbServiceDisabled.Visible = True
            Else
                miChangeLogin.Enabled = True
                pbServiceDisabled.Visible = Not (gboolService)
            End If

            ' Service tickets follow gboolService too, but unlike service they are not forced off
            ' by offline mode.
            pbServiceTicketDisabled.Visible = Not (gboolService)
            pbAssociateDisabled.Visible = Not (gboolAssociate)
            pbComplianceDisabled.Visible = Not (gboolCompliance)
        Catch ex As Exception
            ErrorLog("frmWorkbook3_DisableFunctions", ex.Message)
        End Try
    End Sub

#End Region

#Region "Main controls"

    Private Sub pbAssociateEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAssociateEnabled.Click
        Try
            ' Each click builds a new instance and shows it modelessly, so repeated clicks open
            ' separate copies while this form stays open.
            Dim frm As New frmAssociateRTI
            frm.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook_pbAssociateEnabled_Click", ex.Message)
        End Try
    End Sub

    Private Sub pbServiceEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbServiceEnabled.Click
        Try
            Dim frm As frmService
            frm = New frmService
            frm.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook3_pbServiceEnabled_Click", ex.Message)
        End Try
    End Sub

    Private Sub pbServiceTicketEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbServiceTicketEnabled.Click
        Try
            Dim frm As frmServiceTicket
            frm = New frmServiceTicket
            frm.Show()

        Catch ex As Exception
            ErrorLog("frmWorkbook3_pbServiceTicketEnabled_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only closes this form; it does not restore the taskbar or open the login screen as Exit
    ''' does.
    ''' </summary>
    Private Sub pbBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBack.Click
        Try
            Me.Close()
        Catch ex As Exception
            ErrorLog("frmWorkbook3_pbBack_Click", ex.Message)
        End Try
    End Sub

    Private Sub pbComplianceEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbComplianceEnabled.Click
        Try
            Dim frm As frmCompliance
            frm = New frmCompliance
            frm.Show()
        Catch ex As Exception
            ErrorLog("frmWorkbook3_pbComplianceEnabled_Click", ex.Message)
        End Try
    End Sub
#End Region

#Region "Main Menu"
    Private Sub miChangeLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miChangeLogin.Click
        Try
            ' The menu item is already disabled offline by DisableFunctions; this check also keeps
            ' the login screen from opening if the handler runs while offline is checked.
            If Not miOfflineMode.Checked Then
                Dim frm As New frmLogin
                frm.Show()
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook3_miChangeLogin_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The check mark is flipped by hand, and then m_bWorkOffline is set to match it. The pictures
    ''' are refreshed through DisableFunctions before any upload starts.
    ''' </summary>
    Private Sub miOfflineMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOfflineMode.Click
        Try
            miOfflineMode.Checked = Not miOfflineMode.Checked
            If miOfflineMode.Checked Then
                m_bWorkOffline = True
                DisableFunctions()
            Else
                m_bWorkOffline = False
                DisableFunctions()
                ' The wait cursor is set before the file check, and the Finally block resets it on
                ' every path, including errors.
                Cursor.Current = Cursors.WaitCursor
                'Uploading all stored information when the application was offline
                If (System.IO.File.Exists(m_sOfflineLog) Or System.IO.File.Exists(m_sAuditLog)) Then
                    UploadPanel.Visible = True
                    If UploadLogFile(lblCounter, UploadPanel, UploadProgressBar) Then
                    End If
                Else
                    ' Shown only when neither log file exists when going back online.
                    MessageBox.Show(m_sLanguageNoRecordsUpload, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        Catch ex As Exception
            ErrorLog("frmWorkbook3_miOfflineMode_Click", ex.Message)
        Finally
            ' Runs on every path, so the upload panel is hidden even when no upload ran or an
            ' exception was logged.
            UploadPanel.Visible = False
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Hardware"
    ''' <summary>
    ''' Escape reuses the exit handler, so it brings up the same confirmation, taskbar restore and
    ''' login behavior as the Exit menu item.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub

#End Region


End Class
