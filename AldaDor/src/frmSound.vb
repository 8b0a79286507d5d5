''' <summary>
''' Sound check: plays the device family's good, warning and bad beeps, and edits the beep volume,
''' frequency and duration that AppConfig saves. Opened from the login screen, so no web service.
''' </summary>
Public Class frmSound

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any other language value leaves the designer's English texts.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Sound Check"
                btnGood.Text = "Good"
                btnWarning.Text = "Warning"
                btnBad.Text = "Bad"
                Label1.Text = "Volume"
                Label2.Text = "Frequency (Hz)"
                Label3.Text = "Duration (ms)"
                btnTest.Text = "Test"
                miSave.Text = "Save"
                miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Prueba de sonido"
                btnGood.Text = "Bueno"
                btnWarning.Text = "Aviso"
                btnBad.Text = "Malo"
                Label1.Text = "Volumen"
                Label2.Text = "Frecuencia (Hz)"
                Label3.Text = "Duración (ms)"
                btnTest.Text = "Probar"
                miSave.Text = "Guardar"
                miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "Soundcheck"
                btnGood.Text = "Gut"
                btnWarning.Text = "Warnung"
                btnBad.Text = "Schlecht"
                Label1.Text = "Lautstärke"
                Label2.Text = "Frequenz (Hz)"
                Label3.Text = "Dauer (ms)"
                btnTest.Text = "Testen"
                miSave.Text = "Speichern"
                miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Chèque de son"
                btnGood.Text = "Bon"
                btnWarning.Text = "Alerte"
                btnBad.Text = "Mauvais"
                Label1.Text = "Volume"
                Label2.Text = "Fréquence (Hz)"
                Label3.Text = "Durée (ms)"
                btnTest.Text = "Tester"
                miSave.Text = "Enregistrer"
                miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Checagem de som"
                btnGood.Text = "Bom"
                btnWarning.Text = "Aviso"
                btnBad.Text = "Ruim"
                Label1.Text = "Volume"
                Label2.Text = "Frequência (Hz)"
                Label3.Text = "Duração (ms)"
                btnTest.Text = "Testar"
                miSave.Text = "Salvar"
                miExit.Text = "Saída"
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmSound_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmSound_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ChangeLanguage(m_sLanguage)
            ' A saved value outside a box's range is shown at the nearest end of that range. The
            ' boxes start at 1 because frmLogin_Load replaces a saved 0 with its default.
            nudVolume.Value = Math.Max(nudVolume.Minimum, Math.Min(nudVolume.Maximum, m_lBeepVolume))
            nudFrequency.Value = Math.Max(nudFrequency.Minimum, Math.Min(nudFrequency.Maximum, m_lBeepFrequency))
            nudDuration.Value = Math.Max(nudDuration.Minimum, Math.Min(nudDuration.Maximum, m_lBeepDuration))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmSound_Load", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Beep types as the forms use them: 0 good, 1 warning, 2 bad. A family without a beeper
    ''' (the emulator) plays nothing, as on every other screen.
    ''' </summary>
    Private Sub PlayBeep(ByVal intBeepType As Integer)
        Try
            If m_strDeviceSupport = "HONEYWELL" Then
                clsScanner.myBeep(intBeepType)
            ElseIf m_strDeviceSupport = "INTERMEC" Then
                clsScanner.myINTBeep(intBeepType)
            ElseIf m_strDeviceSupport = "MOTOROLA" Then
                clsScanner.myMOTOBeep(intBeepType)
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmSound_PlayBeep", ex.Message)
        End Try
    End Sub

    Private Sub btnGood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGood.Click
        PlayBeep(0)
    End Sub

    Private Sub btnWarning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWarning.Click
        PlayBeep(1)
    End Sub

    Private Sub btnBad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBad.Click
        PlayBeep(2)
    End Sub

    ''' <summary>
    ''' Plays the good sound with the duration and frequency in the boxes, before they are saved.
    ''' </summary>
    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Try
            Helper.PlayGoodSound(CInt(nudFrequency.Value), CInt(nudDuration.Value))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmSound_btnTest_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the three values and writes them with the other settings; frmLogin_Load reads them
    ''' back through AppConfig.GetSettings.
    ''' </summary>
    Private Sub miSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miSave.Click
        Try
            m_lBeepVolume = CInt(nudVolume.Value)
            m_lBeepFrequency = CInt(nudFrequency.Value)
            m_lBeepDuration = CInt(nudDuration.Value)
            If AppConfig.SaveSettings() = True Then
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmSound_miSave_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Escape closes the screen like Exit.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
