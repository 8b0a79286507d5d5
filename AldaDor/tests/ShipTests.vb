''' <summary>
''' The ship screens (to a location, against a supplier BOL, against an open shipment, the ASN
''' scanner's New Shipment) and Shipment Audit: each opened from the workbook as a user does,
''' against the service stand-in; the offline-capable ones also offline, then uploaded when the
''' workbook goes back online.
''' </summary>
Public Class ShipTests

    ''' <summary>New RTIs of the SKU at Main DC (100), the location the seeded users ship from.</summary>
    Private Shared Sub NewRTIs(sku As Long, ParamArray barcodes() As String)
        ' All the RTIs are added at location 100, Available, with the SKU given.
        For Each b As String In barcodes
            ReusablesService.Store.AddRow(Service.Data.Tables("RTIs"), b, sku, "", 100L, "Available")
        Next
    End Sub

    ''' <summary>Logs in as the user (password = name) and taps the workbook's Ship tile.</summary>
    Private Shared Function OpenShip(Of T As Form)(user As String) As T
        ' Each seeded user's Ship tile opens a different ship screen, so T picks the form expected
        ' for that user.
        Login(user, user)
        Tap(OpenForm(Of frmWorkbook)().pbShipEnabled)
        Return OpenForm(Of T)()
    End Function

    Private Shared Function Shipped(barcode As String, type As String, toLocation As Long) As Boolean
        ' True only when exactly one transaction of the type exists for the barcode with that
        ' destination.
        Return Rows("Transactions", "Type='" & type & "' AND Barcode='" & barcode & "' AND OtherLocationID=" & toLocation).Length = 1
    End Function

    ''' <summary>Goes back online and checks the upload sent the queued line and emptied the log.</summary>
    Private Shared Sub UploadSends(sent As Func(Of Boolean))
        ' The record must be absent before going online and present after. This shows the upload
        ' sent it, not the offline scan itself.
        Assert.False(sent())
        SetOffline(False)
        Assert.True(sent())
        Assert.False(File.Exists(m_sOfflineLog))
    End Sub

    <Fact>
    Public Sub Ship_to_location_online_and_offline()
        OnUi(Sub()
                 NewRTIs(2, "SL1", "SL2")
                 Dim f As frmShip1 = OpenShip(Of frmShip1)("dock")
                 Pick(f.cbLocations, 200)
                 Scan("SL1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.True(Shipped("SL1", "SHIPBYLOCATION", 200))

                 SetOffline(True)
                 Scan("SL2")
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 UploadSends(Function() Shipped("SL2", "SHIPBYLOCATION", 200))
                 ' The counter counts the queued offline scan as well, giving 2.
                 Assert.Equal("2", f.btnCounter.Text)
                 Assert.Empty(Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub Ship_against_supplier_BOL_online_and_offline()
        OnUi(Sub()
                 NewRTIs(2, "SB1", "SB2")
                 Dim f As frmShip4 = OpenShip(Of frmShip4)("asn")
                 Pick(f.cbLocations, 300)
                 f.txtBOLNbr.Text = "SUP-42"
                 Scan("SB1")
                 Assert.Empty(Messages)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 ' The typed BOL is stored as the transaction's Reference.
                 Assert.Single(Rows("Transactions", "Type='SHIPASN' AND Barcode='SB1' AND OtherLocationID=300 AND Reference='SUP-42'"))

                 SetOffline(True)
                 Scan("SB2")
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 UploadSends(Function() Rows("Transactions", "Type='SHIPASN' AND Barcode='SB2' AND Reference='SUP-42'").Length = 1)
                 Assert.Empty(Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub Ship_against_open_shipment_and_complete()
        OnUi(Sub()
                 NewRTIs(1, "S3A", "S3B")
                 NewRTIs(2, "S3C")
                 Dim f As frmShip3 = OpenShip(Of frmShip3)("shipper")
                 Pick(f.cbLocations, 200)
                 ' Shipment 5001 is picked after location 200. Its stored freight term and trailer
                 ' size are selected in their lists.
                 Pick(f.cbShipments, 5001)
                 ' The shipment's freight term and trailer size are shown in their lists.
                 Assert.Equal("Prepaid", f.cbFreightTerms.Text)
                 Assert.Equal("53 ft", f.cbTrailerSizes.Text)
                 Scan("S3A")
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Single(Rows("ShipmentItems", "ShipmentID=5001 AND Barcode='S3A'"))

                 SetOffline(True)
                 Scan("S3B")
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 UploadSends(Function() Rows("ShipmentItems", "ShipmentID=5001 AND Barcode='S3B'").Length = 1)

                 ' S3C is scanned after going back online and before Complete. Complete sets
                 ' shipment 5001 to Shipped after the single confirmation question.
                 Scan("S3C")
                 f.miComplete.PerformClick()
                 Pump(200)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 Assert.Equal("Shipped", Rows("Shipments", "ShipmentID=5001")(0)("Status"))
                 Assert.Equal({"Are you sure you want to complete this shipment?"}, Messages.ToArray())
                 ' The next shipment's first scan enables Complete again.
                 Assert.False(f.miComplete.Enabled)
                 NewRTIs(2, "S3E")
                 Scan("BOL5004")
                 Scan("S3E")
                 ' Complete is disabled after completing. A scan on the next shipment, 5004 chosen
                 ' by its BOL, enables it again.
                 Assert.True(f.miComplete.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub New_shipment_with_containers_and_complete()
        OnUi(Sub()
                 Login()
                 NewRTIs(2, "NS1", "NS2")
                 OpenForm(Of frmWorkbook)().miShipASNScannerNew.PerformClick()
                 Pump(200)
                 Dim f As frmShip = OpenForm(Of frmShip)()
                 ' Tab 0 holds the header (carrier, shipment and trailer numbers) and tab 1 the
                 ' containers. Tab 1 is reselected before each container.
                 f.TabControl1.SelectedIndex = 0
                 Pick(f.cbCarriers, 2)
                 f.tbShipmentNbr.Text = "ASN-9001"
                 f.tbTrailerNbr.Text = "TRL-9001"
                 f.TabControl1.SelectedIndex = 1
                 Pump(100)
                 Pick(f.cbLocations, 200)
                 For Each rti As String In {"NS1", "NS2"}
                     f.TabControl1.SelectedIndex = 1
                     Pump(100)
                     ' "PPN-1" sets part PN1 through the P prefix, with the dash dropped. "Q4"
                     ' sets quantity 4, and the RTI scan then adds the container.
                     Scan("PPN-1")
                     Scan("Q4")
                     Scan(rti)
                     Assert.Empty(Messages)
                 Next
                 ' The shipment id is read from the stored item. The form title shows it as "S# "
                 ' plus the id.
                 Dim id As Long = CLng(Rows("ShipmentItems", "Barcode='NS2'")(0)("ShipmentID"))
                 Assert.Equal("S# " & id, f.Text)
                 Assert.Equal(2, f.ListView1.Items.Count)
                 Assert.Equal(2, Rows("ShipmentItems", "ShipmentID=" & id & " AND PartNbr='PN1' AND PartQty=4").Length)

                 ' Complete resets the title to New Shipment, marks the shipment Shipped and moves
                 ' both RTIs to 200 as Shipped.
                 f.miComplete.PerformClick()
                 Pump(200)
                 Assert.Empty(Messages)
                 Assert.Equal("New Shipment", f.Text)
                 Assert.Equal("Shipped", Rows("Shipments", "ShipmentID=" & id)(0)("Status"))
                 Assert.Equal(2, Rows("RTIs", "Barcode IN ('NS1', 'NS2') AND Status='Shipped' AND LocationID=200").Length)
             End Sub)
    End Sub

    <Fact>
    Public Sub Shipment_audit_and_complete()
        OnUi(Sub()
                 NewRTIs(1, "AU1")
                 Login("shipper", "shipper")
                 Tap(OpenForm(Of frmWorkbook)().pbAuditEnabled)
                 Dim f As frmAuditShip = OpenForm(Of frmAuditShip)()
                 ' Shipment 5002 holds RTI0005 and RTI0006; AU1 is not on it.
                 Scan("BOL5002")
                 ' The BOL scan loads shipment 5002, listing its two items in ListView2.
                 Assert.Equal("Shipment# 5002", f.Text)
                 Assert.Equal(2, f.ListView2.Items.Count)
                 Scan("RTI0005")
                 Scan("AU1")
                 ' RTI0005 is marked audited. AU1, not on the shipment, goes to ListView3, and
                 ' both scans count toward 2.
                 Assert.Equal(1, CInt(Rows("ShipmentItems", "ShipmentID=5002 AND Barcode='RTI0005'")(0)("Audited")))
                 Assert.Equal(1, f.ListView3.Items.Count)
                 Assert.Equal("2", f.btnCounter.Text)

                 f.miComplete.PerformClick()
                 Pump(200)
                 Assert.Empty(Messages)
                 ' Complete sets AuditComplete to 1 and resets the title.
                 Assert.Equal(1, CInt(Rows("Shipments", "ShipmentID=5002")(0)("AuditComplete")))
                 Assert.Equal("New Audit Shipment", f.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Ship_to_location_needs_location_and_RTI_and_shows_refusals()
        OnUi(Sub()
                 Dim f As frmShip1 = OpenShip(Of frmShip1)("dock")
                 ' Each step adds one refusal, in order: no location, no RTI after location 300 is
                 ' picked, then RTI0004 found at another location.
                 f.cbLocations.SelectedIndex = 0
                 f.btnSubmit.PerformClick()
                 Pick(f.cbLocations, 300)
                 f.btnSubmit.PerformClick()
                 ' RTI0004 is at North Plant, not at the user's Main DC.
                 Scan("RTI0004")
                 Assert.Equal({"Location field is required.", "RTI # field is required.", "RTI RTI0004 is at North Plant, not at Main DC."}, Messages.ToArray())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 Assert.Equal("0", f.btnCounter.Text)
                 Assert.Empty(Rows("Transactions", "Barcode='RTI0004' AND Type='SHIPBYLOCATION'"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Ship_against_BOL_needs_the_BOL_and_ships_a_SKU_quantity()
        OnUi(Sub()
                 Dim f As frmShip4 = OpenShip(Of frmShip4)("asn")
                 Pick(f.cbLocations, 200)
                 ' Each Submit reports the next missing field: BOL, then SKU after the picture
                 ' switch, then quantity. With quantity 5 the submit succeeds.
                 f.btnSubmit.PerformClick()
                 f.txtBOLNbr.Text = "SUP-7"
                 ' The picture switches to a non-serialized SKU and a quantity.
                 Tap(f.PictureBox1)
                 f.btnSubmit.PerformClick()
                 Pick(f.cbNonBarcode, 4)
                 f.btnSubmit.PerformClick()
                 Dim before As Long = CLng(Rows("Inventory", "LocationID=100 AND SKUID=4")(0)("Quantity"))
                 f.txtQuantity.Text = "5"
                 f.btnSubmit.PerformClick()
                 Pump(100)
                 Assert.Equal({"BOL # field is required.", "SKU # field is required.", "Quantity field is required."}, Messages.ToArray())
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 ' Shipping 5 of SKU 4 lowers Main DC's stock by 5; for example, 20 becomes 15.
                 Assert.Equal(before - 5, CLng(Rows("Inventory", "LocationID=100 AND SKUID=4")(0)("Quantity")))
                 Assert.Single(Rows("Transactions", "Type='SHIPASN' AND SKUID=4 AND Quantity=5 AND OtherLocationID=200 AND Reference='SUP-7'"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Ship_against_shipment_chosen_by_BOL_ships_a_refused_RTI_once_acknowledged()
        OnUi(Sub()
                 NewRTIs(1, "S3D")
                 Dim f As frmShip3 = OpenShip(Of frmShip3)("shipper")
                 ' S3D scanned before any shipment is chosen gives the first message. Scanning
                 ' BOL5004 then sets location 300 and shipment 5004 and locks the list.
                 Scan("S3D")
                 Scan("BOL5004")
                 Assert.Equal(300L, CLng(f.cbLocations.SelectedValue))
                 Assert.Equal(5004L, CLng(f.cbShipments.SelectedValue))
                 Assert.False(f.cbShipments.Enabled)
                 ' Shipment 5004 asks for SKU 2 only; S3D is SKU 1. Yes to the acknowledgement
                 ' ships it anyway and records an exception.
                 Scan("S3D")
                 Assert.Equal("Shipment number field is required.", Messages(0))
                 Assert.StartsWith("SKU PAL4840", Messages(1))
                 Assert.EndsWith("Do you acknowledge that the error has been addressed?", Messages(2))
                 Assert.Single(Rows("ShipmentItems", "ShipmentID=5004 AND Barcode='S3D'"))
                 Assert.Single(Rows("ShipmentExceptions", "ShipmentID=5004 AND Barcode='S3D'"))
                 Assert.Equal("1", f.btnCounter.Text)
                 Assert.Equal(Color.LimeGreen, f.btnSubmit.BackColor)
                 ' An acknowledged retry that is refused again is shown, and the barcode kept.
                 Scan("NOPE3")
                 ' Skip(3) drops the earlier messages. NOPE3 is refused, the acknowledgement
                 ' question repeats the refusal, and the retry is refused again, so the counter
                 ' stays at 1.
                 Assert.Equal({"RTI NOPE3 not found.", "RTI NOPE3 not found.. Do you acknowledge that the error has been addressed?", "RTI NOPE3 not found."}, Messages.Skip(3).ToArray())
                 Assert.Equal("NOPE3", f.txtBarcodeNbr.Text)
                 Assert.Equal("1", f.btnCounter.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub New_shipment_needs_a_shipment_number_and_a_known_container()
        OnUi(Sub()
                 Login()
                 OpenForm(Of frmWorkbook)().miShipASNScannerNew.PerformClick()
                 Dim f As frmShip = OpenForm(Of frmShip)()
                 ' Tab 1 is used before any header is filled. The first NOPE1 scan gives "Ship To
                 ' location field is required." and the second, after location 300, gives
                 ' "Shipping # field is required.".
                 f.TabControl1.SelectedIndex = 1
                 Pump(100)
                 Scan("PPN-2")
                 Scan("Q1")
                 Scan("NOPE1")
                 Pick(f.cbLocations, 300)
                 Scan("NOPE1")
                 f.tbShipmentNbr.Text = "ASN-9002"
                 f.btnSubmit.PerformClick()
                 Assert.Equal({"Ship To location field is required.", "Shipping # field is required.", "RTI NOPE1 not found."}, Messages.ToArray())
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
                 ' With no container accepted, Complete stays disabled and no shipment row is
                 ' created.
                 Assert.False(f.miComplete.Enabled)
                 Assert.Empty(Rows("Shipments", "ShipNbr='ASN-9002'"))
                 ' Offline the container is kept in the offline log with what was scanned.
                 SetOffline(True)
                 ' The container box is cleared so that it holds only what the next scans put
                 ' there.
                 f.tbContainerBarcode.Text = ""
                 Scan("PPN-4")
                 Scan("Q3")
                 Scan("OFF1")
                 Assert.Equal(Color.Gold, f.btnSubmit.BackColor)
                 ' The offline line is split on commas. Field 0 is the type, 3 the barcode, 4 the
                 ' part, 9 the quantity, 12 the shipment number and 16 the location.
                 Dim saFields As String() = File.ReadAllText(m_sOfflineLog).Split(","c)
                 Assert.Equal({"SHIPADD", "OFF1", "PN4", "3", "ASN-9002", "300"}, {saFields(0), saFields(3), saFields(4), saFields(9), saFields(12), saFields(16)})
             End Sub)
    End Sub

    <Fact>
    Public Sub Open_shipment_shows_its_header_and_takes_more_containers()
        OnUi(Sub()
                 Login()
                 NewRTIs(2, "OS1")
                 OpenForm(Of frmWorkbook)().miShipASNScannerOpen.PerformClick()
                 Dim list As frmPastShip = OpenForm(Of frmPastShip)()
                 For Each i As ListViewItem In list.ListView1.Items
                     ' Only the row for shipment 7001 is selected before Open.
                     i.Selected = (i.Text = "7001")
                 Next
                 list.miOpen.PerformClick()
                 Pump(200)
                 Dim f As frmShip = OpenForm(Of frmShip)()
                 Assert.Equal("S# 7001", f.Text)
                 ' Opening shipment 7001 fills its location 300, carrier 1 and number ASN-7001. It
                 ' already has one item, so OS1 makes 2.
                 Assert.Equal(300L, CLng(f.cbLocations.SelectedValue))
                 Assert.Equal(1L, CLng(f.cbCarriers.SelectedValue))
                 Assert.Equal("ASN-7001", f.tbShipmentNbr.Text)
                 f.TabControl1.SelectedIndex = 1
                 Pump(100)
                 Scan("PPN-3")
                 Scan("Q2")
                 Scan("OS1")
                 Assert.Empty(Messages)
                 Assert.Equal(2, f.ListView1.Items.Count)
                 Assert.Single(Rows("ShipmentItems", "ShipmentID=7001 AND Barcode='OS1' AND PartNbr='PN3'"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Shipment_audit_refusals_are_shown()
        OnUi(Sub()
                 Login()
                 Tap(OpenForm(Of frmWorkbook)().pbAuditEnabled)
                 Dim f As frmAuditShip = OpenForm(Of frmAuditShip)()
                 Scan("BOL5003")
                 Scan("NOPE2")
                 ' The first RTI0010 scan is audited and counted, and the second is refused as
                 ' already audited. That last refusal leaves the button Crimson with the counter
                 ' at 1.
                 Scan("RTI0010")
                 Scan("RTI0010")
                 Assert.Equal({"RTI NOPE2 not found.", "RTI RTI0010 was already audited."}, Messages.ToArray())
                 Assert.Equal("1", f.btnCounter.Text)
                 Assert.Equal(Color.Crimson, f.btnSubmit.BackColor)
             End Sub)
    End Sub

End Class
