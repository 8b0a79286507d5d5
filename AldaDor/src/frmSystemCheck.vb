''' <summary>
''' Shows a connectivity check. On load it first translates its captions, then runs three tests in
''' turn: the WIFI or cradle flags, a plain HTTP request to a public site, and a request to the web
''' service picked by test mode. Each test sets a check or error image on its picture box. The
''' status strings chosen by ChangeLanguage feed the final button, which shows the ready text on
''' green only if all three tests pass. The Exit menu item and the Escape key both close the form.
''' </summary>
Public Class frmSystemCheck

    ''' <summary>
    ''' Holds the English defaults until ChangeLanguage overwrites them. They are read only when the
    ''' final button text is set at the end of Load.
    ''' </summary>
    Dim strNoConnection As String = "No Connection"
    Dim strReady As String = "Ready"

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Matching is exact and case-sensitive. An unrecognised language leaves the current captions
    ''' and status strings unchanged.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Internet Connection Check"
                miExit.Text = "Exit"
                strNoConnection = "No Connection"
                strReady = "Ready"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Comprobación de la conexión a Internet"
                miExit.Text = "Salida"
                strNoConnection = "Sin conexión"
                strReady = "Listo"
            ElseIf sLanguage = "German" Then
                Me.Text = "Internet Verbindungskontrolle"
                miExit.Text = "Ausgang"
                strNoConnection = "Keine Verbindung"
                strReady = "Bereit"
            ElseIf sLanguage = "French" Then
                Me.Text = "Internet chèque de connexion"
                miExit.Text = "Sortie"
                strNoConnection = "Pas de connection"
                strReady = "Prêt"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Verificação de conexão com a Internet"
                miExit.Text = "Saída"
                strNoConnection = "Sem conexão"
                strReady = "Pronto"
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmSystemCheck_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmSystemCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.WaitCursor

        ' This must run before the checks finish, because the button text at the end of Load reads
        ' the strings set here.
        ChangeLanguage(m_sLanguage)

        Dim bWIFICradle As Boolean = False
        Dim bInternet As Boolean = False
        Dim bWaveCloud As Boolean = False

        'WIFI/Cradle
        If m_bWifi.ToString.ToUpper = "TRUE" Or m_bCradle.ToString.ToUpper = "TRUE" Then
            pbWIFICradle.Image = My.Resources.Symbol_Check
            bWIFICradle = True
        Else
            pbWIFICradle.Image = My.Resources.Symbol_Error
            bWIFICradle = False
        End If

        'Internet Connection
        Dim req As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://www.google.com")

        Dim resp As System.Net.HttpWebResponse
        Try
            resp = req.GetResponse()
            ' The status enum is compared by name. Error statuses normally raise a WebException,
            ' so they end in the Catch block rather than the Else branch.
            If resp.StatusCode.ToString = "OK" Then
                pbInternet.Image = My.Resources.Symbol_Check
                bInternet = True
            Else
                pbInternet.Image = My.Resources.Symbol_Error
                bInternet = False
            End If
            ' Tag keeps either the status name or the exception message, so the cause of a failure
            ' stays with its picture box.
            pbInternet.Tag = resp.StatusCode.ToString
            resp.Close()
        Catch ex As Exception
            pbInternet.Image = My.Resources.Symbol_Error
            bInternet = False
            pbInternet.Tag = ex.Message
        End Try

        'Web service
        Dim req2 As System.Net.HttpWebRequest
        ' Test mode decides which server's web service address is checked.
        If gboolTestMode = True Then
            req2 = System.Net.WebRequest.Create("http://test-server.example/webservice/reusables.asmx")
        Else
            req2 = System.Net.WebRequest.Create("http://live-server.example/webservice/reusables.asmx")
        End If
        ' The second WebProxy argument makes local addresses bypass the proxy.
        If m_bUseProxy = True Then req2.Proxy = New System.Net.WebProxy(m_strProxyURL, True)
        Dim resp2 As System.Net.HttpWebResponse
        Try
            resp2 = req2.GetResponse()
            If resp2.StatusCode.ToString = "OK" Then
                pbWaveCloud.Image = My.Resources.Symbol_Check
                bWaveCloud = True
            Else
                pbWaveCloud.Image = My.Resources.Symbol_Error
                bWaveCloud = False
            End If
            pbWaveCloud.Tag = resp2.StatusCode.ToString
            resp2.Close()
        Catch ex As Exception
            pbWaveCloud.Image = My.Resources.Symbol_Error
            bWaveCloud = False
            pbWaveCloud.Tag = ex.Message
        End Try

        ' The ready state requires all three flags. Any single failure shows the upper-cased
        ' no-connection text on red.
        If bWIFICradle = True And bInternet = True And bWaveCloud = True Then
            Me.Button1.Text = strReady.ToUpper
            Me.Button1.BackColor = Color.Green
        Else
            Me.Button1.Text = strNoConnection.ToUpper
            Me.Button1.BackColor = Color.Red
        End If

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub Form_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape reuses the Exit handler so both paths close the form the same way.
            Call miExit_Click(Me, EventArgs.Empty)
        End If
    End Sub

End Class
