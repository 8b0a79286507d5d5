Imports System.IO
Imports System.Text.RegularExpressions
''' <summary>
''' Shows the help file at m_strHelpFilePath (set per device family in frmLogin_Load) as plain
''' text. Opened from the login screen before any login, so it calls no web service.
''' </summary>
Public Class frmHelp

    Dim strFileNotFound As String = "The help file was not found:"

    Private Sub miExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any other language value leaves the designer's English texts.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal sLanguage As String)
        Try
            If sLanguage = "English" Then
                Me.Text = "Help"
                miExit.Text = "Exit"
                strFileNotFound = "The help file was not found:"
            ElseIf sLanguage = "Spanish" Then
                Me.Text = "Ayuda"
                miExit.Text = "Salida"
                strFileNotFound = "No se encontró el archivo de ayuda:"
            ElseIf sLanguage = "German" Then
                Me.Text = "Hilfe"
                miExit.Text = "Ausgang"
                strFileNotFound = "Die Hilfedatei wurde nicht gefunden:"
            ElseIf sLanguage = "French" Then
                Me.Text = "Aide"
                miExit.Text = "Sortie"
                strFileNotFound = "Le fichier d'aide est introuvable:"
            ElseIf sLanguage = "Portuguese" Then
                Me.Text = "Ajuda"
                miExit.Text = "Saída"
                strFileNotFound = "O arquivo de ajuda não foi encontrado:"
            End If
        Catch ex As Exception
            AppXML.ErrorLog("frmHelp_ChangeLanguage", ex.Message)
        End Try
    End Sub

    Private Sub frmHelp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ChangeLanguage(m_sLanguage)
            If File.Exists(m_strHelpFilePath) Then
                txtHelp.Text = HtmlToText(File.ReadAllText(m_strHelpFilePath))
            Else
                txtHelp.Text = strFileNotFound & vbCrLf & m_strHelpFilePath
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EXCEPTION")
            AppXML.ErrorLog("frmHelp_Load", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Drops the head, scripts and tags, turns paragraphs, headings, line breaks and list items
    ''' into lines, and decodes entities such as &amp;amp;.
    ''' </summary>
    Private Function HtmlToText(ByVal strHtml As String) As String
        Dim s As String = Regex.Replace(strHtml, "<(head|script|style)\b[^>]*>.*?</\1\s*>", "", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\s+", " ")
        s = Regex.Replace(s, "<li[^>]*>", vbLf & "- ", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "<br\s*/?>|</?(p|div|h[1-6]|ul|ol|tr|table)[^>]*>", vbLf, RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "<[^>]*>", "")
        s = System.Net.WebUtility.HtmlDecode(s)
        s = Regex.Replace(s, " *\n *", vbLf)
        s = Regex.Replace(s, "\n{3,}", vbLf & vbLf)
        Return s.Trim().Replace(vbLf, vbCrLf)
    End Function

    ''' <summary>
    ''' KeyPreview is on, so Escape closes the help like Exit.
    ''' </summary>
    Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            miExit_Click(Me, System.EventArgs.Empty)
        End If
    End Sub
End Class
