''' <summary>
''' The screens of the workbook's third page: Service, Service Ticket and Compliance, each opened
''' from its tile, and Compliance's View File before any log exists.
''' </summary>
Public Class ServiceComplianceTests

    ''' <summary>Logs in as demo and walks the workbook's More tiles to its third page.</summary>
    Private Shared Function MorePage() As frmWorkbook3
        Login()
        ' Two More taps are needed: the first page leads to frmWorkbook2, whose More leads to
        ' frmWorkbook3.
        Tap(OpenForm(Of frmWorkbook)().pbMore)
        Tap(OpenForm(Of frmWorkbook2)().pbMore)
        Return OpenForm(Of frmWorkbook3)()
    End Function

    ''' <summary>A new RTI of SKU 1 at Main DC, so that each test has one no other test used.</summary>
    Private Shared Function NewRTI(barcode As String) As String
        ' Returns the barcode so a call can be passed straight to Scan, as in
        ' Scan(NewRTI("STK0001")).
        ReusablesService.Store.AddRow(Service.Data.Tables("RTIs"), barcode, 1L, "", 100L, "Available")
        Return barcode
    End Function

    Private Shared Function OpenService() As frmService
        Tap(MorePage().pbServiceEnabled)
        Return OpenForm(Of frmService)()
    End Function

    <Fact>
    Public Sub Service_is_recorded_and_a_created_ticket_number_comes_back()
        OnUi(Sub()
                 Dim f As frmService = OpenService()
                 ' Category 3 selects "Safety inspection", which is recorded as ServiceID 4 and
                 ' creates a ticket.
                 Pick(f.cbCategories, 3)
                 Assert.Equal("Safety inspection", f.cbServices.Text)
                 Assert.True(f.txtBarcodeNbr.Visible)
                 NewRTI("SVC0001")
                 ' The dash in "SVC-0001" is dropped, so the record is stored under SVC0001.
                 Scan("SVC-0001")

                 ' The ticket is found by its description, which is the service name, a space and
                 ' the barcode. Single throws unless exactly one matches.
                 Dim ticket As DataRow = Rows("Tickets", "Description='Safety inspection SVC0001'").Single()
                 ' The success message carries the new TicketID. The same id must appear on the
                 ' ServiceRecords row, and the RTI is linked in TicketRTIs.
                 Assert.Equal({"Ticket # " & CStr(ticket("TicketID")) & " was created successfully"}, Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal("1", f.btnCounter.Text)
                 Assert.Equal("", f.txtBarcodeNbr.Text)
                 Assert.Single(Rows("ServiceRecords", "ServiceID=4 AND Barcode='SVC0001' AND TicketID=" & CStr(ticket("TicketID"))))
                 Assert.Single(Rows("TicketRTIs", "Barcode='SVC0001'"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Service_settings_show_and_require_their_fields()
        OnUi(Sub()
                 Dim f As frmService = OpenService()
                 Dim rti As String = NewRTI("SVC0002")
                 ' Scanning before a service is chosen is refused with the first required-field
                 ' message.
                 Scan(rti)
                 Assert.Equal({"Service field is required."}, Messages)

                 ' Category 1's first service, "Board replacement", shows time and cost but not
                 ' occurrences. Its second tab hides the ticket number and shows notes.
                 Pick(f.cbCategories, 1)
                 Assert.Equal("Board replacement", f.cbServices.Text)
                 Assert.True(f.cbTimeSpent.Visible)
                 Assert.True(f.txtCost.Visible)
                 Assert.False(f.txtOccurences.Visible)
                 f.TabControl1.SelectedIndex = 1
                 Assert.False(f.txtTicketNbr.Visible)
                 Assert.True(f.txtNotes.Visible)

                 ' Each Submit reports the next missing field in order: cost, then time.
                 f.btnSubmit.PerformClick()
                 Assert.Equal("Cost field is required.", Messages.Last())
                 f.txtCost.Text = "12"
                 f.btnSubmit.PerformClick()
                 Assert.Equal("Time field is required.", Messages.Last())
                 Pick(f.cbTimeSpent, 30)
                 f.btnSubmit.PerformClick()
                 ' Three messages: service, cost and time required. The successful submit adds
                 ' none.
                 Assert.Equal(3, Messages.Count)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 ' TicketID=0 because this service does not use a ticket.
                 Assert.Single(Rows("ServiceRecords", "ServiceID=1 AND Barcode='" & rti & "' AND TimeValue=30 AND Cost=12 AND TicketID=0"))

                 f.btnSubmit.PerformClick()
                 ' A success clears the barcode, so an immediate Submit asks for the RTI number.
                 Assert.Equal("RTI # field is required.", Messages.Last())
             End Sub)
    End Sub

    <Fact>
    Public Sub Bulk_service_is_recorded_on_a_SKU()
        OnUi(Sub()
                 Dim f As frmService = OpenService()
                 ' Category 2, "Pressure wash", works on a SKU: the label reads SKU, the container
                 ' list shows and the barcode box is hidden.
                 Pick(f.cbCategories, 2)
                 Assert.Equal("Pressure wash", f.cbServices.Text)
                 Assert.Equal("SKU", f.Label1.Text)
                 Assert.True(f.cbNSContainerTypes.Visible)
                 Assert.False(f.txtBarcodeNbr.Visible)
                 Pick(f.cbNSContainerTypes, 2)
                 Dim before As Integer = Rows("ServiceRecords", "ServiceID=3 AND SKUID=2").Length
                 ' Enter in the container list submits. The record has an empty Barcode and SKUID
                 ' 2, counted against the total taken before.
                 Press(f.cbNSContainerTypes, Keys.Enter)
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal(before + 1, Rows("ServiceRecords", "ServiceID=3 AND SKUID=2 AND Barcode=''").Length)
             End Sub)
    End Sub

    <Fact>
    Public Sub Service_on_a_ticket_needs_an_open_ticket()
        OnUi(Sub()
                 Dim f As frmService = OpenService()
                 Pick(f.cbCategories, 1)
                 ' Service 2 of category 1 takes occurrences instead of cost and needs a ticket
                 ' number on the second tab.
                 Pick(f.cbServices, 2)
                 Assert.True(f.txtOccurences.Visible)
                 Assert.False(f.txtCost.Visible)
                 f.TabControl1.SelectedIndex = 1
                 Assert.True(f.txtTicketNbr.Visible)
                 Dim rti As String = NewRTI("SVC0003")
                 f.txtOccurences.Text = "2"

                 Scan(rti)
                 Assert.Equal({"Ticket # field is required."}, Messages)
                 f.txtTicketNbr.Text = "1002"
                 f.btnSubmit.PerformClick()
                 ' Ticket 1002 is seeded as closed, so the submit is refused in Crimson.
                 Assert.Equal("Ticket # 1002 is closed.", Messages.Last())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 f.txtTicketNbr.Text = "1001"
                 f.txtOccurences.Text = "2"
                 f.btnSubmit.PerformClick()
                 ' Two messages: ticket required, then ticket closed. The submit against open
                 ' ticket 1001 adds none and links the RTI to it.
                 Assert.Equal(2, Messages.Count)
                 Assert.Single(Rows("ServiceRecords", "ServiceID=2 AND Barcode='" & rti & "' AND Occurrences=2 AND TicketID=1001"))
                 Assert.Single(Rows("TicketRTIs", "TicketID=1001 AND Barcode='" & rti & "'"))
             End Sub)
    End Sub

    Private Shared Function OpenTicket() As frmServiceTicket
        Tap(MorePage().pbServiceTicketEnabled)
        Return OpenForm(Of frmServiceTicket)()
    End Function

    <Fact>
    Public Sub Service_ticket_is_scanned_then_RTIs_are_saved_to_it()
        OnUi(Sub()
                 Dim f As frmServiceTicket = OpenTicket()
                 Scan("TKT1001")
                 ' Scanning "TKT1001" fills ticket 1001, locks the field and shows the ticket's
                 ' description.
                 Assert.Equal("1001", f.txtTicketNbr.Text)
                 Assert.False(f.txtTicketNbr.Enabled)
                 Assert.Contains("Pallet repair batch", f.txtDisplay.Text)

                 Scan(NewRTI("STK0001"))
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal("1", f.btnCounter.Text)
                 Assert.Equal("", f.txtBarcodeNbr.Text)
                 Assert.Single(Rows("TicketRTIs", "TicketID=1001 AND Barcode='STK0001'"))
                 Assert.Contains("STK0001", f.txtDisplay.Text)

                 f.txtBarcodeNbr.Text = NewRTI("STK0003")
                 ' Enter in the barcode box submits just as a scan does.
                 Press(f.txtBarcodeNbr, Keys.Enter)
                 Assert.Empty(Messages)
                 Assert.Equal("2", f.btnCounter.Text)
                 Assert.Single(Rows("TicketRTIs", "TicketID=1001 AND Barcode='STK0003'"))

                 ' Offline the RTI is logged with its ticket.
                 OpenForm(Of frmWorkbook3)().miOfflineMode.PerformClick()
                 ' The Offline Mode menu item on the third workbook page set offline mode, so this
                 ' scan is queued.
                 Scan(NewRTI("STK0004"))
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 ' The queued line holds the type, user, ticket 1001, barcode and location 100.
                 ' Single shows it is the only queued entry, and the same line is also the last
                 ' one in the general log.
                 Assert.StartsWith("SERVICETICKET,DEMO,0,1001,STK0004,100,", File.ReadAllLines(m_sOfflineLog).Single())
                 Assert.StartsWith("SERVICETICKET,DEMO,0,1001,STK0004,100,", File.ReadAllLines(m_sLogPath).Last())
             End Sub)
    End Sub

    <Fact>
    Public Sub Service_ticket_needs_a_known_open_ticket()
        OnUi(Sub()
                 Dim f As frmServiceTicket = OpenTicket()
                 Dim rti As String = NewRTI("STK0002")
                 Scan(rti)
                 ' Scanning an RTI before any ticket is refused.
                 Assert.Equal({"Ticket # is required field"}, Messages)

                 Scan("TKT9999")
                 ' An unknown ticket leaves the ticket field enabled so another can be scanned.
                 Assert.Equal("There is no information for this Ticket #", Messages.Last())
                 Assert.True(f.txtTicketNbr.Enabled)

                 ' A closed ticket still loads and shows "Closed". The RTI scan is then refused,
                 ' the barcode is kept and nothing is linked.
                 Scan("TKT1002")
                 Assert.Contains("Closed", f.txtDisplay.Text)
                 Scan(rti)
                 Assert.Equal("Ticket # 1002 is closed.", Messages.Last())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 Assert.Equal(rti, f.txtBarcodeNbr.Text)
                 Assert.Empty(Rows("TicketRTIs", "Barcode='" & rti & "'"))
             End Sub)
    End Sub

    Private Shared Function OpenCompliance() As frmCompliance
        Tap(MorePage().pbComplianceEnabled)
        Return OpenForm(Of frmCompliance)()
    End Function

    <Fact>
    Public Sub Compliance_observation_is_recorded_and_logged()
        OnUi(Sub()
                 Dim f As frmCompliance = OpenCompliance()
                 ' Issue 2 is the one written as Overfilled in the compliance log.
                 Pick(f.cbIssues, 2)
                 NewRTI("CMP0001")
                 ' Scan prefixes pick the field: "PN-100" sets part PN100, "Q5" sets quantity 5,
                 ' and "r" sets the barcode to CMP0001, which then submits.
                 Scan("PN-100")
                 Scan("Q5")
                 Scan("rCMP0001")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal("1", f.btnCounter.Text)
                 Assert.Equal("", f.txtPartNbr.Text)
                 Assert.Single(Rows("ComplianceRecords", "Barcode='CMP0001' AND PartNumber='PN100' AND Quantity=5 AND PercentFull='0%' AND IssueID=2 AND LocationID=100"))
                 ' The compliance log line starts with the quantity, then the barcode, part,
                 ' percent full and issue name.
                 Assert.StartsWith("5,,CMP0001,PN100,0%,,,,,Overfilled,", File.ReadAllLines(m_sComplianceLog).Single())
                 ' Prefixed scans fill their own field whatever has focus.
                 Scan("(P)PN-7")
                 Assert.Equal("PN7", f.txtPartNbr.Text)
                 ' A lower-case "p" prefix also fills the part, keeping the rest, "q8", and
                 ' leaving the quantity empty.
                 Scan("pq8")
                 Assert.Equal("q8", f.txtPartNbr.Text)
                 Assert.Equal("", f.txtQuantity.Text)
                 Scan("75%")
                 Assert.Equal("75%", f.cbPercentFull.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Compliance_needs_its_fields_and_a_known_container()
        OnUi(Sub()
                 Dim f As frmCompliance = OpenCompliance()
                 ' The required fields are checked in order: part number, quantity, then RTI or
                 ' non-barcode.
                 f.btnSubmit.PerformClick()
                 Assert.Equal("Part Nbr is required field", Messages.Last())
                 f.txtPartNbr.Text = "PN200"
                 f.btnSubmit.PerformClick()
                 Assert.Equal("Quantity is required field", Messages.Last())
                 f.txtQuantity.Text = "3"
                 f.btnSubmit.PerformClick()
                 Assert.Equal("RTI # or Non-Barcode is required field", Messages.Last())

                 f.txtBarcodeNbr.Text = "NOSUCH1"
                 f.btnSubmit.PerformClick()
                 ' An unknown barcode is refused in Crimson. The part number stays filled and
                 ' nothing is logged.
                 Assert.Equal("Barcode NOSUCH1 not found.", Messages.Last())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 Assert.Equal("PN200", f.txtPartNbr.Text)
                 Assert.False(File.Exists(m_sComplianceLog))

                 ' Choosing non-barcode 5 clears the barcode box and shows the length field. The
                 ' record is then stored under that SKU's barcode NSC001.
                 Pick(f.cbNonBarcode, 5)
                 Assert.Equal("", f.txtBarcodeNbr.Text)
                 Assert.True(f.txtLength.Visible)
                 f.btnSubmit.PerformClick()
                 ' Four messages: the three required fields and the not-found refusal. The
                 ' successful submit adds none.
                 Assert.Equal(4, Messages.Count)
                 Assert.Single(Rows("ComplianceRecords", "Barcode='NSC001' AND PartNumber='PN200' AND Quantity=3 AND SKUID=5"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Compliance_offline_is_saved_then_uploaded_when_back_online()
        OnUi(Sub()
                 Dim more As frmWorkbook3 = MorePage()
                 ' Offline mode is set before the compliance screen opens.
                 more.miOfflineMode.PerformClick()
                 Tap(more.pbComplianceEnabled)
                 Dim f As frmCompliance = OpenForm(Of frmCompliance)()
                 ' With non-barcode 4 chosen, the part and quantity scans are enough to submit,
                 ' queued under NST001.
                 Pick(f.cbNonBarcode, 4)
                 Scan("POFF1")
                 Scan("Q7")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 Assert.Empty(Rows("ComplianceRecords", "PartNumber='POFF1'"))
                 ' The queued line starts with type, user, SKU 4, its barcode NST001, part POFF1
                 ' and location 100.
                 Assert.StartsWith("COMPLIANCE,DEMO,4,NST001,POFF1,100,", File.ReadAllLines(m_sOfflineLog).Single())

                 f.miExit.PerformClick()
                 ' Clicking Offline Mode again goes back online, which uploads the queued record
                 ' and removes the log.
                 more.miOfflineMode.PerformClick()
                 Assert.Single(Rows("ComplianceRecords", "Barcode='NST001' AND PartNumber='POFF1' AND Quantity=7 AND SKUID=4"))
                 Assert.False(File.Exists(m_sOfflineLog))
             End Sub)
    End Sub

    <Fact>
    Public Sub Compliance_view_file_says_when_there_is_no_log()
        OnUi(Sub()
                 ' View File with no compliance log only shows a message.
                 OpenCompliance().miViewFile.PerformClick()
                 Assert.Equal({"No file exists on the handheld scanner."}, Messages)
             End Sub)
    End Sub

End Class
