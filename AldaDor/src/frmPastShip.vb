''' <summary>
''' Lists the device's open ASN-scanner shipments and opens the chosen one in frmShip. Reached only
''' online, from Ship > Edit Open Shipment.
''' </summary>
Public Class frmPastShip

    ''' <summary>
    ''' These English defaults are only used if ChangeLanguage matches no language. GetShipments
    ''' copies one of them into lblMessage.
    ''' </summary>
    Dim strNoShipments As String = "No open shipments"
    Dim strOpenShipments As String = "Open shipments"

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any other language value leaves the designer's English texts.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Edit Open Shipment"
                miExit.Text = "Exit"
                miOpen.Text = "Open"
                ColumnHeader2.Text = "Shipment"
                strOpenShipments = "Open shipments"
                strNoShipments = "No open shipments"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Editar envío abierto"
                miExit.Text = "Salida"
                miOpen.Text = "Abrir"
                ColumnHeader2.Text = "Envío"
                strOpenShipments = "Envíos abiertos"
                strNoShipments = "No hay envíos abiertos"
            ElseIf sLanguage = "German" Then
                Me.Text = "Offene Sendung bearbeiten"
                miExit.Text = "Ausgang"
                miOpen.Text = "Öffnen"
                ColumnHeader2.Text = "Sendung"
                strOpenShipments = "Offene Sendungen"
                strNoShipments = "Keine offenen Sendungen"
            ElseIf sLanguage = "French" Then
                Me.Text = "Modifier l'envoi ouvert"
                miExit.Text = "Sortie"
                miOpen.Text = "Ouvrir"
                ColumnHeader2.Text = "Envoi"
                strOpenShipments = "Envois ouverts"
                strNoShipments = "Aucun envoi ouvert"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Editar remessa aberta"
                miExit.Text = "Saída"
                miOpen.Text = "Abrir"
                ColumnHeader2.Text = "Remessa"
                strOpenShipments = "Remessas abertas"
                strNoShipments = "Nenhuma remessa aberta"
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmPastShip_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmPastShip_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters: the status strings must be translated before GetShipments copies one
        ' of them into lblMessage.
        ChangeLanguage(m_sLanguage)
        GetShipments()
    End Sub

    ''' <summary>
    ''' Column 0 of the result is the ShippingID that frmShip loads, kept in the hidden first list
    ''' column; column 1 is the shipment's text shown to the user.
    ''' </summary>
    Private Sub GetShipments()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim dt As DataTable
            Dim sErr As String = ""

            ' The list is cleared and Open is disabled first. On an error, an empty result or an
            ' exception, Open therefore stays disabled and there is nothing to open.
            ListView1.Items.Clear()
            miOpen.Enabled = False
            ' The test and live services are called the same way; a change to one must be made in
            ' the other.
            If gboolTestMode = True Then
                Dim objReusablesAPI As New DRASADEX_DEV.ReusablesWS
                If m_bUseProxy = True Then
                    Dim proxyObject As System.Net.IWebProxy
                    proxyObject = New System.Net.WebProxy(m_strProxyURL, True)
                    proxyObject.Credentials = System.Net.CredentialCache.DefaultCredentials
                    objReusablesAPI.Proxy = proxyObject
                End If
                ' Besides the session values, the call passes the calling routine's name, the
                ' form's name and the user. sErr is read after the call returns.
                dt = objReusablesAPI.getOpenShipments(m_strAccessID, m_lLocationID, m_lDeviceID, sErr, "getOpenShipments_Scanner", "frmPastShip_Scanner", m_strUsername)
            Else
                Dim objReusablesAPI As New DRASADEX.ReusablesWS
                If m_bUseProxy = True Then
                    Dim proxyObject As System.Net.IWebProxy
                    proxyObject = New System.Net.WebProxy(m_strProxyURL, True)
                    proxyObject.Credentials = System.Net.CredentialCache.DefaultCredentials
                    objReusablesAPI.Proxy = proxyObject
                End If
                dt = objReusablesAPI.getOpenShipments(m_strAccessID, m_lLocationID, m_lDeviceID, sErr, "getOpenShipments_Scanner", "frmPastShip_Scanner", m_strUsername)
            End If

            ' A non-empty sErr takes precedence over any rows returned: the list stays empty and
            ' the message line is blanked. If no table and no error come back, reading dt.Rows
            ' throws into the Catch.
            If sErr <> "" Then
                lblMessage.Text = ""
                MessageBox.Show(sErr, m_sLanguageError, MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
            ElseIf dt.Rows.Count = 0 Then
                lblMessage.Text = strNoShipments
            Else
                lblMessage.Text = strOpenShipments
                For Each objDataRow As DataRow In dt.Rows
                    ' The item's own text holds column 0, the ID that miOpen_Click converts with
                    ' CInt. Its single subitem holds column 1 for display.
                    ListView1.Items.Add(New ListViewItem(New String() {objDataRow(0).ToString, objDataRow(1).ToString}))
                Next
                ' Index 0 always exists in this branch, because there is at least one row.
                ' Selecting it and focusing the list lets Enter open the first shipment straight
                ' away.
                ListView1.Items(0).Selected = True
                ListView1.Focus()
                miOpen.Enabled = True
            End If
        Catch ex As Exception
            ' The connection check is offered only for these four exact messages. Any other
            ' exception is shown as it is.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim ResponseDialog As Integer
                Dim iStyle As Integer = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                Const strTitle As String = "WAVE reusables"
                ResponseDialog = MsgBox(m_sLanguageCheckInternet, iStyle, strTitle)
                If ResponseDialog = MsgBoxResult.Yes Then
                    Dim obj As New frmSystemCheck
                    obj.Show()
                End If
            Else
                MessageBox.Show(ex.Message, "WAWE reusables", MessageBoxButtons.OK, MessageBoxIcon.Hand, MessageBoxDefaultButton.Button1)
            End If
            AppXML.ErrorLog("frmPastShip_GetShipments", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' frmShip loads the shipment's items and header from its ID; this list then closes.
    ''' </summary>
    Private Sub miOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miOpen.Click
        Try
            ' This is reached from the menu and from ItemActivate. With nothing selected, it
            ' returns without any message.
            If ListView1.SelectedItems.Count = 0 Then
                Exit Sub
            End If
            ' An ID text of "1234" opens shipment 1234. Text that CInt cannot convert throws into
            ' the Catch, which leaves this list open.
            Dim objShip As New frmShip(CInt(ListView1.SelectedItems(0).Text))
            objShip.Show()
            ' frmShip is shown before this form closes, so the shipment screen replaces the list.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmPastShip_miOpen_Click", ex.Message)
        End Try
    End Sub

    Private Sub ListView1_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.ItemActivate
        ' Activating an item, by tapping it or pressing Enter, takes the same path as the Open
        ' menu.
        miOpen_Click(Me, System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Escape closes the list. Enter on the list raises ItemActivate.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
