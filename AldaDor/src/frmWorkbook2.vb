' Second menu page of workbook actions for a Windows Mobile device: flag, clear flag, change RTI,
' change SKU (single or by location) and a link to a further page. On every load and activation it
' applies the current language to the button images and menu texts. It then shows or hides the
' disabled images and enables menu items from the global permission flags and the offline setting.
' Toggling offline mode writes the shared m_bWorkOffline flag, and going online uploads any
' pending offline or audit log with a progress panel. Errors in handlers are written with
' AppXML.ErrorLog rather than rethrown.
#Region "Imports Statements"

Imports System.IO
Imports AldaDor.AppXML

#End Region

Public Class frmWorkbook2

#Region "Form Methods"

    ' NOTE: WM 5.0 VB does not suppor the ESC key to exit the form
    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Dim iResponse As MsgBoxResult

        ' Yes/No confirmation built from the language-specific strings; any answer other than Yes
        ' leaves the form open and changes nothing.
        iResponse = MsgBox(m_sLanguageExistApplication, MsgBoxStyle.Question + MsgBoxStyle.YesNo, m_sLanguageWarning)
        If iResponse = MsgBoxResult.Yes Then
            ' if taskbar was locked, enable it
            If gboolLocked Then
                ' Load hides the taskbar when gboolLocked is set, so it is turned back on here
                ' before leaving.
                Call Helper.EnableTaskBar(True)
            End If
            ' When online, a new login form is opened before this form closes; in offline mode the
            ' form just closes.
            If miOfflineMode.Checked = False Then
                Dim fLogin As New frmLogin()
                fLogin.Show()
            End If
            Me.Close()
        End If
    End Sub

    ' change language
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            ' Matches the language name exactly against five values. Any other value falls through
            ' every branch and leaves the images and texts as they were. Each branch sets the same
            ' ten picture boxes and seven texts, so a new language needs a branch that sets all
            ' seventeen.
            If sLanguage = "English" Then
                pbFlagDisabled.Image = My.Resources.EN_FlagRTI_DISABLED
                pbFlagEnabled.Image = My.Resources.EN_FlagRTI_ENABLED
                pbClearFlagDisabled.Image = My.Resources.EN_ClearRTIFlag_DISABLED
                pbClearFlagEnabled.Image = My.Resources.EN_ClearRTIFlag_ENABLED
                pbChangeSKUDisabled.Image = My.Resources.EN_ChangeSKU_DISABLED
                pbChangeSKUEnabled.Image = My.Resources.EN_ChangeSKU_ENABLED
                pbChangeRTIDisabled.Image = My.Resources.EN_ChangeRTI_DISABLED
                pbChangeRTIEnabled.Image = My.Resources.EN_ChangeRTI_ENABLED
                pbBack.Image = My.Resources.EN_GoBack
                pbMore.Image = My.Resources.EN_MoreFunctions
                ' menu items
                miExit.Text = "Exit"
                miOptions.Text = "Options"
                miChangeLogin.Text = "Change Login"
                miOfflineMode.Text = "Offline Mode"
                Label1.Text = "Please wait..."
                miChangeSKUSingle.Text = "By SKU"
                miChangeSKUByLocation.Text = "By Location"
            ElseIf sLanguage = "Spanish" Then
                pbFlagDisabled.Image = My.Resources.SP_FlagRTI_DISABLED
                pbFlagEnabled.Image = My.Resources.SP_FlagRTI_ENABLED
                pbClearFlagDisabled.Image = My.Resources.SP_ClearRTIFlag_DISABLED
                pbClearFlagEnabled.Image = My.Resources.SP_ClearRTIFlag_ENABLED
                pbChangeSKUDisabled.Image = My.Resources.SP_ChangeSKU_DISABLED
                pbChangeSKUEnabled.Image = My.Resources.SP_ChangeSKU_ENABLED
                pbChangeRTIDisabled.Image = My.Resources.SP_ChangeRTI_DISABLED
                pbChangeRTIEnabled.Image = My.Resources.SP_ChangeRTI_ENABLED
                pbBack.Image = My.Resources.SP_GoBack
                pbMore.Image = My.Resources.SP_MoreFunctions
                miExit.Text = "Salida"
                miOptions.Text = "Opciones"
                miChangeLogin.Text = "Cambiar inicio de sesión"
                miOfflineMode.Text = "Modo offline"
                Label1.Text = "Por favor espera..."
                miChangeSKUSingle.Text = "Por SKU"
                miChangeSKUByLocation.Text = "Por Localización"
            ElseIf sLanguage = "German" Then
                pbFlagDisabled.Image = My.Resources.GE_FlagRTI_DISABLED
                pbFlagEnabled.Image = My.Resources.GE_FlagRTI_ENABLED
                pbClearFlagDisabled.Image = My.Resources.GE_ClearRTIFlag_DISABLED
                pbClearFlagEnabled.Image = My.Resources.GE_ClearRTIFlag_ENABLED
                pbChangeSKUDisabled.Image = My.Resources.GE_ChangeSKU_DISABLED
                pbChangeSKUEnabled.Image = My.Resources.GE_ChangeSKU_ENABLED
                pbChangeRTIDisabled.Image = My.Resources.GE_ChangeRTI_DISABLED
                pbChangeRTIEnabled.Image = My.Resources.GE_ChangeRTI_ENABLED
                pbBack.Image = My.Resources.GE_GoBack
                pbMore.Image = My.Resources.GE_MoreFunctions
                miExit.Text = "Ausgang"
                miOptions.Text = "Optionen"
                miChangeLogin.Text = "ändern Login"
                miOfflineMode.Text = "Offline-Modus"
                Label1.Text = "Warten Sie mal..."
                miChangeSKUSingle.Text = "Nach SKU"
                miChangeSKUByLocation.Text = "Nach Ort suchen"
            ElseIf sLanguage = "French" Then
                pbFlagDisabled.Image = My.Resources.FR_FlagRTI_DISABLED
                pbFlagEnabled.Image = My.Resources.FR_FlagRTI_ENABLED
                pbClearFlagDisabled.Image = My.Resources.FR_ClearRTIFlag_DISABLED
                pbClearFlagEnabled.Image = My.Resources.FR_ClearRTIFlag_ENABLED
                pbChangeSKUDisabled.Image = My.Resources.FR_ChangeSKU_DISABLED
                pbChangeSKUEnabled.Image = My.Resources.FR_ChangeSKU_ENABLED
                pbChangeRTIDisabled.Image = My.Resources.FR_ChangeRTI_DISABLED
                pbChangeRTIEnabled.Image = My.Resources.FR_ChangeRTI_ENABLED
                pbBack.Image = My.Resources.FR_GoBack
                pbMore.Image = My.Resources.FR_MoreFunctions
                miExit.Text = "Sortie"
                miOptions.Text = "Options"
                miChangeLogin.Text = "Changer de connexion"
                miOfflineMode.Text = "Mode hors-ligne"
                Label1.Text = "Attendez s'il vous plaît..."
                miChangeSKUSingle.Text = "Par SKU"
                miChangeSKUByLocation.Text = "Par Lieu"
            ElseIf sLanguage = "Portuguese" Then
                pbFlagDisabled.Image = My.Resources.PO_FlagRTI_DISABLED
                pbFlagEnabled.Image = My.Resources.PO_FlagRTI_ENABLED
                pbClearFlagDisabled.Image = My.Resources.PO_ClearRTIFlag_DISABLED
                pbClearFlagEnabled.Image = My.Resources.PO_ClearRTIFlag_ENABLED
                pbChangeSKUDisabled.Image = My.Resources.PO_ChangeSKU_DISABLED
                pbChangeSKUEnabled.Image = My.Resources.PO_ChangeSKU_ENABLED
                pbChangeRTIDisabled.Image = My.Resources.PO_ChangeRTI_DISABLED
                pbChangeRTIEnabled.Image = My.Resources.PO_ChangeRTI_ENABLED
                pbBack.Image = My.Resources.PO_GoBack
                pbMore.Image = My.Resources.PO_MoreFunctions
                miExit.Text = "Saída"
                miOptions.Text = "Opções"
                miChangeLogin.Text = "Mudança de login"
                miOfflineMode.Text = "Modo offline"
                Label1.Text = "Por favor, espere..."
                miChangeSKUSingle.Text = "Por SKU"
                miChangeSKUByLocation.Text = "Por Localização"
            End If

        Catch ex As Exception
            ' An exception part-way through leaves earlier assignments in place, so the screen can
            ' show mixed languages.
            AppXML.ErrorLog("frmWorkbook2_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both Load and Activated, so this runs again each time the form regains focus, for
    ''' example when returning from a form it opened. Language, offline state, permission flags or
    ''' lock state changed elsewhere are then picked up.
    ''' </summary>
    Private Sub frmWorkbook2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load, Me.Activated
        Try

            ' Keeps the menu checkmark in step with the shared offline flag, which other forms may
            ' have changed.
            miOfflineMode.Checked = m_bWorkOffline

            ChangeLanguage(m_sLanguage)

            DisableFunctions()

            ' Re-applied on each activation so the taskbar state always follows gboolLocked while
            ' this form is active.
            If gboolLocked Then
                ' disable taskbar
                Call Helper.EnableTaskBar(False)
            Else
                ' enable taskbar
                Call Helper.EnableTaskBar(True)
            End If

        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_Load", ex.Message)
        End Try
    End Sub

    ' disable read functions
    Private Sub DisableFunctions()
        Try
            ' Offline disables Change Login and always disables SKU change by location. Single-SKU
            ' change still follows gboolChangeSKU. Example: gboolChangeSKU True and offline gives
            ' By SKU enabled and By Location disabled; online both are enabled.
            If m_bWorkOffline Then
                ' disable user login in
                miChangeLogin.Enabled = False
                pbChangeSKUDisabled.Visible = Not gboolChangeSKU
                miChangeSKUSingle.Enabled = gboolChangeSKU
                miChangeSKUByLocation.Enabled = False
            Else
                miChangeLogin.Enabled = True
                pbChangeSKUDisabled.Visible = Not gboolChangeSKU
                miChangeSKUSingle.Enabled = gboolChangeSKU
                miChangeSKUByLocation.Enabled = gboolChangeSKU
            End If
            ' Flag, clear-flag and RTI availability depend only on their permission flags, not on
            ' offline mode. Each disabled image is visible exactly when its flag is False.
            pbFlagDisabled.Visible = Not gboolFlag
            pbClearFlagDisabled.Visible = Not gboolClearFlag
            pbChangeRTIDisabled.Visible = Not gboolChangeRTI
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_DisableFunctions", ex.Message)
        End Try
    End Sub

    Private Sub pbClearFlagEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbClearFlagEnabled.Click
        Try
            ' Opened with Show, so this form stays open underneath and is reactivated when the
            ' child closes.
            Dim fUnFlag As New frmUnFlag
            fUnFlag.Show()
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_pbClearFlagEnabled", ex.Message)
        End Try
    End Sub

    Private Sub pbFlagEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbFlagEnabled.Click
        Try
            Dim fFlag As New frmFlag
            fFlag.Show()
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_pbFlagEnabled", ex.Message)
        End Try
    End Sub

    Private Sub pbChangeRTIEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbChangeRTIEnabled.Click
        Try
            Dim fChangeRTI As New frmChangeRTI
            fChangeRTI.Show()
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_pbChangeRTIEnabled", ex.Message)
        End Try
    End Sub

    Private Sub miChangeSKUSingle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miChangeSKUSingle.Click
        Try
            ' Single-SKU change form; the menu item is only enabled when gboolChangeSKU is True.
            Dim fChangeSKU As New frmChangeSKU
            fChangeSKU.Show()
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_miChangeSKUSingle_Click", ex.Message)
        End Try
    End Sub

    Private Sub miChangeSKUByLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miChangeSKUByLocation.Click
        Try
            ' Reached only online with gboolChangeSKU True, because DisableFunctions disables this
            ' item otherwise.
            Dim fChangeSKUByLocation As New frmChangeSKUByLocation
            fChangeSKUByLocation.Show()
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_miChangeSKUByLocation_Click", ex.Message)
        End Try
    End Sub

    Private Sub pbChangeSKUEnabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbChangeSKUEnabled.Click
        Try
            ' Pops up the picture box's own context menu at its top-left corner. If no context
            ' menu is assigned, the resulting exception is caught and logged.
            pbChangeSKUEnabled.ContextMenu.Show(pbChangeSKUEnabled, New Point(0, 0))
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_pbChangeSKUEnabled", ex.Message)
        End Try
    End Sub

    Private Sub pbBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbBack.Click
        Try
            ' Back closes only this form, with no confirmation, taskbar restore or login, unlike
            ' Exit.
            Me.Close()
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_pbBack", ex.Message)
        End Try
    End Sub

    Private Sub pbMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMore.Click
        Try
            ' Opens the next menu page while this one stays open.
            Dim fMore As New frmWorkbook3
            fMore.Show()
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_pbMore_Click", ex.Message)
        End Try
    End Sub

    Private Sub miChangeLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miChangeLogin.Click
        Try
            ' Re-checks offline mode even though DisableFunctions already disables this item
            ' offline; this form stays open behind the login form.
            If miOfflineMode.Checked = False Then
                Dim fLogin As New frmLogin
                fLogin.Show()
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_miChangeLogin_Click", ex.Message)
        End Try
    End Sub

    Private Sub miOfflineMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOfflineMode.Click

        Try
            ' The handler flips the checkmark itself, then the branch below copies the new state
            ' into the shared m_bWorkOffline flag.
            miOfflineMode.Checked = Not miOfflineMode.Checked
            ' Going offline only updates which functions are available; nothing is uploaded.
            If miOfflineMode.Checked Then
                ' work offline
                m_bWorkOffline = True
                ' disable functions
                DisableFunctions()
            Else
                ' work online
                m_bWorkOffline = False
                ' enable functions
                DisableFunctions()
                ' show progress bar
                Cursor.Current = Cursors.WaitCursor
                ' Upload runs if either log file exists; Or evaluates both File.Exists calls.
                If File.Exists(m_sOfflineLog) Or File.Exists(m_sAuditLog) Then
                    UploadPanel.Visible = True
                    ' UploadLogFile receives the counter label, panel and progress bar so it can
                    ' report progress on this form; its Boolean result leads to no action here.
                    If AppXML.UploadLogFile(lblCounter, UploadPanel, UploadProgressBar) Then
                    End If
                Else
                    ' Neither log exists, so the user is told there is nothing to upload.
                    MessageBox.Show(m_sLanguageNoRecordsUpload, m_sLanguageWarning, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmWorkbook2_miOfflineMode_Click", ex.Message)
        Finally
            ' Runs on every path, including errors and the offline branch where the panel was
            ' never shown, so the panel is hidden and the wait cursor cleared.
            UploadPanel.Visible = False
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Escape goes through miExit_Click, so it gets the same confirmation, taskbar restore and
    ''' login handling as the Exit menu item.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Call miExit_Click(Me, System.EventArgs.Empty)
        End Select
    End Sub

#End Region

End Class
