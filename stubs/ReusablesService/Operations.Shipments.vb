' Stand-in for the ReusablesWS SOAP web service: shipments (open lists, shipping and receiving
' against them, the ASN scanner's container shipments, shipment audits), services, service tickets
' and compliance records.
Partial Public Class Operations

#Region "Shipment helpers"

    Private Function Shipment(id As Long, ByRef strMessage As String) As DataRow
        Dim s As DataRow = Find("Shipments", "ShipmentID", id)
        If s Is Nothing Then strMessage = "Shipment " & id & " not found."
        Return s
    End Function

    Private Function ItemsOf(shipmentId As Long) As List(Of DataRow)
        Return Rows("ShipmentItems").Where(Function(r) CLng(r("ShipmentID")) = shipmentId).ToList()
    End Function

    Private Sub AddException(shipmentId As Long, kind As String, skuId As Long, locationId As Long, barcode As String, text As String)
        Store.AddRow(D.Tables("ShipmentExceptions"), NextId("ShipmentExceptions", "ExceptionID"), shipmentId, kind, skuId,
                     locationId, Store.Stamp(), barcode, text)
    End Sub

    Private Function AddItem(shipmentId As Long, it As Item) As DataRow
        Return Store.AddRow(D.Tables("ShipmentItems"), NextId("ShipmentItems", "ItemID"), shipmentId, it.Barcode, it.SKUID, it.Quantity)
    End Function

    Private Function ShipmentText(s As DataRow, direction As String) As String
        Dim other As Long = CLng(If(direction = "from", s("FromLocationID"), s("ShipToLocationID")))
        Return "S# " & s("ShipmentID") & " " & s("ShipNbr") & " " & direction & " " & LocationName(other)
    End Function

#End Region

#Region "Shipment lists and details"

    ''' <summary>Shipped shipments bound for this location.</summary>
    Public Function InboundShipmentList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable = IdList("InboundShipments", "ShipmentID", "Shipment")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each s As DataRow In Rows("Shipments").Where(Function(r) CStr(r("Status")) = "Shipped" AndAlso CLng(r("ShipToLocationID")) = lngLocationID)
            Store.AddRow(dt, s("ShipmentID"), ShipmentText(s, "from"))
        Next
        Return dt
    End Function

    ''' <summary>Open planned shipments from this location to the ship-to location.</summary>
    Public Function ShipmentOpenList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipToLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable = IdList("OpenShipments", "ShipmentID", "Shipment")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each s As DataRow In Rows("Shipments").Where(Function(r) CStr(r("Kind")) = "ORDER" AndAlso CStr(r("Status")) = "Open" AndAlso
                                                             CLng(r("FromLocationID")) = lngLocationID AndAlso CLng(r("ShipToLocationID")) = lngShipToLocationID)
            Store.AddRow(dt, s("ShipmentID"), ShipmentText(s, "to"))
        Next
        Return dt
    End Function

    ''' <summary>The ship-to of an open planned shipment from this location (one row), else no row.</summary>
    Public Function ShipToLocationByShipmentID(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable = Store.NewTable("ShipTo: ShipToLocationID:L, Name, ShipmentID:L")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim s As DataRow = Find("Shipments", "ShipmentID", lngShipmentID)
        If s IsNot Nothing AndAlso CStr(s("Kind")) = "ORDER" AndAlso CStr(s("Status")) = "Open" AndAlso CLng(s("FromLocationID")) = lngLocationID Then
            Store.AddRow(dt, s("ShipToLocationID"), LocationName(CLng(s("ShipToLocationID"))), s("ShipmentID"))
        End If
        Return dt
    End Function

    ''' <summary>The header, by position: 0 size, 1 trailer, 2 ship method, 3 freight terms, 4 driver,
    ''' 5 dock door, 6 carrier, 7 ship-to, ..., 16 reference, 17 stop #, 18 pick-up location, 19 type.</summary>
    Public Function ShipmentTrailerInfo(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable = Store.NewTable("ShipmentTrailerInfo: SizeID:L, Trailer, ShipMethodID:L, FreightTermID:L, Driver, DockDoorID:L, CarrierID:L, ShipToLocationID:L, ShipmentID:L, ShipNbr, FromLocationID:L, Status, LadingNbr, ProNumber, SealNumber, Weight:F, Reference, StopNumber, PickUpLocationID:L, ShipmentTypeID:L")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return dt
        Store.AddRow(dt, dt.Columns.Cast(Of DataColumn)().Select(Function(c) s(c.ColumnName)).ToArray())
        Return dt
    End Function

    ''' <summary>Per SKU: 0 SKU ID, 1 code, 2 description, 3 requested, 4 scanned (shipped while open,
    ''' received afterwards).</summary>
    Public Function ShipmentSKUList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable = Store.NewTable("ShipmentSKUs: SKUID:L, Code, Description, Requested:L, Scanned:L")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return dt
        Dim open As Boolean = CStr(s("Status")) = "Open"
        Dim items = ItemsOf(lngShipmentID)
        Dim lines = Rows("ShipmentLines").Where(Function(r) CLng(r("ShipmentID")) = lngShipmentID).ToList()
        Dim skus = lines.Select(Function(r) CLng(r("SKUID"))).Union(items.Select(Function(r) CLng(r("SKUID")))).ToList()
        For Each id As Long In skus
            Dim sku As DataRow = Find("SKUs", "SKUID", id)
            Dim requested As Long = lines.Where(Function(r) CLng(r("SKUID")) = id).Sum(Function(r) CLng(r("Requested")))
            Dim scanned As Long = items.Where(Function(r) CLng(r("SKUID")) = id AndAlso (open OrElse CBool(r("Received")))).Sum(Function(r) CLng(r("Quantity")))
            Store.AddRow(dt, id, sku?("Code"), sku?("Description"), requested, scanned)
        Next
        Return dt
    End Function

    ''' <summary>Ship and receive exceptions: 0 ID, ..., 5 RTI, 6 error.</summary>
    Public Function ScannerShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable = Store.NewTable("ShipmentExceptions: ExceptionID:L, ShipmentID:L, SKUID:L, LocationID:L, CreatedDate, Barcode, Error")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each e As DataRow In Rows("ShipmentExceptions").Where(Function(r) CLng(r("ShipmentID")) = lngShipmentID AndAlso CStr(r("Kind")) <> "AUDIT")
            Store.AddRow(dt, e("ExceptionID"), e("ShipmentID"), e("SKUID"), e("LocationID"), e("CreatedDate"), e("Barcode"), e("Error"))
        Next
        Return dt
    End Function

#End Region

#Region "Ship and receive against a shipment"

    ''' <summary>
    ''' Ships one RTI (or quantity) on an open planned shipment. A SKU not on the shipment, more
    ''' than requested, or a flagged RTI is refused unless bolOverride, which records an exception.
    ''' Shipment 0 ships to lngToLocationID with no shipment.
    ''' </summary>
    Public Function ShipRTINoTrailerScanner(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal bolOverride As Boolean, ByVal lngShipMethodID As Long, ByVal strTransDate As String, ByVal lngShipmentTypeID As Long, ByVal strTenderNumber As String, ByVal lngPickupLocationID As Integer, ByVal strStopNumber As String) As DataTable
        Dim dt As DataTable = Store.NewTable("ShipRTI: ShipmentID:L, Barcode, SKUID:L, Quantity:L, ShipToLocationID:L")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim s As DataRow = Nothing
        Dim destination As Long = lngToLocationID
        If lngShipmentID <> 0 Then
            s = Shipment(lngShipmentID, strMessage)
            If s Is Nothing Then Return dt
            If CStr(s("Status")) <> "Open" Then
                strMessage = "Shipment " & lngShipmentID & " is not open."
                Return dt
            End If
            If CLng(s("FromLocationID")) <> lngLocationID Then
                strMessage = "Shipment " & lngShipmentID & " does not ship from " & LocationName(lngLocationID) & "."
                Return dt
            End If
            destination = CLng(s("ShipToLocationID"))
        ElseIf destination = 0 OrElse UnknownLocation(destination, "Ship-to location", strMessage) Then
            If strMessage = "" Then strMessage = "Ship-to location is required."
            Return dt
        End If

        Dim it As Item = Resolve(strRTI, lngSKUID, lngQuantity, strMessage)
        If it Is Nothing Then Return dt
        If s IsNot Nothing AndAlso it.Rti IsNot Nothing AndAlso ItemsOf(lngShipmentID).Any(Function(r) Same(r("Barcode"), it.Barcode)) Then
            strMessage = "RTI " & it.Barcode & " is already on shipment " & lngShipmentID & "."
            Return dt
        End If
        If ShipRefused(it, lngLocationID, bolOverride, strMessage) Then Return dt

        Dim problems As New List(Of String)
        If it.Row IsNot Nothing AndAlso CBool(it.Row("Flagged")) Then problems.Add(it.Barcode & " is flagged (" & FlagText(it.Row) & ")")
        If s IsNot Nothing Then
            Dim line As DataRow = Rows("ShipmentLines").FirstOrDefault(Function(r) CLng(r("ShipmentID")) = lngShipmentID AndAlso CLng(r("SKUID")) = it.SKUID)
            Dim shipped As Long = ItemsOf(lngShipmentID).Where(Function(r) CLng(r("SKUID")) = it.SKUID).Sum(Function(r) CLng(r("Quantity")))
            If line Is Nothing Then
                problems.Add("SKU " & SkuText(it.SKUID) & " is not on shipment " & lngShipmentID)
            ElseIf shipped + it.Quantity > CLng(line("Requested")) Then
                problems.Add("Shipment " & lngShipmentID & " requests only " & line("Requested") & " of " & SkuText(it.SKUID))
            End If
            If problems.Count > 0 AndAlso Not bolOverride Then
                ' No closing period: frmShip3 adds ". Do you acknowledge ..." to this text.
                strMessage = String.Join(". ", problems)
                Return dt
            End If
            For Each p As String In problems
                AddException(lngShipmentID, "SHIP", it.SKUID, lngLocationID, it.Barcode, p)
            Next
            If lngDockDoorID <> 0 Then s("DockDoorID") = lngDockDoorID
            If lngCarrierID <> 0 Then s("CarrierID") = lngCarrierID
            If lngFreightTermID <> 0 Then s("FreightTermID") = lngFreightTermID
            If lngShipMethodID <> 0 Then s("ShipMethodID") = lngShipMethodID
            If lngShipmentTypeID <> 0 Then s("ShipmentTypeID") = lngShipmentTypeID
            If lngPickupLocationID <> 0 Then s("PickUpLocationID") = lngPickupLocationID
            If Not String.IsNullOrEmpty(strTrailer) Then s("Trailer") = strTrailer
            If Not String.IsNullOrEmpty(strDriver) Then s("Driver") = strDriver
            If Not String.IsNullOrEmpty(strTenderNumber) Then s("Reference") = strTenderNumber
            If Not String.IsNullOrEmpty(strStopNumber) Then s("StopNumber") = strStopNumber
            AddItem(lngShipmentID, it)
        End If

        Dim tx As DataRow = ShipItem(it, lngLocationID, destination, lngDeviceID, strUserName, If(s Is Nothing, "SHIP", "SHIPSHIPMENT"))
        tx("ShipmentID") = lngShipmentID : tx("DockDoorID") = lngDockDoorID : tx("CarrierID") = lngCarrierID : tx("Trailer") = If(strTrailer, "")
        Store.AddRow(dt, lngShipmentID, it.Barcode, it.SKUID, it.Quantity, destination)
        Return dt
    End Function

    ''' <summary>
    ''' Receives one RTI (or quantity) of a shipped shipment bound for this location. An RTI not on
    ''' the shipment is received with a warning and an exception. The shipment is Received once
    ''' every item on it has come in.
    ''' </summary>
    Public Sub ReceiveRTI(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal lngToLocationID As Long, ByVal lngDockDoorID As Long, ByVal lngSizeID As Long, ByVal lngCarrierID As Long, ByVal lngShipmentMethodID As Long, ByVal lngFreightTermID As Long, ByVal strTrailer As String, ByVal strDriver As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        strFlagMessage = ""
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return
        If CStr(s("Status")) = "Open" Then
            strMessage = "Shipment " & lngShipmentID & " has not been shipped yet."
            Return
        ElseIf CStr(s("Status")) = "Received" Then
            strMessage = "Shipment " & lngShipmentID & " has already been received."
            Return
        ElseIf CLng(s("ShipToLocationID")) <> lngLocationID Then
            strMessage = "Shipment " & lngShipmentID & " is bound for " & LocationName(CLng(s("ShipToLocationID"))) & "."
            Return
        End If
        Dim it As Item = Resolve(strRTI, lngSKUID, lngQuantity, strMessage)
        If it Is Nothing OrElse Scrapped(it, strMessage) Then Return
        Dim items = ItemsOf(lngShipmentID)
        Dim onIt As DataRow = items.FirstOrDefault(Function(r) Not CBool(r("Received")) AndAlso Same(r("Barcode"), it.Barcode) AndAlso (it.Barcode <> "" OrElse CLng(r("SKUID")) = it.SKUID))
        If onIt Is Nothing AndAlso it.Rti IsNot Nothing AndAlso items.Any(Function(r) Same(r("Barcode"), it.Barcode)) Then
            strMessage = "RTI " & it.Barcode & " was already received on shipment " & lngShipmentID & "."
            Return
        End If

        Dim tx As DataRow = ReceiveItem(it, lngLocationID, CLng(s("FromLocationID")), lngDeviceID, strUserName, "RECEIVESHIPMENT", strFlagMessage)
        tx("ShipmentID") = lngShipmentID : tx("DockDoorID") = lngDockDoorID : tx("CarrierID") = lngCarrierID : tx("Trailer") = If(strTrailer, "")
        If onIt IsNot Nothing Then
            onIt("Received") = True
        Else
            Dim warning As String = it.Barcode & " is not on shipment " & lngShipmentID & "."
            AddException(lngShipmentID, "RECEIVE", it.SKUID, lngLocationID, it.Barcode, "Not on shipment")
            strFlagMessage = Trim(strFlagMessage & " " & warning)
        End If
        If items.All(Function(r) CBool(r("Received"))) Then s("Status") = "Received"
    End Sub

    ''' <summary>Closes an open shipment; the ASN scanner's containers leave now.</summary>
    Public Sub ShipmentComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strProNumber As String, ByVal strSealNumber As String, ByVal dblWeight As Decimal, ByVal strRouteID As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return
        Dim items = ItemsOf(lngShipmentID)
        If CStr(s("Status")) <> "Open" Then
            strMessage = "Shipment " & lngShipmentID & " is not open."
            Return
        ElseIf items.Count = 0 Then
            strMessage = "Shipment " & lngShipmentID & " has nothing on it."
            Return
        End If
        If CStr(s("Kind")) = "ASN" Then
            For Each r As DataRow In items
                Dim it As New Item With {.Rti = Find("RTIs", "Barcode", r("Barcode")), .Barcode = CStr(r("Barcode")), .SKUID = CLng(r("SKUID")), .Quantity = CLng(r("Quantity"))}
                ShipItem(it, CLng(s("FromLocationID")), CLng(s("ShipToLocationID")), lngDeviceID, strUsername, "SHIPADD")("ShipmentID") = lngShipmentID
            Next
        End If
        s("Status") = "Shipped"
        s("ProNumber") = If(strProNumber, "") : s("SealNumber") = If(strSealNumber, "") : s("RouteID") = If(strRouteID, "")
        If dblWeight > 0 Then s("Weight") = dblWeight
        Log("SHIPMENTCOMPLETE", "", 0, items.Count, lngScanLocationID, CLng(s("ShipToLocationID")), lngDeviceID, strUsername)("ShipmentID") = lngShipmentID
    End Sub

#End Region

#Region "ASN scanner shipments"

    ''' <summary>
    ''' Adds a container to the ASN scanner's shipment; shipment 0 starts a new one. The header
    ''' fields are taken from every call. Returns the shipment's ID in "ShippingID".
    ''' </summary>
    Public Function ShipmentAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngShipToID As Long, ByVal strPartNumber As String, ByVal strPONumber As String, ByVal strTriggerNumber As String, ByVal lngPartQty As Long, ByVal strQtyUM As String, ByVal lngCarrierID As Long, ByVal lngDockID As Long, ByVal strTrailer As String, ByVal strTrackingNumber As String, ByVal strPackingListNumber As String, ByVal strBOLNumber As String, ByVal strFreightNumber As String, ByVal dblWeight As Double, ByVal strWeightUM As String, ByVal lngDeviceID As Long, ByVal strShipmentNbr As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = Store.NewTable("Shipment: ShippingID:L, ItemID:L, Items:L")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim s As DataRow = Nothing
        If lngShipmentID <> 0 Then
            s = Shipment(lngShipmentID, strMessage)
            If s Is Nothing Then Return dt
            If CStr(s("Status")) <> "Open" Then
                strMessage = "Shipment " & lngShipmentID & " is not open."
                Return dt
            End If
        ElseIf lngShipToID = 0 OrElse UnknownLocation(lngShipToID, "Ship-to location", strMessage) Then
            If strMessage = "" Then strMessage = "Ship-to location is required."
            Return dt
        End If
        Dim rti As DataRow = Find("RTIs", "Barcode", strBarcode)
        If rti Is Nothing Then
            strMessage = "RTI " & strBarcode & " not found."
            Return dt
        End If
        Dim it As New Item With {.Rti = rti, .Barcode = CStr(rti("Barcode")), .SKUID = CLng(rti("SKUID")), .Quantity = 1}
        If ShipRefused(it, lngScanLocationID, False, strMessage) Then Return dt
        Dim other As DataRow = Rows("ShipmentItems").FirstOrDefault(Function(r) Same(r("Barcode"), it.Barcode) AndAlso
                                   Rows("Shipments").Any(Function(x) x("ShipmentID").Equals(r("ShipmentID")) AndAlso CStr(x("Status")) = "Open"))
        If other IsNot Nothing Then
            strMessage = "RTI " & it.Barcode & " is already on open shipment " & other("ShipmentID") & "."
            Return dt
        End If

        If s Is Nothing Then
            s = Store.AddRow(D.Tables("Shipments"), NextId("Shipments", "ShipmentID"), "ASN", "Open", lngScanLocationID, lngShipToID)
            s("CreatedDate") = Store.Stamp()
        End If
        If lngShipToID <> 0 Then s("ShipToLocationID") = lngShipToID
        s("CarrierID") = lngCarrierID : s("DockDoorID") = lngDockID : s("Trailer") = If(strTrailer, "")
        s("TrackingNbr") = If(strTrackingNumber, "") : s("PackList") = If(strPackingListNumber, "")
        s("LadingNbr") = If(strBOLNumber, "") : s("FreightNbr") = If(strFreightNumber, "") : s("Weight") = dblWeight
        s("WeightUM") = If(strWeightUM, "") : s("ShipNbr") = If(strShipmentNbr, "")
        Dim item As DataRow = AddItem(CLng(s("ShipmentID")), it)
        item("PartNbr") = If(strPartNumber, "") : item("PONbr") = If(strPONumber, "") : item("TriggerNbr") = If(strTriggerNumber, "")
        item("QtyUM") = If(strQtyUM, "") : item("PartQty") = lngPartQty
        Log("SHIPADD", it.Barcode, it.SKUID, 1, lngScanLocationID, CLng(s("ShipToLocationID")), lngDeviceID, strUsername)("ShipmentID") = s("ShipmentID")
        Store.AddRow(dt, s("ShipmentID"), item("ItemID"), ItemsOf(CLng(s("ShipmentID"))).Count)
        Return dt
    End Function

    ''' <summary>The items, with the header repeated on each: 0 ID, 1 RTI, 2 SKU, 3 part qty, 4 part #,
    ''' then by name ShipToID, CarrierID, Dock, WeightUM, ShipNbr, Trailer, PackList, FreightNbr,
    ''' LadingNbr, TrackingNbr, Weight.</summary>
    Public Function getShipmentDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = Store.NewTable("ShipmentDetail: ItemID:L, RTI, SKU, Qty:L, PartNbr, PONbr, ShippingID:L, ShipToID:L, CarrierID:L, Dock, WeightUM, ShipNbr, Trailer, PackList, FreightNbr, LadingNbr, TrackingNbr, Weight:F, TriggerNbr, QtyUM")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return dt
        Dim dock As DataRow = Find("DockDoors", "DockDoorID", s("DockDoorID"))
        For Each r As DataRow In ItemsOf(lngShipmentID)
            Store.AddRow(dt, r("ItemID"), r("Barcode"), Find("SKUs", "SKUID", r("SKUID"))?("Code"), r("PartQty"), r("PartNbr"), r("PONbr"),
                         s("ShipmentID"), s("ShipToLocationID"), s("CarrierID"), dock?("Name"), s("WeightUM"), s("ShipNbr"), s("Trailer"),
                         s("PackList"), s("FreightNbr"), s("LadingNbr"), s("TrackingNbr"), s("Weight"), r("TriggerNbr"), r("QtyUM"))
        Next
        Return dt
    End Function

    ''' <summary>The location's open ASN scanner shipments: ShippingID, then a text to pick from.</summary>
    Public Function getOpenShipments(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = Store.NewTable("OpenShipments: ShippingID:L, Shipment, ShipNbr, ShipToID:L, ShipTo, Items:L, CreatedDate")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each s As DataRow In Rows("Shipments").Where(Function(r) CStr(r("Kind")) = "ASN" AndAlso CStr(r("Status")) = "Open" AndAlso CLng(r("FromLocationID")) = lngScanLocationID)
            Dim n As Integer = ItemsOf(CLng(s("ShipmentID"))).Count
            Store.AddRow(dt, s("ShipmentID"), ShipmentText(s, "to") & " (" & n & ")", s("ShipNbr"), s("ShipToLocationID"),
                         LocationName(CLng(s("ShipToLocationID"))), n, s("CreatedDate"))
        Next
        Return dt
    End Function

#End Region

#Region "Shipment audit"

    ''' <summary>Per SKU: 0 ID, 1 SKU, 2 qty, 3 audited, 4 audit complete (0/1).</summary>
    Public Function getShipmentAuditSummary(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = Store.NewTable("AuditSummary: SKUID:L, SKU, Qty:L, Audited:L, AuditComplete:I")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return dt
        For Each g In ItemsOf(lngShipmentID).GroupBy(Function(r) CLng(r("SKUID")))
            Store.AddRow(dt, g.Key, SkuText(g.Key), g.Sum(Function(r) CLng(r("Quantity"))),
                         CLng(g.Count(Function(r) CInt(r("Audited")) = 1)), s("AuditComplete"))
        Next
        Return dt
    End Function

    ''' <summary>Per item: 0 ID, 1 SKU, 2 RTI, 3 audited (0/1).</summary>
    Public Function getShipmentAuditDetail(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = Store.NewTable("AuditDetail: ItemID:L, SKU, RTI, Audited:I")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        If Shipment(lngShipmentID, strMessage) Is Nothing Then Return dt
        For Each r As DataRow In ItemsOf(lngShipmentID)
            Store.AddRow(dt, r("ItemID"), SkuText(CLng(r("SKUID"))), r("Barcode"), r("Audited"))
        Next
        Return dt
    End Function

    ''' <summary>RTIs scanned in the audit that are not on the shipment: 0 ID, 1 SKU, 2 RTI.</summary>
    Public Function getShipmentAuditException(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = Store.NewTable("AuditExceptions: ExceptionID:L, SKU, RTI, Error")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        If Shipment(lngShipmentID, strMessage) Is Nothing Then Return dt
        For Each e As DataRow In Rows("ShipmentExceptions").Where(Function(r) CLng(r("ShipmentID")) = lngShipmentID AndAlso CStr(r("Kind")) = "AUDIT")
            Store.AddRow(dt, e("ExceptionID"), SkuText(CLng(e("SKUID"))), e("Barcode"), e("Error"))
        Next
        Return dt
    End Function

    ''' <summary>Marks an RTI of the shipment audited; a known RTI not on it becomes an exception.</summary>
    Public Sub ShipmentAuditAddBarcode(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return
        If CInt(s("AuditComplete")) = 1 Then
            strMessage = "The audit of shipment " & lngShipmentID & " is already complete."
            Return
        End If
        Dim item As DataRow = ItemsOf(lngShipmentID).FirstOrDefault(Function(r) Same(r("Barcode"), strBarcode))
        If item IsNot Nothing Then
            If CInt(item("Audited")) = 1 Then
                strMessage = "RTI " & strBarcode & " was already audited."
                Return
            End If
            item("Audited") = 1
        Else
            Dim r As DataRow = If(Find("RTIs", "Barcode", strBarcode), Find("NSLabels", "Barcode", strBarcode))
            If r Is Nothing Then
                strMessage = "RTI " & strBarcode & " not found."
                Return
            End If
            If Rows("ShipmentExceptions").Any(Function(e) CLng(e("ShipmentID")) = lngShipmentID AndAlso CStr(e("Kind")) = "AUDIT" AndAlso Same(e("Barcode"), strBarcode)) Then
                strMessage = "RTI " & strBarcode & " is already listed as an exception."
                Return
            End If
            AddException(lngShipmentID, "AUDIT", CLng(r("SKUID")), lngScanLocationID, CStr(r("Barcode")), "Not on shipment")
        End If
        Log("AUDITSHIP", strBarcode, 0, 0, lngScanLocationID, 0, lngDeviceID, strUsername)("ShipmentID") = lngShipmentID
    End Sub

    Public Sub ShipmentAuditComplete(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim s As DataRow = Shipment(lngShipmentID, strMessage)
        If s Is Nothing Then Return
        If CInt(s("AuditComplete")) = 1 Then
            strMessage = "The audit of shipment " & lngShipmentID & " is already complete."
            Return
        End If
        s("AuditComplete") = 1
        Log("AUDITSHIPCOMPLETE", "", 0, 0, lngScanLocationID, 0, lngDeviceID, strUsername)("ShipmentID") = lngShipmentID
    End Sub

#End Region

#Region "Services and tickets"

    Public Function POServiceListByCategory(ByVal strAccessCode As String, ByVal intPOCategoryID As Integer, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As DataTable
        Dim dt As DataTable = IdList("Services", "ServiceID", "Name")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("Services").Where(Function(x) CLng(x("CategoryID")) = intPOCategoryID)
            Store.AddRow(dt, r("ServiceID"), r("Name"))
        Next
        Return dt
    End Function

    ''' <summary>One row: 0 bulk, 1 time, 2 cost, 3 occurrences, 4 ticket #, 5 creates a ticket.</summary>
    Public Function ServiceSettings(ByVal strAccessCode As String, ByVal lngServiceID As Long, ByVal lngPreferredLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As DataTable
        Dim dt As DataTable = Store.NewTable("ServiceSettings: Bulk:B, Time:B, Cost:B, Occurrences:B, TicketNbr:B, CreateTicket:B")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim r As DataRow = Find("Services", "ServiceID", lngServiceID)
        If r Is Nothing Then
            strMessage = "Service " & lngServiceID & " not found."
            Return dt
        End If
        Store.AddRow(dt, r("Bulk"), r("Time"), r("Cost"), r("Occurrences"), r("TicketNbr"), r("CreateTicket"))
        Return dt
    End Function

    Private Function OpenTicket(id As Long, ByRef strMessage As String) As DataRow
        Dim t As DataRow = Find("Tickets", "TicketID", id)
        If t Is Nothing Then
            strMessage = "Ticket # " & id & " not found."
        ElseIf CStr(t("Status")) <> "Open" Then
            strMessage = "Ticket # " & id & " is closed."
        Else
            Return t
        End If
        Return Nothing
    End Function

    Private Sub AddToTicket(ticketId As Long, barcode As String, user As String)
        Store.AddRow(D.Tables("TicketRTIs"), ticketId, barcode, If(user, ""), Store.Stamp())
    End Sub

    ''' <summary>
    ''' Records a service on an RTI (or, for a bulk service, on a SKU). A ticket-number service adds
    ''' the RTI to that open ticket; a ticket-creating service opens a new ticket, whose number comes
    ''' back in strTicket.
    ''' </summary>
    Public Sub ServiceRTINoPO(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngServiceID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngTimeValue As Long, ByVal decCostValue As Decimal, ByVal lngOccurrencesValue As Long, ByVal lngRepairTicket As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByRef strTicket As String)
        strTicket = ""
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim svc As DataRow = Find("Services", "ServiceID", lngServiceID)
        If svc Is Nothing Then
            strMessage = "Service " & lngServiceID & " not found."
            Return
        End If
        Dim rti As DataRow = Nothing
        Dim skuId As Long = lngSKUID
        If CBool(svc("Bulk")) Then
            If Find("SKUs", "SKUID", lngSKUID) Is Nothing Then
                strMessage = "SKU " & lngSKUID & " not found."
                Return
            End If
        Else
            rti = Find("RTIs", "Barcode", strRTI)
            If rti Is Nothing Then
                strMessage = "RTI " & strRTI & " not found."
                Return
            End If
            skuId = CLng(rti("SKUID"))
        End If
        Dim barcode As String = If(rti Is Nothing, "", CStr(rti("Barcode")))
        Dim ticketId As Long = 0
        If CBool(svc("TicketNbr")) Then
            If OpenTicket(lngRepairTicket, strMessage) Is Nothing Then Return
            ticketId = lngRepairTicket
            If barcode <> "" AndAlso Not Rows("TicketRTIs").Any(Function(r) CLng(r("TicketID")) = ticketId AndAlso Same(r("Barcode"), barcode)) Then AddToTicket(ticketId, barcode, strUserName)
        ElseIf CBool(svc("CreateTicket")) Then
            ticketId = NextId("Tickets", "TicketID")
            Store.AddRow(D.Tables("Tickets"), ticketId, lngLocationID, "Open", svc("Name") & " " & barcode, "Normal", If(strUserName, ""), Store.Stamp(), If(strNotes, ""))
            If barcode <> "" Then AddToTicket(ticketId, barcode, strUserName)
            strTicket = ticketId.ToString()
        End If
        Store.AddRow(D.Tables("ServiceRecords"), NextId("ServiceRecords", "RecordID"), lngServiceID, barcode, skuId, lngQuantity, lngTimeValue,
                     decCostValue, lngOccurrencesValue, ticketId, If(strNotes, ""), lngLocationID, lngDeviceID, If(strUserName, ""), Store.Stamp())
        If rti IsNot Nothing Then SetActivity(rti, "Service: " & svc("Name"))
        Log("SERVICE", barcode, skuId, lngQuantity, lngLocationID, 0, lngDeviceID, strUserName)("Reference") = svc("Name")
    End Sub

    ''' <summary>One row of 11 values for the ticket (its number may carry a "TKT" prefix); none if unknown.</summary>
    Public Function TicketSTatus(ByVal strAccessCode As String, ByVal strTicket As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = Store.NewTable("Ticket: TicketID:L, Status, Description, Location, Priority, CreatedBy, CreatedDate, RTIs:L, LastRTI, Services:L, Notes")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim digits As String = New String(If(strTicket, "").Where(Function(c) Char.IsDigit(c)).ToArray())
        Dim id As Long
        If Not Long.TryParse(digits, id) Then Return dt
        Dim t As DataRow = Find("Tickets", "TicketID", id)
        If t Is Nothing Then Return dt
        Dim rtis = Rows("TicketRTIs").Where(Function(r) CLng(r("TicketID")) = id).ToList()
        Store.AddRow(dt, t("TicketID"), t("Status"), t("Description"), LocationName(CLng(t("LocationID"))), t("Priority"), t("CreatedBy"),
                     t("CreatedDate"), CLng(rtis.Count), If(rtis.Count = 0, "", rtis.Last()("Barcode")),
                     CLng(Rows("ServiceRecords").Count(Function(r) CLng(r("TicketID")) = id)), t("Notes"))
        Return dt
    End Function

    Public Sub TicketSaveRTI(ByVal strAccessCode As String, ByVal lngTicketID As Long, ByVal strRTI As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        If OpenTicket(lngTicketID, strMessage) Is Nothing Then Return
        Dim rti As DataRow = Find("RTIs", "Barcode", strRTI)
        If rti Is Nothing Then
            strMessage = "RTI " & strRTI & " not found."
        ElseIf Rows("TicketRTIs").Any(Function(r) CLng(r("TicketID")) = lngTicketID AndAlso Same(r("Barcode"), strRTI)) Then
            strMessage = "RTI " & strRTI & " is already on ticket # " & lngTicketID & "."
        Else
            AddToTicket(lngTicketID, CStr(rti("Barcode")), strUsername)
            SetActivity(rti, "Added to ticket # " & lngTicketID)
            Log("SERVICETICKET", CStr(rti("Barcode")), CLng(rti("SKUID")), 0, 0, 0, lngDeviceID, strUsername)("Reference") = lngTicketID.ToString()
        End If
    End Sub

#End Region

#Region "Compliance"

    ''' <summary>Records a compliance observation on an RTI, a non-serialized label or a SKU code.</summary>
    Public Sub ComplianceRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal strPercentFull As String, ByVal strPONumber As String, ByVal lngSKUID As Long, ByVal strComments As String, ByVal strLength As String, ByVal strWidth As String, ByVal strHeight As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngIssueID As Long, ByVal dblWeight As Double, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim known As DataRow = If(Find("RTIs", "Barcode", strBarcode), If(Find("NSLabels", "Barcode", strBarcode), Find("SKUs", "Code", strBarcode)))
        If String.IsNullOrEmpty(strBarcode) Then
            strMessage = "RTI # or non-barcode is required."
        ElseIf known Is Nothing Then
            strMessage = "Barcode " & strBarcode & " not found."
        ElseIf lngIssueID <> 0 AndAlso Find("ComplianceIssues", "IssueID", lngIssueID) Is Nothing Then
            strMessage = "Issue " & lngIssueID & " not found."
        Else
            Dim skuId As Long = If(lngSKUID <> 0, lngSKUID, CLng(known("SKUID")))
            Store.AddRow(D.Tables("ComplianceRecords"), NextId("ComplianceRecords", "RecordID"), strBarcode, If(strPartNumber, ""), lngQuantity,
                         If(strPercentFull, ""), If(strPONumber, ""), skuId, If(strComments, ""), If(strLength, ""), If(strWidth, ""),
                         If(strHeight, ""), lngIssueID, dblWeight, lngLocationID, lngDeviceID, If(strUsername, ""), Store.Stamp())
            Log("COMPLIANCE", strBarcode, skuId, lngQuantity, lngLocationID, 0, lngDeviceID, strUsername)
        End If
    End Sub

#End Region

End Class
