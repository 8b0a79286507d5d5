''' <summary>
''' The four receive screens, opened from the workbook's Receive tile or menu as a user does: from a
''' location (frmReceive), from a trailer and complete it (frmReceive2), against a shipment
''' (frmReceive3), at a dock door and complete it (frmReceive4); online against the service
''' stand-in, and offline then uploaded when the workbook goes back online.
''' </summary>
Public Class ReceiveTests

    ''' <summary>
    ''' Adds an RTI of SKU 1 at the given location, Available unless a status is passed. Each test
    ''' passes its own barcode, so counts are not shared with other tests.
    ''' </summary>
    Private Shared Sub NewRTI(barcode As String, location As Long, Optional status As String = "Available")
        ReusablesService.Store.AddRow(Service.Data.Tables("RTIs"), barcode, 1L, "", location, status)
    End Sub

    ''' <summary>
    ''' Both checks must hold: exactly one transaction of the type, and the RTI now Available at
    ''' location 100. A transaction without the move fails, and so does a duplicate, for example one
    ''' from a double upload.
    ''' </summary>
    Private Shared Function Received(barcode As String, type As String) As Boolean
        Return Rows("Transactions", "Type='" & type & "' AND Barcode='" & barcode & "'").Length = 1 AndAlso
               Rows("RTIs", "Barcode='" & barcode & "' AND LocationID=100 AND Status='Available'").Length = 1
    End Function

    <Fact>
    Public Sub Receive_from_a_location_online_and_offline()
        OnUi(Sub()
                 NewRTI("RCL1", 200)
                 NewRTI("RCL2", 200)
                 Login()
                 Tap(OpenForm(Of frmWorkbook)().pbReceiveEnabled)
                 Dim f As frmReceive = OpenForm(Of frmReceive)()
                 Pick(f.cbLocations, 200)
                 ' The scanned "RCL-1" is recorded as RCL1 (see Received below), so the dash is
                 ' dropped on the way in.
                 Scan("RCL-1")
                 Assert.Empty(Messages)
                 ' LimeGreen marks a receipt sent online. Gold is used for one queued offline, and
                 ' Crimson for a refusal.
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal("1", f.btnCounter.Text)
                 Assert.Contains("Main DC", f.txtDisplay.Text)
                 Assert.True(Received("RCL1", "RECEIVE"))
                 ' OtherLocationID keeps the location the RTI was received from, here 200.
                 Assert.Single(Rows("Transactions", "Barcode='RCL1' AND OtherLocationID=200"))

                 ' Offline the tile opens the same screen, with the location chosen before.
                 f.Close()
                 ' SetOffline(True) is applied before the tile is tapped again, so the screen
                 ' opens in offline mode.
                 SetOffline(True)
                 Tap(OpenForm(Of frmWorkbook)().pbReceiveEnabled)
                 f = OpenForm(Of frmReceive)()
                 ' The location picked online, 200, is already selected when the screen reopens.
                 Assert.Equal(200L, CLng(f.cbLocations.SelectedValue))
                 Scan("RCL2")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 ' Gold with no transaction yet means the scan was only queued.
                 Assert.False(Received("RCL2", "RECEIVE"))
                 SetOffline(False)
                 ' Going back online uploads the queued scan right away, and the offline log file
                 ' is removed once sent.
                 Assert.True(Received("RCL2", "RECEIVE"))
                 Assert.False(File.Exists(m_sOfflineLog))
             End Sub)
    End Sub

    <Fact>
    Public Sub Receive_from_a_location_needs_the_location_and_reports_refusals()
        OnUi(Sub()
                 Login()
                 OpenForm(Of frmWorkbook)().miReceiveFromLocation.PerformClick()
                 Dim f As frmReceive = OpenForm(Of frmReceive)()
                 f.cbLocations.SelectedIndex = 0
                 f.txtBarcodeNbr.Text = "RVL1"
                 ' Here the barcode is typed and submitted rather than scanned, so the location
                 ' check runs with a barcode present.
                 f.btnSubmit.PerformClick()
                 Pump(100)
                 Assert.Equal({"Location field is required."}, Messages.ToArray())
                 Assert.Empty(Rows("Transactions", "Barcode='RVL1'"))

                 ' Messages is cleared so that the next assertion sees only the refusal from the
                 ' next scan.
                 Messages.Clear()
                 Pick(f.cbLocations, 300)
                 ' RTI0009 is seeded as scrapped. The refusal turns the button Crimson and leaves
                 ' the counter at 0.
                 Scan("RTI0009")
                 Assert.Equal({"RTI RTI0009 is scrapped."}, Messages.ToArray())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 Assert.Equal("0", f.btnCounter.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Receive_with_a_blank_location_hides_the_location()
        OnUi(Sub()
                 NewRTI("RCL3", 300)
                 ' Adds user "blank" and device 91, whose rights list includes
                 ' ReceiveBlankLocation. With that right the location list is hidden and the
                 ' transaction is stored with OtherLocationID=0.
                 ReusablesService.Store.AddRow(Service.Data.Tables("Users"), "blank", "blank", "DEMO", True)
                 ReusablesService.Store.AddRow(Service.Data.Tables("Devices"), 91L, "DEMO", "blank", 100L, "Receive,ReceiveBlankLocation,CheckStatus")
                 Login(user:="blank", password:="blank")
                 Tap(OpenForm(Of frmWorkbook)().pbReceiveEnabled)
                 Dim f As frmReceive = OpenForm(Of frmReceive)()
                 Assert.False(f.cbLocations.Visible)
                 Scan("RCL3")
                 Assert.Empty(Messages)
                 Assert.True(Received("RCL3", "RECEIVE"))
                 Assert.Single(Rows("Transactions", "Barcode='RCL3' AND OtherLocationID=0"))
             End Sub)
    End Sub

    ''' <summary>
    ''' A trailer of its own at Main DC, so the test does not depend on the others; the asn user's
    ''' Receive tile opens the trailer screen.
    ''' </summary>
    Private Shared Function OpenTrailerScreen(trailerID As Long) As frmReceive2
        ' A trailer at location 100, named "TRL-" plus the id (901 gives "TRL-901"), with status
        ' Arrived.
        ReusablesService.Store.AddRow(Service.Data.Tables("Trailers"), trailerID, 100L, "TRL-" & trailerID, 1L, "Arrived")
        Login(user:="asn", password:="asn")
        Tap(OpenForm(Of frmWorkbook)().pbReceiveEnabled)
        Dim f As frmReceive2 = OpenForm(Of frmReceive2)()
        Pick(f.cbTrailers, trailerID)
        Return f
    End Function

    Private Shared Function TrailerComplete(trailerID As Long) As Boolean
        ' True only when exactly one row for the trailer has status Complete.
        Return Rows("Trailers", "TrailerID=" & trailerID & " AND Status='Complete'").Length = 1
    End Function

    <Fact>
    Public Sub Receive_from_a_trailer_and_complete_it()
        OnUi(Sub()
                 ' The RTI starts Shipped at 200. Received then checks it became Available at 100.
                 NewRTI("RTR1", 200, "Shipped")
                 Dim f As frmReceive2 = OpenTrailerScreen(901)
                 Scan("RTR1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Contains("Main DC", f.txtDisplay.Text)
                 Assert.True(Received("RTR1", "RECEIVETRAILER"))
                 Assert.Single(Rows("Transactions", "Barcode='RTR1' AND TrailerID=901"))

                 ' After Complete, the trailer is no longer in cbTrailers (column 0 holds its id)
                 ' and the counter restarts at 0.
                 f.miComplete.PerformClick()
                 Pump(100)
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.True(TrailerComplete(901))
                 Assert.DoesNotContain(f.cbTrailers.Items.Cast(Of DataRowView)(), Function(r) CLng(r(0)) = 901)
                 Assert.Equal("0", f.btnCounter.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Offline_trailer_receive_and_complete_upload_when_back_online()
        OnUi(Sub()
                 NewRTI("RTR2", 200, "Shipped")
                 Dim f As frmReceive2 = OpenTrailerScreen(902)
                 SetOffline(True)
                 Scan("RTR2")
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 f.miComplete.PerformClick()
                 Pump(100)
                 Assert.Empty(Messages)
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 ' Two queued lines: the receipt scan and the completion.
                 Assert.Equal(2, File.ReadAllLines(m_sOfflineLog).Length)
                 Assert.False(Received("RTR2", "RECEIVETRAILER"))
                 Assert.False(TrailerComplete(902))

                 SetOffline(False)
                 ' After the upload, the Single check on TrailerID=902 also shows the receipt was
                 ' sent once and not twice.
                 Assert.True(Received("RTR2", "RECEIVETRAILER"))
                 Assert.Single(Rows("Transactions", "Barcode='RTR2' AND TrailerID=902"))
                 Assert.True(TrailerComplete(902))
                 Assert.False(File.Exists(m_sOfflineLog))
             End Sub)
    End Sub

    <Fact>
    Public Sub Receive_against_a_shipment()
        OnUi(Sub()
                 NewRTI("RSH1", 100, "Shipped")
                 Dim d As DataSet = Service.Data
                 Dim s As DataRow = ReusablesService.Store.AddRow(d.Tables("Shipments"), 9001L, "ORDER", "Shipped", 200L, 100L, 1L, "SO-9001", "BOL9001", 1L, 2L, "TRL-9001", 2L, 2L, 2L, "B. Driver")
                 ReusablesService.Store.AddRow(d.Tables("ShipmentLines"), 9001L, 1L, 1L)
                 ReusablesService.Store.AddRow(d.Tables("ShipmentItems"), 9101L, 9001L, "RSH1", 1L, 1L)
                 Login(user:="shipper", password:="shipper")
                 Tap(OpenForm(Of frmWorkbook)().pbReceiveEnabled)
                 Dim f As frmReceive3 = OpenForm(Of frmReceive3)()

                 ' The bill of lading scanned picks the shipment and fills its trailer details.
                 Scan("BOL9001")
                 ' The scanned bill of lading selects shipment 9001 and fills its trailer TRL-9001
                 ' and dock door 2. Sub-item 3 of the shipment line shows 0 received.
                 Assert.Equal(9001L, CLng(f.cbShipments.SelectedValue))
                 Assert.Equal("TRL-9001", f.txTrailer.Text)
                 Assert.Equal(2L, CLng(f.cbDockdoors.SelectedValue))
                 Assert.Equal("0", f.ListView2.Items(0).SubItems(3).Text)

                 Scan("RSH1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal("1", f.btnCounter.Text)
                 ' After the first receipt, the shipment list is disabled and the line count
                 ' becomes 1.
                 Assert.False(f.cbShipments.Enabled)
                 Assert.Equal("1", f.ListView2.Items(0).SubItems(3).Text)
                 Assert.True(Received("RSH1", "RECEIVESHIPMENT"))
                 Assert.Single(Rows("Transactions", "Barcode='RSH1' AND ShipmentID=9001 AND DockDoorID=2 AND Trailer='TRL-9001'"))
                 Assert.Equal("Received", s("Status"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Receive_against_a_shipment_needs_the_shipment()
        OnUi(Sub()
                 Login(user:="shipper", password:="shipper")
                 Tap(OpenForm(Of frmWorkbook)().pbReceiveEnabled)
                 Dim f As frmReceive3 = OpenForm(Of frmReceive3)()
                 ' Index 0 is the empty choice, so the scan below is refused.
                 f.cbShipments.SelectedIndex = 0
                 Scan("RVS1")
                 Assert.Equal({"Shipment number field is required."}, Messages.ToArray())
                 Assert.Empty(Rows("Transactions", "Barcode='RVS1'"))
             End Sub)
    End Sub

    ''' <summary>The dock user's Receive tile opens the dock screen; Door 1 and Acme Freight are first.</summary>
    Private Shared Function OpenDockScreen() As frmReceive4
        Login(user:="dock", password:="dock")
        Tap(OpenForm(Of frmWorkbook)().pbReceiveEnabled)
        Return OpenForm(Of frmReceive4)()
    End Function

    <Fact>
    Public Sub Receive_at_a_dock_door_and_complete()
        OnUi(Sub()
                 NewRTI("RDK1", 200, "Shipped")
                 Dim f As frmReceive4 = OpenDockScreen()
                 ' Door 2 is picked, and the carrier stays at the first entry, so the transaction
                 ' holds CarrierID=1 and status Open until Complete.
                 Pick(f.cbDockdoors, 2)
                 f.txTrailer.Text = "TRL-D1"
                 Scan("RDK1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Contains("Main DC", f.txtDisplay.Text)
                 Assert.True(Received("RDK1", "RECEIVEDOCK"))
                 Assert.Single(Rows("Transactions", "Barcode='RDK1' AND Trailer='TRL-D1' AND DockDoorID=2 AND CarrierID=1 AND Status='Open'"))

                 ' Complete turns RDK1's transaction to Complete, adds one RECEIVEDOCKCOMPLETE row
                 ' for the trailer, and clears the trailer box and counter.
                 f.miComplete.PerformClick()
                 Pump(100)
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Single(Rows("Transactions", "Barcode='RDK1' AND Status='Complete'"))
                 Assert.Single(Rows("Transactions", "Type='RECEIVEDOCKCOMPLETE' AND Trailer='TRL-D1'"))
                 Assert.Equal("", f.txTrailer.Text)
                 Assert.Equal("0", f.btnCounter.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Receive_at_a_dock_door_needs_the_trailer_and_a_receipt_to_complete()
        OnUi(Sub()
                 Dim f As frmReceive4 = OpenDockScreen()
                 ' With no trailer typed, the scan is refused and nothing is recorded.
                 Scan("RVD1")
                 Assert.Equal({"Trailer field is required."}, Messages.ToArray())
                 Assert.Empty(Rows("Transactions", "Barcode='RVD1'"))

                 Messages.Clear()
                 ' A trailer with no receipts at this door cannot be completed, and the refusal
                 ' turns the button Crimson.
                 f.txTrailer.Text = "TRL-EMPTY"
                 f.miComplete.PerformClick()
                 Pump(100)
                 Assert.Equal({"Nothing has been received from trailer TRL-EMPTY at this dock door."}, Messages.ToArray())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
             End Sub)
    End Sub

End Class
