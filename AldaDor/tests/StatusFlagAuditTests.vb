''' <summary>
''' Check Status, Flag, Clear Flag and Audit, each opened from its workbook tile: typed barcodes
''' (the scan path is ScanningTests'), the result read on the screen and in the stand-in's data;
''' the offline ones queued and sent when the workbook goes back online.
''' </summary>
Public Class StatusFlagAuditTests

    ''' <summary>Types the barcode into the form's box and presses SUBMIT.</summary>
    Private Shared Sub Submit(form As Form, barcode As String)
        ' PerformClick runs the form's own submit handler, and the Pump that follows lets the
        ' TestHost timer, which looks every 50 ms, record and answer any message box that handler
        ' raised. Only after that do the caller's checks on Messages see it.
        form.Controls("txtBarcodeNbr").Text = barcode
        CType(form.Controls("btnSubmit"), Button).PerformClick()
        Pump(100)
    End Sub

    ''' <summary>A fresh RTI of SKU 2, so no other test's data is changed.</summary>
    Private Shared Sub NewRTI(barcode As String, location As Long, Optional flagType As Long = 0)
        ' The flag columns are written after AddRow. flagType 0 gives Flagged False with
        ' FlagTypeID 0, while flagType 2 gives Flagged True with FlagTypeID 2, which is the
        ' already-flagged state the Clear Flag tests start from.
        Dim r As DataRow = ReusablesService.Store.AddRow(Service.Data.Tables("RTIs"), barcode, 2L, "", location, "Available")
        r("Flagged") = flagType <> 0
        r("FlagTypeID") = flagType
    End Sub

    ''' <summary>Opens More (frmWorkbook2) from the workbook, then taps one of its tiles.</summary>
    Private Shared Sub OpenWorkbook2Tile(tile As Func(Of frmWorkbook2, Control))
        ' Tap fails the test if pbMore or the chosen tile is covered by its Disabled picture. The
        ' tile is chosen through a function because OpenForm(Of frmWorkbook2) returns Nothing
        ' until pbMore has been tapped.
        Tap(OpenForm(Of frmWorkbook)().pbMore)
        Tap(tile(OpenForm(Of frmWorkbook2)()))
    End Sub

    ''' <summary>
    ''' Opens a new Check Status screen from the workbook while the caller's screen stays open. It
    ''' returns the display text after one submit, so a test can see a change made on another
    ''' screen. OpenForm takes the most recently opened frmCheckStatus.
    ''' </summary>
    Private Shared Function CheckStatus(barcode As String) As String
        Tap(OpenForm(Of frmWorkbook)().pbCheckStatusEnabled)
        Dim f As frmCheckStatus = OpenForm(Of frmCheckStatus)()
        Submit(f, barcode)
        Return f.txtDisplay.Text
    End Function

    <Fact>
    Public Sub Check_status_shows_a_seeded_RTI_and_refuses_an_unknown_one()
        OnUi(Sub()
                 Login()
                 Tap(OpenForm(Of frmWorkbook)().pbCheckStatusEnabled)
                 Dim f As frmCheckStatus = OpenForm(Of frmCheckStatus)()
                 Dim rti As DataRow = Rows("RTIs", "Barcode='RTI0008'")(0)
                 Dim loc As DataRow = Rows("Locations", "LocationID=" & rti("LocationID"))(0)
                 Submit(f, "RTI0008")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal("1", f.btnCounter.Text)
                 ' The display must hold the barcode, the description, a "Location: " line, then
                 ' the location's name and address, each separated by vbNewLine in exactly this
                 ' order.
                 Assert.Contains("RTI0008" & vbNewLine & "Steel rack" & vbNewLine & "Location: " & vbNewLine & loc("Name") & vbNewLine & loc("Address"), f.txtDisplay.Text)
                 Assert.Contains("Current Status: " & rti("Status"), f.txtDisplay.Text)
                 ' A successful submit empties the box, so the next barcode is not appended to the
                 ' last one.
                 Assert.Equal("", f.txtBarcodeNbr.Text)

                 Submit(f, "NOSUCH1")
                 ' Comparing against a one-element array also proves that the first submit raised
                 ' no message. The counter stays at "1" because a refused barcode is not counted.
                 Assert.Equal({"Barcode information not generated succesfully."}, Messages.ToArray())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 Assert.Equal("1", f.btnCounter.Text)

                 ' Last is used because Messages still holds the refusal above. An empty barcode
                 ' is refused by the form itself.
                 Submit(f, "")
                 Assert.Equal("RTI # is required field", Messages.Last())
             End Sub)
    End Sub

    ''' <summary>
    ''' Without a scanner the barcode is typed: Enter submits once, from the box or from the SUBMIT
    ''' button that a scan leaves focused, and Escape closes the screen.
    ''' </summary>
    <Fact>
    Public Sub Typed_barcode_and_enter_submit_once_and_escape_closes()
        OnUi(Sub()
                 ' DeviceFolder maps this family to "Temp", where Login writes the config.
                 Login(oem:="MICROSOFT DEVICEEMULATOR")
                 Tap(OpenForm(Of frmWorkbook)().pbCheckStatusEnabled)
                 Dim f As frmCheckStatus = OpenForm(Of frmCheckStatus)()
                 f.txtBarcodeNbr.Text = "RTI0002"
                 f.txtBarcodeNbr.Focus()
                 ' Press posts a key-down and a key-up through the message loop. A counter of "1"
                 ' therefore shows that the pair produced a single submit.
                 Press(f.txtBarcodeNbr, Keys.Enter)
                 Assert.Contains("RTI0002", f.txtDisplay.Text)
                 Assert.Equal("1", f.btnCounter.Text)
                 f.txtBarcodeNbr.Text = "RTI0008"
                 f.btnSubmit.Focus()
                 Press(f.btnSubmit, Keys.Enter)
                 Assert.Contains("RTI0008", f.txtDisplay.Text)
                 Assert.Equal("2", f.btnCounter.Text)
                 Assert.Empty(Messages)
                 ' Escape is pressed on the box, not on the focused button, and the form must be
                 ' disposed afterwards.
                 Press(f.txtBarcodeNbr, Keys.Escape)
                 Assert.True(f.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub Flag_online_shows_on_check_status_and_offline_is_sent_when_back_online()
        OnUi(Sub()
                 Login()
                 ' Both RTIs start unflagged at location 100, so the flagged rows found later can
                 ' come only from these submits.
                 NewRTI("FLG1", 100)
                 NewRTI("FLG2", 100)
                 OpenWorkbook2Tile(Function(w) w.pbFlagEnabled)
                 Dim f As frmFlag = OpenForm(Of frmFlag)()
                 Assert.True(f.cbTypes.Visible)
                 f.cbTypes.SelectedValue = 2L
                 Submit(f, "FLG1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Single(Rows("RTIs", "Barcode='FLG1' AND Flagged=true AND FlagTypeID=2"))
                 Assert.Contains("Flag: Dirty", CheckStatus("FLG1"))

                 SetOffline(True)
                 f.cbTypes.SelectedValue = 3L
                 Submit(f, "FLG2")
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 Assert.Empty(Rows("RTIs", "Barcode='FLG2' AND Flagged=true"))
                 ' The line's fields are the FLAG action, the access ID, type 3, the barcode, an
                 ' empty reference, location 100, 1 and the user. Only this prefix is checked.
                 Assert.StartsWith("FLAG,DEMO,3,FLG2,,100,1,demo,", File.ReadAllLines(m_sOfflineLog).Last())
                 ' Going back online sends the log: the row becomes flagged with type 3, the log
                 ' file is deleted, and the counter covers both the online and the offline submit.
                 SetOffline(False)
                 Assert.Single(Rows("RTIs", "Barcode='FLG2' AND Flagged=true AND FlagTypeID=3"))
                 Assert.False(File.Exists(m_sOfflineLog))
                 Assert.Equal("2", f.btnCounter.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Flag_needs_a_type_and_shows_the_service_refusal()
        OnUi(Sub()
                 Login()
                 OpenWorkbook2Tile(Function(w) w.pbFlagEnabled)
                 Dim f As frmFlag = OpenForm(Of frmFlag)()
                 Submit(f, "RTI0002")
                 ' The missing type is refused before anything reaches the service, which is why
                 ' RTI0002 is still unflagged at the end.
                 Assert.Equal({"Type is required field"}, Messages.ToArray())
                 f.cbTypes.SelectedValue = 1L
                 Submit(f, "NOSUCH2")
                 Assert.Equal("RTI NOSUCH2 not found.", Messages.Last())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 ' Neither refused submit is counted.
                 Assert.Equal("0", f.btnCounter.Text)
                 Assert.Empty(Rows("RTIs", "Barcode='RTI0002' AND Flagged=true"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Flag_with_repair_types_hidden_sends_no_type()
        OnUi(Sub()
                 Login("dock", "dock")
                 NewRTI("FLH1", 100)
                 OpenWorkbook2Tile(Function(w) w.pbFlagEnabled)
                 Dim f As frmFlag = OpenForm(Of frmFlag)()
                 ' For the dock login the type list is hidden, and the flag arrives with
                 ' FlagTypeID 0.
                 Assert.False(f.cbTypes.Visible)
                 Submit(f, "FLH1")
                 Assert.Empty(Messages)
                 Assert.Single(Rows("RTIs", "Barcode='FLH1' AND Flagged=true AND FlagTypeID=0"))
             End Sub)
    End Sub

    ''' <summary>
    ''' A non-serialized label asks its quantity (frmNB) before Flag and before Clear Flag; OK
    ''' sends the label's flag and its clearing.
    ''' </summary>
    <Fact>
    Public Sub Flag_and_clear_flag_of_a_non_serialized_label_ask_the_quantity()
        OnUi(Sub()
                 Login()
                 Dim asked As Integer = 0
                 ' The handler returns False for any other modal form, so later handlers still get
                 ' it. It fills the quantity and presses OK, and asked counts each time frmNB
                 ' appears.
                 DialogHandlers.Add(Function(d As Form)
                                        Dim nb As frmNB = TryCast(d, frmNB)
                                        If nb Is Nothing Then Return False
                                        asked += 1
                                        nb.TextBox1.Text = "4"
                                        nb.btnOK.PerformClick()
                                        Return True
                                    End Function)
                 OpenWorkbook2Tile(Function(w) w.pbFlagEnabled)
                 Dim f As frmFlag = OpenForm(Of frmFlag)()
                 f.cbTypes.SelectedValue = 1L
                 Submit(f, "NSL0002")
                 Assert.Empty(Messages)
                 ' NSL0002 lives in the NSLabels table, not in RTIs.
                 Assert.Single(Rows("NSLabels", "Barcode='NSL0002' AND Flagged=true AND FlagTypeID=1"))

                 ' frmWorkbook2 is still open behind frmFlag, so its Clear Flag tile can be tapped
                 ' without going back through the workbook.
                 Tap(OpenForm(Of frmWorkbook2)().pbClearFlagEnabled)
                 Submit(OpenForm(Of frmUnFlag)(), "NSL0002")
                 Assert.Empty(Messages)
                 Assert.Single(Rows("NSLabels", "Barcode='NSL0002' AND Flagged=false"))
                 ' Two means the quantity was asked once for Flag and once for Clear Flag.
                 Assert.Equal(2, asked)
             End Sub)
    End Sub

    <Fact>
    Public Sub Clear_flag_online_and_offline_then_sent_when_back_online()
        OnUi(Sub()
                 Login()
                 ' CLF1 is seeded with type 1 and CLF2 with type 2, so clearing has a type to
                 ' reset.
                 NewRTI("CLF1", 100, 1)
                 NewRTI("CLF2", 100, 2)
                 OpenWorkbook2Tile(Function(w) w.pbClearFlagEnabled)
                 Dim f As frmUnFlag = OpenForm(Of frmUnFlag)()
                 Submit(f, "CLF1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 ' Clearing sets Flagged to False and also resets FlagTypeID to 0.
                 Assert.Single(Rows("RTIs", "Barcode='CLF1' AND Flagged=false AND FlagTypeID=0"))

                 SetOffline(True)
                 Submit(f, "CLF2")
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 ' The queued line carries type 0 even though CLF2 was flagged with type 2.
                 Assert.StartsWith("FLAGCLEAR,DEMO,0,CLF2,,100,1,demo,", File.ReadAllLines(m_sOfflineLog).Last())
                 Assert.Single(Rows("RTIs", "Barcode='CLF2' AND Flagged=true"))
                 SetOffline(False)
                 Assert.Single(Rows("RTIs", "Barcode='CLF2' AND Flagged=false"))
                 Assert.False(File.Exists(m_sOfflineLog))
                 Assert.Equal("2", f.btnCounter.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Clear_flag_needs_a_barcode_and_shows_the_service_refusal()
        OnUi(Sub()
                 Login()
                 OpenWorkbook2Tile(Function(w) w.pbClearFlagEnabled)
                 Dim f As frmUnFlag = OpenForm(Of frmUnFlag)()
                 Submit(f, "")
                 Submit(f, "RTI0002")
                 ' The messages arrive in submit order: the form's own refusal of the empty box,
                 ' then the service's refusal of an unflagged RTI.
                 Assert.Equal({"RTI # is required field", "RTI RTI0002 is not flagged."}, Messages.ToArray())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 Assert.Equal("0", f.btnCounter.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' The workbook offers plain Audit only offline (online the tile is shipment audit's): an audit
    ''' offline goes to the audit log, which AuditFile sends when the workbook goes back online;
    ''' the screen, still open, then audits online through AuditRTI.
    ''' </summary>
    <Fact>
    Public Sub Audit_offline_sent_by_audit_file_when_back_online_then_online()
        OnUi(Sub()
                 Login("dock", "dock")
                 NewRTI("AUD1", 100)
                 NewRTI("AUD2", 100)
                 SetOffline(True)
                 Tap(OpenForm(Of frmWorkbook)().pbAuditEnabled)
                 Dim f As frmAudit = OpenForm(Of frmAudit)()
                 ' Index 1 is the status that the audit log line below records as Repair.
                 f.cbTypes.SelectedIndex = 1
                 f.txtReference.Text = "CNT1"
                 Submit(f, "AUD1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 ' Audit uses its own m_sAuditLog, not the log that Flag and Clear Flag queue to.
                 Assert.False(File.Exists(m_sOfflineLog))
                 ' The field after the location is 3 here and reaches the service as DeviceID=3,
                 ' as the next check shows.
                 Assert.StartsWith("AUDIT,DEMO,Repair,AUD1,CNT1,100,3,dock,", File.ReadAllLines(m_sAuditLog).Last())
                 Assert.Empty(Rows("Transactions", "Type='AUDIT' AND Barcode='AUD1'"))
                 SetOffline(False)
                 Assert.Single(Rows("Transactions", "Type='AUDIT' AND Barcode='AUD1' AND Reference='CNT1' AND Status='Repair' AND DeviceID=3 AND UserName='dock'"))
                 Assert.False(File.Exists(m_sAuditLog))

                 f.txtReference.Text = "CNT2"
                 ' The same screen, now online, sends straight to the service, so the button turns
                 ' LimeGreen and the counter reaches 2.
                 Submit(f, "AUD2")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Single(Rows("Transactions", "Type='AUDIT' AND Barcode='AUD2' AND Reference='CNT2' AND DeviceID=3 AND UserName='dock'"))
                 Assert.Equal("2", f.btnCounter.Text)

                 ' A record the service refuses keeps the audit log for the next upload, and so does
                 ' an unreachable service, which leaves the log free for the next offline audit.
                 SetOffline(True)
                 ' NOSUCH4 is queued offline and refused by the service on the upload, yet its
                 ' line stays in the log.
                 Submit(f, "NOSUCH4")
                 SetOffline(False)
                 Assert.Contains(",NOSUCH4,", File.ReadAllText(m_sAuditLog))
                 SetOffline(True)
                 Dim url As String = m_strProxyURL
                 ' No service listens on port 1 of the loopback, so the upload triggered by going
                 ' online fails. The real URL is put back before the next upload could run.
                 m_strProxyURL = "http://127.0.0.1:1"
                 SetOffline(False)
                 m_strProxyURL = url
                 SetOffline(True)
                 Submit(f, "AUD2")
                 ' Neither the refused record nor the failed upload raised a message box.
                 Assert.Empty(Messages)
                 ' Two lines means the NOSUCH4 line was kept and the new AUD2 audit was appended
                 ' to it.
                 Assert.Equal(2, File.ReadAllLines(m_sAuditLog).Length)
             End Sub)
    End Sub

    <Fact>
    Public Sub Audit_of_an_unknown_RTI_shows_the_service_refusal()
        OnUi(Sub()
                 Login("dock", "dock")
                 ' Offline is needed only to reach the Audit tile. The test goes back online
                 ' before submitting, so the barcode goes to the service.
                 SetOffline(True)
                 Tap(OpenForm(Of frmWorkbook)().pbAuditEnabled)
                 Dim f As frmAudit = OpenForm(Of frmAudit)()
                 SetOffline(False)
                 ' Clearing here drops anything raised while switching modes, so the check below
                 ' sees only the refusal.
                 Messages.Clear()
                 Submit(f, "NOSUCH3")
                 Assert.Equal({"RTI NOSUCH3 not found."}, Messages.ToArray())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 ' The refused audit is not counted.
                 Assert.Equal("0", f.btnCounter.Text)
             End Sub)
    End Sub

End Class
