''' <summary>
''' Modal number entry. Callers open it with ShowDialog when a barcode is in dtNSRTIList, stop on
''' DialogResult.Cancel and otherwise CInt TextBox1.Text.
''' </summary>
Public Class frmNB

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Any other language value leaves the designer's English texts.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Quantity"
                btnCancel.Text = "Cancel"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Cantidad"
                btnCancel.Text = "Cancelar"
            ElseIf sLanguage = "German" Then
                Me.Text = "Menge"
                btnCancel.Text = "Stornieren"
            ElseIf sLanguage = "French" Then
                Me.Text = "Quantité"
                btnCancel.Text = "Annuler"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Quantidade"
                btnCancel.Text = "Cancelar"
            End If
            ' The prompt is set with the other texts at login; before that it is empty.
            If m_sLanguageEnterQuantity <> "" Then
                Label1.Text = m_sLanguageEnterQuantity
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmNB_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmNB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ChangeLanguage(m_sLanguage)
            TextBox1.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmNB_Load", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Enter and Escape arrive here while the text box has focus.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(Me, System.EventArgs.Empty)
        ElseIf e.KeyCode = Keys.Escape Then
            btnCancel_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
