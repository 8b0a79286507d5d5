''' <summary>
''' Shared helpers that append comma-separated lines to local log files and replay them to the
''' tracking web service. Paths and settings come from module-level values such as m_sLogPath,
''' m_sOfflineLog and gboolTestMode.
''' </summary>
Public Class AppXML

    ''' <summary>
    ''' Appends one transaction line. A failure is written to the error log, shown to the user and
    ''' returned as False rather than thrown.
    ''' </summary>
    Public Shared Function SaveLog(ByVal sTransactionType As String, ByVal AccessID As String, ByVal lSKUID As Long, ByVal sBarcode As String, ByVal sHumanReadable As String, ByVal lLocationID As Long, ByVal lDeviceID As Long, ByVal sUsername As String, Optional ByVal sQuantity As String = "", Optional ByVal sPercentFull As String = "", Optional ByVal sPONbr As String = "", Optional ByVal sComments As String = "", Optional ByVal sLength As String = "", Optional ByVal sWidth As String = "", Optional ByVal sHeight As String = "", Optional ByVal lIssueID As Long = 0, Optional ByVal lShipTypeID As Long = 0, Optional ByVal sReferenceNbr As String = "", Optional ByVal lPickUpLocationID As Long = 0) As Boolean
        ' SaveLog builds the whole record as one string, so the file receives either a complete
        ' line or, if an exception is raised first, nothing from this call. Numeric IDs go through
        ' ToString. Omitted optional strings become empty slots and omitted Long values become 0,
        ' so every record keeps 20 fields. For example, SaveLog("FLAG","A",5,"B","H",1,2,"u")
        ' writes FLAG,A,5,B,H,1,2,u, then the time, then ",,,,,,,,0,0,,0".
        Dim sb As System.IO.StreamWriter
        Try
            ' The second argument True opens the file in append mode, so each call adds one line
            ' at the end of m_sLogPath and creates the file if it does not yet exist.
            sb = New System.IO.StreamWriter(m_sLogPath, True)
            ' Same 20-field layout as SaveOfflineLog, written to m_sLogPath. UploadLogFile reads
            ' only the audit and offline files, never this one.
            sb.WriteLine(sTransactionType & "," & AccessID & "," & lSKUID.ToString & "," & sBarcode & "," & sHumanReadable & "," & lLocationID.ToString & "," & lDeviceID.ToString & "," & sUsername & "," & DateTime.Now.ToString & "," & sQuantity & "," & sPercentFull & "," & sPONbr & "," & sComments & "," & sLength & "," & sWidth & "," & sHeight & "," & lIssueID.ToString & "," & lShipTypeID.ToString & "," & sReferenceNbr & "," & lPickUpLocationID.ToString)
            ' Flushing and closing before the return releases the handle, so the next writer
            ' opening the same path starts from a file that already holds this line.
            sb.Flush()
            sb.Close()
            ' True is reached only after WriteLine, Flush and Close have all finished without an
            ' exception.
            Return True
        Catch ex As Exception
            ' The tag passed here becomes the text before the colon in the error-log line, so
            ' entries from this writer can be told apart from the audit and offline writers.
            Call ErrorLog("AppXML_SaveLog", ex.Message)
            ' MessageBox.Show is modal, so the caller does not receive False until the user
            ' dismisses the box.
            MessageBox.Show(ex.Message, "SaveLog")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Appends one audit record. Like SaveLog, it reports a failure and returns False rather than
    ''' throwing.
    ''' </summary>
    Public Shared Function SaveAuditLog(ByVal sTransactionType As String, ByVal AccessID As String, ByVal sFlag As String, ByVal sBarcode As String, ByVal sReference As String, ByVal lLocationID As Long, ByVal lDeviceID As Long, ByVal sUsername As String) As Boolean
        ' The audit record is shorter than the transaction layout. It has a flag and a free
        ' reference field in place of SKU, human-readable text and the optional fields, and it has
        ' no trailing optional parameters.
        Dim sb As System.IO.StreamWriter
        Try
            ' Append mode lets records pile up in m_sAuditLog until UploadLogFile sends the whole
            ' file and deletes it after an empty status.
            sb = New System.IO.StreamWriter(m_sAuditLog, True)
            ' The record is nine fields followed by ~. The audit file goes to the service as one
            ' unsplit string, so the ~ travels with each record.
            sb.WriteLine(sTransactionType & "," & AccessID & "," & sFlag & "," & sBarcode & "," & sReference & "," & lLocationID.ToString & "," & lDeviceID.ToString & "," & sUsername & "," & DateTime.Now.ToString & "~")
            sb.Flush()
            sb.Close()
            Return True
        Catch ex As Exception
            ' Audit failures are tagged separately so the error log shows which of the three
            ' writers failed.
            Call ErrorLog("AppXML_SaveAuditLog", ex.Message)
            MessageBox.Show(ex.Message, "SaveAuditLog")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Queues a transaction for UploadLogFile to replay when a connection is available. A failure
    ''' is reported and returned as False.
    ''' </summary>
    Public Shared Function SaveOfflineLog(ByVal sTransactionType As String, ByVal AccessID As String, ByVal lSKUID As Long, ByVal sBarcode As String, ByVal sHumanReadable As String, ByVal lLocationID As Long, ByVal lDeviceID As Long, ByVal sUsername As String, Optional ByVal sQuantity As String = "", Optional ByVal sPercentFull As String = "", Optional ByVal sPONbr As String = "", Optional ByVal sComments As String = "", Optional ByVal sLength As String = "", Optional ByVal sWidth As String = "", Optional ByVal sHeight As String = "", Optional ByVal lIssueID As Long = 0, Optional ByVal lShipTypeID As Long = 0, Optional ByVal sReferenceNbr As String = "", Optional ByVal lPickUpLocationID As Long = 0) As Boolean
        ' The optional parameters matter for replay. An omitted string leaves an empty field, and
        ' each replay case that applies CLng or CInt to that index throws on it. Such a line is
        ' then kept for retry on every upload. Callers must therefore fill every field that their
        ' transaction type's case converts.
        Dim sb As System.IO.StreamWriter
        Try
            ' Append mode lets records queue up across sessions. UploadLogFile later reads the
            ' whole file, deletes it and writes back only the failed lines.
            sb = New System.IO.StreamWriter(m_sOfflineLog, True)
            ' Field positions are a contract with UploadLogFile, which reads them by index: 0
            ' type, 1 AccessID, 2 SKU, 3 barcode, 4 human-readable, 5 location, 6 device, 7 user,
            ' 8 time, 9 quantity, 10 percent full, 11 PO, 12 comments, 13 to 15 length, width and
            ' height, 16 issue, 17 ship type, 18 reference, 19 pick-up location. No field, the
            ' culture-formatted time included, may contain a comma or line break, because the
            ' reader splits on both.
            sb.WriteLine(sTransactionType & "," & AccessID & "," & lSKUID.ToString & "," & sBarcode & "," & sHumanReadable & "," & lLocationID.ToString & "," & lDeviceID.ToString & "," & sUsername & "," & DateTime.Now.ToString & "," & sQuantity & "," & sPercentFull & "," & sPONbr & "," & sComments & "," & sLength & "," & sWidth & "," & sHeight & "," & lIssueID.ToString & "," & lShipTypeID.ToString & "," & sReferenceNbr & "," & lPickUpLocationID.ToString)
            sb.Flush()
            sb.Close()
            Return True
        Catch ex As Exception
            ' This tag is what the error log shows for failures while queueing offline records.
            Call ErrorLog("AppXML_SaveOffineLog", ex.Message)
            MessageBox.Show(ex.Message, "SaveOffineLog")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends the audit file whole, then replays the offline file line by line, updating lblStatus, pnlUpload and pbProgress
    ''' as it goes. It runs on the calling UI thread and blocks it during each web call and during
    ''' the final pause.
    ''' </summary>
    Public Shared Function UploadLogFile(ByRef lblStatus As System.Windows.Forms.Label, ByRef pnlUpload As System.Windows.Forms.Panel, ByRef pbProgress As System.Windows.Forms.ProgressBar) As Boolean
        ' When no audit file exists, the method goes straight to the offline replay with no audit
        ' call and no status change.
        If System.IO.File.Exists(m_sAuditLog) Then
            ' Progress starts at 1, so pbProgress.Value = iStep is in range from the first counted line.
            pbProgress.Minimum = 1
            ' strstatus is declared outside the reader block because the delete test after End
            ' Using reads it. Its empty start value means that an empty audit file, where
            ' EndOfStream is already true, skips the loop and is still deleted without any web
            ' call.
            Dim strstatus As String = ""
            ' End Using closes the reader before File.Delete runs, so the delete does not hit the
            ' file while this method still holds it open.
            Using sr As IO.StreamReader = New IO.StreamReader(m_sAuditLog)
            ' ReadToEnd consumes the whole stream, so this loop body runs at most once.
            While Not sr.EndOfStream
                ' The whole file, including every ~ and line end, becomes the single string sent
                ' to AuditFile.
                Dim strAudits As String = sr.ReadToEnd

                ' Test mode switches to the DRASADEX_DEV proxy class. Both branches must stay
                ' identical apart from that, here and in every case below.
                If gboolTestMode Then
                    Dim objAudit As New DRASADEX_DEV.ReusablesWS()
                    ' m_bUseProxy decides whether a proxy is attached. When it is False, the
                    ' client is used with no Proxy assignment here.
                    If m_bUseProxy Then
                        ' The True argument bypasses the proxy for local addresses. The device's
                        ' default credentials are passed to the proxy.
                        Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        px.Credentials = System.Net.CredentialCache.DefaultCredentials
                        objAudit.Proxy = px
                    End If
                    ' The AccessID, location, device and user come from the module-level values
                    ' current at upload time, not from the fields inside the audit records. After
                    ' the call, the code reads strstatus as the service's answer.
                    objAudit.AuditFile(m_strAccessID, m_lLocationID, m_lDeviceID, strAudits, strstatus, "Audit_Scanner", "OfflineMode_Scanner", m_strUsername)
                Else
                    Dim objAudit As New DRASADEX.ReusablesWS()
                    If m_bUseProxy Then
                        Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                        px.Credentials = System.Net.CredentialCache.DefaultCredentials
                        objAudit.Proxy = px
                    End If
                    ' This call has the same arguments as the test-mode call, so only the client
                    ' class differs between the two branches.
                    objAudit.AuditFile(m_strAccessID, m_lLocationID, m_lDeviceID, strAudits, strstatus, "Audit_Scanner", "OfflineMode_Scanner", m_strUsername)
                End If

                ' An empty strstatus is taken as success and fills the bar. Any other text is
                ' shown as it came back.
                If strstatus <> "" Then
                    ' The raw service text replaces the label, and the bar keeps its current
                    ' value.
                    lblStatus.Text = strstatus
                    ' Refresh forces an immediate repaint, because the UI thread stays busy in
                    ' this method and would not otherwise redraw the label until it returns.
                    pnlUpload.Refresh()
                Else
                    ' The audit phase never sets Maximum, so the bar jumps to whatever Maximum it
                    ' already holds.
                    pbProgress.Value = pbProgress.Maximum
                    lblStatus.Text = "Audit Upload complete"
                    pnlUpload.Refresh()
                End If
            End While
            End Using
            ' The file is deleted only when strstatus is empty. After a refusal, or an exception from
            ' AuditFile, which leaves this method with the reader closed by End Using, it stays for
            ' the next attempt.
            If strstatus = "" Then System.IO.File.Delete(m_sAuditLog)
        End If

        ' Offline replay runs after the audit upload, and only if the offline file exists.
        If System.IO.File.Exists(m_sOfflineLog) Then
            ' The offline phase sets Minimum again on its own, so it does not depend on the audit
            ' branch having run.
            pbProgress.Minimum = 1
            ' This reader is closed explicitly further down, before the file is deleted. The
            ' delete relies on that close having happened first.
            Dim sr As IO.StreamReader = New IO.StreamReader(m_sOfflineLog)
            Dim saLines() As String
            Dim s As String
            Dim saFields() As String
            ' slKept holds the raw text of each line whose Try failed. After the file is deleted,
            ' it becomes the only source for the rewritten queue.
            Dim slKept As New List(Of String)
            ' iStep counts only lines that reached the skip label, so it feeds both the bar value
            ' and the "n of m" label.
            Dim iStep As Integer = 0

            ' Like the audit loop, ReadToEnd empties the stream on the first pass, so this body
            ' runs at most once.
            While Not sr.EndOfStream
                ' WriteLine ends each record with a line end (vbCrLf or a bare vbLf), so the text
                ' ends with an empty element. Three records split into four elements, and
                ' pbProgress.Maximum becomes 3.
                saLines = Split(Replace(sr.ReadToEnd, vbCrLf, vbLf), vbLf)
                ' Replacing vbCrLf with vbLf first makes both kinds of line end split the same
                ' way, so no stray vbCr is left at the end of a field.
                pbProgress.Maximum = saLines.Length - 1
                ' The loop visits every element, including the trailing empty one. The length
                ' check below filters that element out.
                For Each s In saLines
                    ' Split does no quoting. A comma inside any written field adds an element and
                    ' shifts every later index, so the case below would read the wrong values or
                    ' run past the end of the array.
                    saFields = Split(s, ",")
                    ' An empty element, or one without a comma, yields a single field. It is
                    ' skipped and does not count toward progress.
                    If saFields.Length <> 1 Then
                        ' Each line has its own Try, so one failing line is set aside and the rest
                        ' still go out. A failure can come from CLng or CInt on a non-numeric
                        ' field, from an index past the end of a short line, or from the web call
                        ' itself, including a refusal it returns.
                        Try
                            ' An exception keeps a line for retry. A non-empty status returned by
                            ' the service is thrown after each call, so a refused line is kept too;
                            ' for the two receives that is msg, as strstatus there only warns of a
                            ' flag. A type not listed here reaches skip with no call made.
                            Select Case saFields(0)
                                ' Each case compares saFields(0) with the type string that the
                                ' caller passed to SaveOfflineLog, so a new type needs both the
                                ' writer call and a matching case here.
                                Case "ASSOCIATE"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        ' strstatus is declared inside each branch, so every line
                                        ' starts with an empty status and cannot inherit a failure
                                        ' from the previous line.
                                        Dim strstatus As String = ""
                                        ' saFields(10) here is the percent-full slot of the
                                        ' SaveOfflineLog layout.
                                        objRti.AssociateRTI(saFields(1), saFields(3), saFields(4), saFields(10), CLng(saFields(5)), CLng(saFields(6)), strstatus, "AssociateRTI_Scanner", "OfflineMode_Scanner", saFields(7))
                                        ' The throw is caught by this line's own Catch, which
                                        ' keeps the line, so a refusal and a crash are handled the
                                        ' same way.
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.AssociateRTI(saFields(1), saFields(3), saFields(4), saFields(10), CLng(saFields(5)), CLng(saFields(6)), strstatus, "AssociateRTI_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' COMPLIANCE uses the most fields of the short cases: quantity
                                ' (9), SKU (2), location (5), device (6) and issue (16) are
                                ' converted to Long. Comments and the three dimensions go as
                                ' strings, and a fixed 0.0 fills the Double slot.
                                Case "COMPLIANCE"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' A COMPLIANCE line needs at least 17 fields, because
                                        ' index 16 is read. A line cut short there fails with an
                                        ' index error and is kept.
                                        objRti.ComplianceRTI(saFields(1), saFields(3), saFields(4), CLng(saFields(9)), saFields(10), saFields(11), CLng(saFields(2)), saFields(12), saFields(13), saFields(14), saFields(15), CLng(saFields(5)), CLng(saFields(6)), CLng(saFields(16)), CDbl(0), strstatus, "ComplianceRTI_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ComplianceRTI(saFields(1), saFields(3), saFields(4), CLng(saFields(9)), saFields(10), saFields(11), CLng(saFields(2)), saFields(12), saFields(13), saFields(14), saFields(15), CLng(saFields(5)), CLng(saFields(6)), CLng(saFields(16)), CDbl(0), strstatus, "ComplianceRTI_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' CHANGERTI reads only indexes 1 to 7. The user in field 7 is
                                ' passed before the device in field 6, unlike most calls, which
                                ' put the user last.
                                Case "CHANGERTI"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' Location is converted with CLng, but the SKU field is
                                        ' not read at all for this type.
                                        objRti.ChangeRTI(saFields(1), saFields(3), saFields(4), CLng(saFields(5)), saFields(7), CLng(saFields(6)), strstatus, "ChangeRTI_Scanner", "OfflineMode_Scanner")
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ChangeRTI(saFields(1), saFields(3), saFields(4), CLng(saFields(5)), saFields(7), CLng(saFields(6)), strstatus, "ChangeRTI_Scanner", "OfflineMode_Scanner")
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' CHANGESKU sends the SKU as a 32-bit integer, while every other
                                ' case that converts it uses CLng.
                                Case "CHANGESKU"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' CInt on the SKU field overflows above Int32.MaxValue,
                                        ' which sends the line to the retry list.
                                        objRti.ChangeSKU(saFields(1), saFields(3), CInt(saFields(2)), CLng(saFields(5)), saFields(7), CLng(saFields(6)), strstatus, "ChangeSKU_Scanner", "OfflineMode_Scanner")
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ChangeSKU(saFields(1), saFields(3), CInt(saFields(2)), CLng(saFields(5)), saFields(7), CLng(saFields(6)), strstatus, "ChangeSKU_Scanner", "OfflineMode_Scanner")
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' COMMISSION sends a fixed 0 and an empty string in place of any
                                ' queued value, so fields 9 to 19 of its line are never read.
                                Case "COMMISSION"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' The SKU in field 2 goes through CLng here, so a
                                        ' COMMISSION line needs a numeric SKU to be sent.
                                        objRti.CommissionRTI(saFields(1), CLng(saFields(2)), saFields(3), saFields(4), CLng(0), CLng(saFields(5)), CLng(saFields(6)), "", strstatus, "CommissionRTI_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.CommissionRTI(saFields(1), CLng(saFields(2)), saFields(3), saFields(4), CLng(0), CLng(saFields(5)), CLng(saFields(6)), "", strstatus, "CommissionRTI_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' FLAG sends the SKU, barcode, location and device, but not the
                                ' human-readable text in field 4.
                                Case "FLAG"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.Flag(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(5)), CLng(saFields(6)), strstatus, "Flag_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.Flag(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(5)), CLng(saFields(6)), strstatus, "Flag_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' FLAGCLEAR needs no SKU, so only the barcode, location, device
                                ' and user are read from its line.
                                Case "FLAGCLEAR"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.FlagClear(saFields(1), saFields(3), CLng(saFields(5)), CLng(saFields(6)), strstatus, "FlagClear_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.FlagClear(saFields(1), saFields(3), CLng(saFields(5)), CLng(saFields(6)), strstatus, "FlagClear_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' RECEIVE converts field 4, the human-readable slot, with CLng, so
                                ' for this type the caller must queue a numeric value there or the
                                ' line fails.
                                Case "RECEIVE"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' msg is a second status string. Only msg decides whether
                                        ' this line is kept, as the existing note above explains.
                                        Dim msg As String = ""
                                        ' saFields(8), the time written when the line was queued,
                                        ' is passed through as a string, so the receipt carries
                                        ' the original scan time and not the upload time.
                                        objRti.ReceiveRTILocationScanner(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(4)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, msg, "ReceiveRTILocation_Scanner", "OfflineMode_Scanner", saFields(7), saFields(8))
                                        If msg <> "" Then Throw New Exception(msg)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        Dim msg As String = ""
                                        objRti.ReceiveRTILocationScanner(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(4)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, msg, "ReceiveRTILocation_Scanner", "OfflineMode_Scanner", saFields(7), saFields(8))
                                        If msg <> "" Then Throw New Exception(msg)
                                    End If
                                ' Dock receipts are counted as done but never sent. Because they
                                ' are not added to slKept, they are gone once the file is deleted.
                                Case "RECEIVEDOCK"
                                    GoTo skip
                                ' Both dock types jump to the same skip label inside this Try, so
                                ' they update the progress bar exactly like a sent line.
                                Case "RECEIVEDOCKCOMPLETE"
                                    GoTo skip
                                ' RECEIVETRAILER reads the same indexes as RECEIVE but passes no
                                ' queued timestamp.
                                Case "RECEIVETRAILER"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        Dim msg As String = ""
                                        objRti.ReceiveRTITrailer(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(4)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, msg, "ReceiveRTITrailer_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If msg <> "" Then Throw New Exception(msg)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        Dim msg As String = ""
                                        objRti.ReceiveRTITrailer(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(4)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, msg, "ReceiveRTITrailer_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If msg <> "" Then Throw New Exception(msg)
                                    End If
                                ' The completion call reads the same fields as RECEIVETRAILER, but
                                ' for this type the decision to keep the line rests on strstatus,
                                ' because no msg string is declared.
                                Case "RECEIVETRAILERCOMPLETE"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ReceiveRTITrailerComplete(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(4)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ReceiveRTITrailerComplete_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ReceiveRTITrailerComplete(saFields(1), CLng(saFields(2)), saFields(3), CLng(saFields(4)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ReceiveRTITrailerComplete_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' SHIPASN passes the human-readable text (4) before the barcode
                                ' (3), the reverse of most cases.
                                Case "SHIPASN"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' Argument order differs for each web method. The indexes
                                        ' refer to the SaveOfflineLog layout, for example saFields(16)
                                        ' is the issue ID and saFields(9) the quantity.
                                        objRti.ShipASN(saFields(1), CLng(saFields(16)), saFields(4), saFields(3), CLng(saFields(2)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ShipASN_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ShipASN(saFields(1), CLng(saFields(16)), saFields(4), saFields(3), CLng(saFields(2)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ShipASN_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' SHIPBYLOCATION has the same index set as SHIPASN minus field 4,
                                ' and sends them to a different web method.
                                Case "SHIPBYLOCATION"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ShipRTITransactionOnly(saFields(1), CLng(saFields(16)), saFields(3), CLng(saFields(2)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ShipByLocation_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ShipRTITransactionOnly(saFields(1), CLng(saFields(16)), saFields(3), CLng(saFields(2)), CLng(saFields(9)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ShipByLocation_Scanner", "OfflineMode_Scanner", saFields(7))
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' SHIP and SHIPSHIPMENT call the same web method. SHIP fills the
                                ' slots it has no data for with 0, "" and a fixed 1, while
                                ' SHIPSHIPMENT takes those slots from its line.
                                Case "SHIP"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' saFields(10) and saFields(11) go through CLng here. A SHIP line
                                        ' whose percent-full or PO field is empty or not numeric
                                        ' therefore fails and is kept for retry.
                                        objRti.ShipRTINoTrailerScanner(saFields(1), CLng(0), CLng(saFields(16)), CLng(saFields(9)), CLng(saFields(10)), CLng(0), saFields(4), "", saFields(3), CLng(saFields(2)), CLng(saFields(11)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ShipRTINoTrailer_Scanner", "OfflineMode_Scanner", saFields(7), False, 1, saFields(8), CLng(0), "", 0, "")
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        objRti.ShipRTINoTrailerScanner(saFields(1), CLng(0), CLng(saFields(16)), CLng(saFields(9)), CLng(saFields(10)), CLng(0), saFields(4), "", saFields(3), CLng(saFields(2)), CLng(saFields(11)), CLng(saFields(5)), CLng(saFields(6)), strstatus, "ShipRTINoTrailer_Scanner", "OfflineMode_Scanner", saFields(7), False, 1, saFields(8), CLng(0), "", 0, "")
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                                ' SHIPSHIPMENT converts length and width (13, 14) and height (15)
                                ' with CLng, so non-numeric dimensions fail the line, whereas
                                ' COMPLIANCE sends the same fields as strings.
                                Case "SHIPSHIPMENT"
                                    If gboolTestMode Then
                                        Dim objRti As New DRASADEX_DEV.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' This call reads up to saFields(19), the last field
                                        ' SaveOfflineLog writes. A line with fewer than 20 fields
                                        ' throws and is kept.
                                        objRti.ShipRTINoTrailerScanner(saFields(1), _
                                                                            CLng(saFields(2)), _
                                                                            CLng(saFields(16)), _
                                                                            CLng(saFields(9)), _
                                                                            CLng(saFields(10)), _
                                                                            CLng(saFields(11)), _
                                                                            saFields(4), _
                                                                            saFields(12), _
                                                                            saFields(3), _
                                                                            CLng(saFields(13)), _
                                                                            CLng(saFields(14)), _
                                                                            CLng(saFields(5)), _
                                                                            CLng(saFields(6)), _
                                                                            strstatus, _
                                                                            "ShipRTINoTrailer_Scanner", _
                                                                            "OfflineMode_Scanner", _
                                                                            saFields(7), False, CLng(saFields(15)), saFields(8), CLng(saFields(17)), saFields(18), CInt(saFields(19)), "")
                                        ' Field 19 goes through CInt, so a pick-up location above
                                        ' Int32.MaxValue overflows and the line is kept, as with
                                        ' CHANGESKU.
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    Else
                                        Dim objRti As New DRASADEX.ReusablesWS()
                                        If m_bUseProxy Then
                                            Dim px As System.Net.IWebProxy = New System.Net.WebProxy(m_strProxyURL, True)
                                            px.Credentials = System.Net.CredentialCache.DefaultCredentials
                                            objRti.Proxy = px
                                        End If
                                        Dim strstatus As String = ""
                                        ' The non-test branch repeats the test-mode argument list
                                        ' exactly. Any change to the field mapping must be made in
                                        ' both places.
                                        objRti.ShipRTINoTrailerScanner(saFields(1), _
                                                                            CLng(saFields(2)), _
                                                                            CLng(saFields(16)), _
                                                                            CLng(saFields(9)), _
                                                                            CLng(saFields(10)), _
                                                                            CLng(saFields(11)), _
                                                                            saFields(4), _
                                                                            saFields(12), _
                                                                            saFields(3), _
                                                                            CLng(saFields(13)), _
                                                                            CLng(saFields(14)), _
                                                                            CLng(saFields(5)), _
                                                                            CLng(saFields(6)), _
                                                                            strstatus, _
                                                                            "ShipRTINoTrailer_Scanner", _
                                                                            "OfflineMode_Scanner", _
                                                                            saFields(7), False, CLng(saFields(15)), saFields(8), CLng(saFields(17)), saFields(18), CInt(saFields(19)), "")
                                        If strstatus <> "" Then Throw New Exception(strstatus)
                                    End If
                            End Select
skip:
                            ' Progress counts only lines that were sent or skipped without error,
                            ' so after failures the bar stops short of pbProgress.Maximum. With 5 lines and
                            ' 1 failing, the label ends at 4 of 5.
                            iStep += 1
                            ' Setting Value outside the Minimum to Maximum range throws. That
                            ' exception lands in this Catch like any other, so the line goes to
                            ' slKept.
                            pbProgress.Value = iStep
                            ' The divisor is the same element count minus one used for Maximum.
                            ' With three queued records the label moves through 1 of 3, 2 of 3 and
                            ' 3 of 3.
                            lblStatus.Text = iStep & " of " & CStr(saLines.Length - 1)
                            pnlUpload.Refresh()
                        Catch ex As Exception
                            ' The raw line is kept unchanged, original timestamp included, so a
                            ' retry resends the same values.
                            slKept.Add(s)
                        End Try
                    End If
                Next
            End While
            ' The reader must be closed here, because File.Delete on the next step needs the file
            ' released.
            sr.Close()
            ' Between this delete and the rewrite below, the failed lines exist only in slKept.
            System.IO.File.Delete(m_sOfflineLog)
            ' This label is set even when some lines failed. The branch below overwrites it when
            ' slKept is not empty.
            lblStatus.Text = "Upload complete"
            pnlUpload.Refresh()
            If slKept.Count <> 0 Then
                For Each ls As String In slKept
                    ' Appending recreates the file with only the failed lines, in their original
                    ' order.
                    Dim sb As System.IO.StreamWriter = New System.IO.StreamWriter(m_sOfflineLog, True)
                    sb.WriteLine(ls)
                    sb.Flush()
                    sb.Close()
                Next
                ' The final label tells apart a run with kept lines from a clean one. The
                ' rewritten file is what the next UploadLogFile call replays.
                lblStatus.Text = "Upload complete with errors"
                pnlUpload.Refresh()
            End If
        End If

        ' Holds the final status on screen for three seconds before returning. The UI thread is
        ' blocked meanwhile.
        Threading.Thread.Sleep(3000)
        ' DoEvents processes the window messages that queued up while the thread was blocked, so
        ' the form catches up before control returns to the caller.
        Application.DoEvents()
    End Function
    ''' <summary>
    ''' Last-resort logger used by the other handlers. If its own write fails it only shows a
    ''' message box, so it never calls itself.
    ''' </summary>
    Public Shared Sub ErrorLog(ByVal strProcedureName As String, ByVal strErrorMessage As String)
        ' ErrorLog follows the same open, write, flush and close pattern as the other writers, in
        ' append mode on m_strErrorLogPath.
        Dim sb As System.IO.StreamWriter
        Try
            sb = New System.IO.StreamWriter(m_strErrorLogPath, True)
            ' Each entry reads procedure, colon, message, " - ", then the local time. For tag
            ' "AppXML_SaveLog" and message m, the line starts "AppXML_SaveLog:m - ".
            sb.WriteLine(strProcedureName & ":" & strErrorMessage & " - " & DateTime.Now.ToString)
            sb.Flush()
            sb.Close()

        Catch ex As Exception
            ' No further logging is tried here. The exception text is shown modally and the Sub
            ' returns normally, so callers in their own Catch blocks go on to their next step.
            MessageBox.Show(ex.Message, "ErrorLog")

        End Try
    End Sub

End Class
