Imports System.IO
Imports System.Net
''' <summary>
''' Shows the picture of the last RTI found by Check Status. m_sRTIImagePath holds its web address.
''' </summary>
Public Class frmImage

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any other language value leaves the designer's English texts.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "RTI Image"
                miExit.Text = "Exit"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Imagen RTI"
                miExit.Text = "Salida"
            ElseIf sLanguage = "German" Then
                Me.Text = "RTI Bild"
                miExit.Text = "Ausgang"
            ElseIf sLanguage = "French" Then
                Me.Text = "Image RTI"
                miExit.Text = "Sortie"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Imagem RTI"
                miExit.Text = "Saída"
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmImage_ChangeLanguage", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ChangeLanguage runs before the download, so the title and menu are translated even when the
    ''' picture cannot be fetched. The whole download runs on the UI thread inside Load, and the
    ''' Finally block restores the cursor on every path.
    ''' </summary>
    Private Sub frmImage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            ChangeLanguage(m_sLanguage)

            ' The bytes are copied into memory first, so the response doesn't stay open while the
            ' picture is shown.
            Dim ms As New MemoryStream
            Dim inStream As Stream
            ' The address is used exactly as stored in m_sRTIImagePath. An address that Create
            ' rejects throws into the Catch below and is shown under the EXCEPTION title.
            Dim request As HttpWebRequest = WebRequest.Create(m_sRTIImagePath)
            ' A new proxy is built for each request. It bypasses local addresses and sends the
            ' signed-in Windows credentials.
            If m_bUseProxy = True Then
                Dim proxyObject As System.Net.IWebProxy
                proxyObject = New System.Net.WebProxy(m_strProxyURL, True)
                proxyObject.Credentials = System.Net.CredentialCache.DefaultCredentials
                request.Proxy = proxyObject
            End If
            ' GetResponse also throws a WebException for HTTP error statuses, so a missing picture
            ' reaches the Catch with the server's error text rather than the connection prompt.
            Dim response As HttpWebResponse = request.GetResponse()
            inStream = response.GetResponseStream()
            inStream.CopyTo(ms)
            response.Close()
            ' CopyTo leaves the stream positioned at its end. Rewinding to 0 lets Bitmap read the
            ' image from its first byte.
            ms.Position = 0
            ' ms stays open while the Bitmap is shown. A response that is not an image makes this
            ' constructor throw into the Catch.
            PictureBox1.Image = New Bitmap(ms)
        Catch ex As Exception
            ' The connection check is offered only for these four exact messages. Every other
            ' exception is shown as it is.
            If ex.Message = "Unable to read data from the transport connection." Or ex.Message = "Unable to connect to the remote server" Or ex.Message = "The remote name could not be resolved" Or ex.Message = "Could not establish connection to network." Then
                Dim ResponseDialog As Integer
                Dim iStyle As Integer = MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2
                Const strTitle As String = "WAVE reusables"
                ResponseDialog = MsgBox(m_sLanguageCheckInternet, iStyle, strTitle)
                If ResponseDialog = MsgBoxResult.Yes Then
                    ' The check form opens modeless, and this form stays open with an empty
                    ' picture box.
                    Dim obj As New frmSystemCheck
                    obj.Show()
                End If
            Else
                MessageBox.Show(ex.Message, "EXCEPTION")
            End If
            AppXML.ErrorLog("frmImage_Load", ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Escape closes the picture like Exit.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
