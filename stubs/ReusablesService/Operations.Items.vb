' Stand-in for the ReusablesWS SOAP web service: the RTI operations (status, receive, ship by
' location or ASN, commission, flag, change, associate, audit). Each changes the data so that a
' later CheckStatus or list shows it; a refusal leaves the data as it was and says why in strMessage.
Partial Public Class Operations

#Region "Item helpers"

    ''' <summary>What a scan stands for: a serialized RTI, a non-serialized label, or a SKU quantity.</summary>
    Private Class Item
        ''' <summary>
        ''' Set only when the scan matched the RTIs table; the helpers below test this field to tell
        ''' a serialized RTI, which moves as one row, from counted stock, which moves through
        ''' Inventory.
        ''' </summary>
        Public Rti As DataRow
        ''' <summary>
        ''' Set only for a match in NSLabels. When Rti and Label are both Nothing, the item is a
        ''' bare SKU and quantity with no row of its own.
        ''' </summary>
        Public Label As DataRow
        ''' <summary>
        ''' For a bare SKU item this is the trimmed scanned code, which may be "", because no row
        ''' holds a barcode for it.
        ''' </summary>
        Public Barcode As String
        Public SKUID As Long
        ''' <summary>
        ''' Always 1 for an RTI. For a label or bare SKU it is the quantity entered, which Resolve
        ''' has already required to be above 0.
        ''' </summary>
        Public Quantity As Long

        ''' <summary>
        ''' The row that carries Flagged and FlagTypeID: the RTI, else the label, else Nothing for a
        ''' bare SKU, which then skips every flag check.
        ''' </summary>
        Public ReadOnly Property Row As DataRow
            Get
                Return If(Rti, Label)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A known RTI; else a non-serialized label (with the quantity entered); else, with no such
    ''' barcode, a non-serialized SKU and quantity. Nothing, with the refusal, otherwise.
    ''' </summary>
    Private Function Resolve(strRTI As String, lngSKUID As Long, lngQuantity As Long, ByRef strMessage As String) As Item
        ' A Nothing barcode is treated as blank, so callers may pass Nothing.
        Dim code As String = If(strRTI, "").Trim()
        If code <> "" Then
            Dim r As DataRow = Find("RTIs", "Barcode", code)
            ' RTIs are searched before NSLabels. CommissionRTI and ChangeRTI keep a barcode out of
            ' both tables, so at most one of them can match.
            If r IsNot Nothing Then Return New Item With {.Rti = r, .Barcode = CStr(r("Barcode")), .SKUID = CLng(r("SKUID")), .Quantity = 1}
            Dim l As DataRow = Find("NSLabels", "Barcode", code)
            If l IsNot Nothing Then
                ' A label matched but no quantity came with it. This refuses at once instead of
                ' falling back to the SKU path.
                If lngQuantity <= 0 Then
                    strMessage = "Enter the quantity for non-serialized label " & code & "."
                    Return Nothing
                End If
                Return New Item With {.Label = l, .Barcode = CStr(l("Barcode")), .SKUID = CLng(l("SKUID")), .Quantity = lngQuantity}
            End If
        End If
        ' Reached with a blank code, or with a code found in neither table. For example, code "X9"
        ' with SKU 7 and quantity 5 becomes a bare item of 5 of SKU 7, with Barcode "X9", as long
        ' as SKU 7 exists and is not serialized.
        If lngSKUID <> 0 AndAlso lngQuantity > 0 Then
            Dim s As DataRow = Find("SKUs", "SKUID", lngSKUID)
            If s IsNot Nothing AndAlso Not CBool(s("Serialized")) Then Return New Item With {.Barcode = code, .SKUID = lngSKUID, .Quantity = lngQuantity}
        End If
        ' Every failed path lands here. For example, a blank code with a serialized SKU still gets
        ' "RTI # is required."
        strMessage = If(code = "", "RTI # is required.", "RTI " & code & " not found.")
        Return Nothing
    End Function

    ''' <summary>
    ''' Adds delta to the one Inventory row for this location and SKU. Receiving passes a positive
    ''' delta and shipping a negative one.
    ''' </summary>
    Private Sub AdjustInventory(locationId As Long, skuId As Long, delta As Long)
        Dim r As DataRow = Rows("Inventory").FirstOrDefault(Function(x) CLng(x("LocationID")) = locationId AndAlso CLng(x("SKUID")) = skuId)
        ' The first movement of a SKU at a location creates its row at 0. Receiving 5 there then
        ' leaves 5.
        If r Is Nothing Then r = Store.AddRow(D.Tables("Inventory"), locationId, skuId, 0L)
        r("Quantity") = CLng(r("Quantity")) + delta
    End Sub

    ''' <summary>
    ''' Only serialized RTIs carry a Status, so labels and bare SKUs are never refused here.
    ''' </summary>
    Private Shared Function Scrapped(it As Item, ByRef strMessage As String) As Boolean
        If it.Rti IsNot Nothing AndAlso CStr(it.Rti("Status")) = "Scrapped" Then
            strMessage = "RTI " & it.Barcode & " is scrapped."
            Return True
        End If
        Return False
    End Function

    ''' <summary>Puts the item at the receiving location; a flagged item gives a warning.</summary>
    Private Function ReceiveItem(it As Item, here As Long, fromLocation As Long, deviceId As Long, user As String,
                                 type As String, ByRef strFlagMessage As String) As DataRow
        ' Any earlier status of the RTI is overwritten with Available, including Shipped, so
        ' receiving is what closes a shipment in transit.
        If it.Rti IsNot Nothing Then
            it.Rti("LocationID") = here
            it.Rti("Status") = "Available"
            SetActivity(it.Rti, "Received at " & LocationName(here))
        Else
            AdjustInventory(here, it.SKUID, it.Quantity)
        End If
        ' The flag only fills strFlagMessage as a warning; the receipt still goes ahead. A bare
        ' SKU has no row, so it is never flagged.
        If it.Row IsNot Nothing AndAlso CBool(it.Row("Flagged")) Then strFlagMessage = it.Barcode & " is flagged: " & FlagText(it.Row) & "."
        ' The log row is returned so each receive variant can add its own columns to it, such as
        ' Reference, Trailer or DockDoorID.
        Return Log(type, it.Barcode, it.SKUID, it.Quantity, here, fromLocation, deviceId, user)
    End Function

    ''' <summary>True, with the refusal, when the item cannot leave this location.</summary>
    Private Function ShipRefused(it As Item, here As Long, override As Boolean, ByRef strMessage As String) As Boolean
        ' Checks run in this order and the first refusal wins: scrapped, in transit, at another
        ' location, flagged.
        If Scrapped(it, strMessage) Then Return True
        If it.Rti IsNot Nothing Then
            ' ShipItem has already set a shipped RTI's LocationID to its destination, which is why
            ' this message names LocationID as the place it is heading to.
            If CStr(it.Rti("Status")) = "Shipped" Then
                strMessage = "RTI " & it.Barcode & " is in transit to " & LocationName(CLng(it.Rti("LocationID"))) & "."
                Return True
            End If
            ' Only RTIs are tied to a location. Labels and bare SKUs are drawn from this
            ' location's Inventory count without a stock check.
            If CLng(it.Rti("LocationID")) <> here Then
                strMessage = "RTI " & it.Barcode & " is at " & LocationName(CLng(it.Rti("LocationID"))) & ", not at " & LocationName(here) & "."
                Return True
            End If
        End If
        ' Every caller in this file passes override False, so a flagged item is never shipped
        ' here.
        If Not override AndAlso it.Row IsNot Nothing AndAlso CBool(it.Row("Flagged")) Then
            strMessage = it.Barcode & " is flagged (" & FlagText(it.Row) & ") and cannot be shipped."
            Return True
        End If
        Return False
    End Function

    ''' <summary>Sends the item on its way to the destination.</summary>
    Private Function ShipItem(it As Item, here As Long, destination As Long, deviceId As Long, user As String, type As String) As DataRow
        If it.Rti IsNot Nothing Then
            ' The RTI takes the destination location at once, with status Shipped. It becomes
            ' Available there only when ReceiveItem runs at that location.
            it.Rti("LocationID") = destination
            it.Rti("Status") = "Shipped"
            SetActivity(it.Rti, "Shipped from " & LocationName(here) & " to " & LocationName(destination))
        Else
            ' Counted stock leaves this location now. The destination's Inventory changes only
            ' when it receives the stock.
            AdjustInventory(here, it.SKUID, -it.Quantity)
        End If
        Return Log(type, it.Barcode, it.SKUID, it.Quantity, here, destination, deviceId, user)
    End Function

    ''' <summary>
    ''' An id of 0 means "none" and passes. Only a nonzero id whose LocationName is "" is refused.
    ''' </summary>
    Private Function UnknownLocation(id As Long, what As String, ByRef strMessage As String) As Boolean
        If id <> 0 AndAlso LocationName(id) = "" Then
            strMessage = what & " " & id & " not found."
            Return True
        End If
        Return False
    End Function

#End Region

#Region "Status"

    ''' <summary>
    ''' One row for a known barcode, by position: 0 SKU, 1-6 location name and address, 7 last
    ''' activity, 8 status, 9 barcode, 10 SKU description, 12 image path, 14 flag. No row for an
    ''' unknown barcode.
    ''' </summary>
    Public Function CheckStatus(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        ' The column order here fixes the positions listed in the summary. Callers read the table
        ' by position, so columns must not be reordered.
        Dim dt As DataTable = Store.NewTable("Status: SKU, LocationName, Address, City, State, Zip, Country, LastActivity, Status, Barcode, Description, HumanReadable, ImagePath, LocationID:L, Flag, SKUID:L, FlagTypeID:L, RelatedItem, Reference")
        ' A refused access code returns the empty table with strMessage set. An unknown barcode
        ' also returns it empty, but leaves strMessage alone, so callers must check the row count.
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        Dim r As DataRow = Find("RTIs", "Barcode", strBarcode)
        ' NSLabels is searched only when no RTI matched, so an RTI always wins for a barcode.
        Dim label As DataRow = If(r Is Nothing, Find("NSLabels", "Barcode", strBarcode), Nothing)
        If r Is Nothing AndAlso label Is Nothing Then Return dt
        Dim src As DataRow = If(r, label)
        Dim sku As DataRow = Find("SKUs", "SKUID", src("SKUID"))
        ' Both RTI and label rows carry flag fields. The Flag column gets "Flag: " in front only
        ' when FlagText is not empty.
        Dim flag As String = FlagText(src)
        If r IsNot Nothing Then
            Dim loc As DataRow = Find("Locations", "LocationID", r("LocationID"))
            ' The ?( lookups put Nothing in the SKU and location cells when those rows are
            ' missing, instead of failing. LastActivity joins the activity text and its date with
            ' a space.
            Store.AddRow(dt, sku?("Code"), loc?("Name"), loc?("Address"), loc?("City"), loc?("State"), loc?("Zip"), loc?("Country"),
                         r("LastActivity") & " " & r("LastActivityDate"), r("Status"), r("Barcode"), sku?("Description"),
                         r("HumanReadable"), r("ImagePath"), r("LocationID"), If(flag = "", "", "Flag: " & flag), r("SKUID"),
                         r("FlagTypeID"), r("RelatedItem"), r("Reference"))
        Else
            ' A label has no location of its own, so its location cells are blank, its Status
            ' reads "Non-serialized label" and its LocationID is 0.
            Store.AddRow(dt, sku?("Code"), "", "", "", "", "", "", "", "Non-serialized label", label("Barcode"), sku?("Description"),
                         "", "", 0L, If(flag = "", "", "Flag: " & flag), label("SKUID"), label("FlagTypeID"), "", "")
        End If
        Return dt
    End Function

#End Region

#Region "Receive"

    ''' <summary>Receive at the device's location; lngToLocationID is the location it came from (0 for none).</summary>
    Public Sub ReceiveRTILocationScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String)
        ' Cleared before any check, so the caller never sees a warning left from an earlier scan,
        ' even when this call is refused.
        strFlagMessage = ""
        If Not Allowed(strAccessCode, strMessage) Then Return
        ' Despite its name, lngToLocationID is the sending location and may be 0. lngLocationID is
        ' where the item is received.
        If UnknownLocation(lngToLocationID, "Location", strMessage) Then Return
        Dim it As Item = Resolve(strRTI, lngSKUID, lngQuantity, strMessage)
        If it Is Nothing OrElse Scrapped(it, strMessage) Then Return
        ' The transaction date the device sends is kept as the log row's Reference.
        ReceiveItem(it, lngLocationID, lngToLocationID, lngDeviceID, strUserName, "RECEIVE", strFlagMessage)("Reference") = If(strTransDate, "")
    End Sub

    ''' <summary>Checks the dock receive's trailer, dock door and carrier.</summary>
    Private Function DockRefused(strTrailer As String, lngDockDoorID As Long, lngCarrierID As Long, here As Long, ByRef strMessage As String) As Boolean
        ' The first failing check sets strMessage and falls through to Return True. Only the Else
        ' branch returns False.
        If String.IsNullOrEmpty(strTrailer) Then
            strMessage = "Trailer is required."
        ElseIf Not Rows("DockDoors").Any(Function(r) CLng(r("DockDoorID")) = lngDockDoorID AndAlso CLng(r("LocationID")) = here) Then
            strMessage = "Dock door " & lngDockDoorID & " not found at " & LocationName(here) & "."
        ElseIf Find("Carriers", "CarrierID", lngCarrierID) Is Nothing Then
            strMessage = "Carrier " & lngCarrierID & " not found."
        Else
            Return False
        End If
        Return True
    End Function

    ''' <summary>Receive at a dock door from a trailer; the receipt stays open until completed.</summary>
    Public Sub ReceiveRTILocationWithDockScanner(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long)
        strFlagMessage = ""
        If Not Allowed(strAccessCode, strMessage) Then Return
        If UnknownLocation(lngToLocationID, "Location", strMessage) Then Return
        ' Trailer, door and carrier are checked before the barcode is resolved, so a bad dock
        ' setup refuses whatever was scanned.
        If DockRefused(strTrailer, lngDockDoorID, lngCarrierID, lngLocationID, strMessage) Then Return
        Dim it As Item = Resolve(strRTI, lngSKUID, lngQuantity, strMessage)
        If it Is Nothing OrElse Scrapped(it, strMessage) Then Return
        Dim tx As DataRow = ReceiveItem(it, lngLocationID, lngToLocationID, lngDeviceID, strUserName, "RECEIVEDOCK", strFlagMessage)
        ' The Complete call finds receipts by Type RECEIVEDOCK, Status Open, location, trailer,
        ' door and carrier. These assignments are what let it close this receipt later.
        tx("Trailer") = strTrailer.Trim() : tx("DockDoorID") = lngDockDoorID : tx("CarrierID") = lngCarrierID : tx("Status") = "Open"
    End Sub

    ''' <summary>Closes the open dock receipts of this trailer, dock door and carrier.</summary>
    Public Sub ReceiveRTILocationWithDockScannerComplete(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strTransDate As String, ByVal strTrailer As String, ByVal lngDockDoorID As Long, ByVal lngCarrierID As Long)
        strFlagMessage = ""
        If Not Allowed(strAccessCode, strMessage) Then Return
        If DockRefused(strTrailer, lngDockDoorID, lngCarrierID, lngLocationID, strMessage) Then Return
        ' ToList fixes the matched rows, so the count logged below is exactly the number of rows
        ' set to Complete.
        Dim open = Rows("Transactions").Where(Function(r) CStr(r("Type")) = "RECEIVEDOCK" AndAlso CStr(r("Status")) = "Open" AndAlso
                                                  CLng(r("LocationID")) = lngLocationID AndAlso Same(r("Trailer"), strTrailer) AndAlso
                                                  CLng(r("DockDoorID")) = lngDockDoorID AndAlso CLng(r("CarrierID")) = lngCarrierID).ToList()
        If open.Count = 0 Then
            strMessage = "Nothing has been received from trailer " & strTrailer & " at this dock door."
            Return
        End If
        ' For example, three open receipts for the trailer are set to Complete, and the summary
        ' row records quantity 3. Run again, the call finds none and refuses.
        For Each r As DataRow In open
            r("Status") = "Complete"
        Next
        ' Its Type is RECEIVEDOCKCOMPLETE, not RECEIVEDOCK, so this summary row is never picked up
        ' as an open receipt itself.
        Dim tx As DataRow = Log("RECEIVEDOCKCOMPLETE", "", 0, open.Count, lngLocationID, lngToLocationID, lngDeviceID, strUserName)
        tx("Trailer") = strTrailer.Trim() : tx("DockDoorID") = lngDockDoorID : tx("CarrierID") = lngCarrierID : tx("Status") = "Complete"
    End Sub

    ''' <summary>
    ''' Returns the trailer row only if it exists, sits at this location and is not yet Complete.
    ''' Otherwise it returns Nothing with the reason.
    ''' </summary>
    Private Function OpenTrailer(lngTrailerID As Long, here As Long, ByRef strMessage As String) As DataRow
        Dim t As DataRow = Find("Trailers", "TrailerID", lngTrailerID)
        If t Is Nothing Then
            strMessage = "Trailer " & lngTrailerID & " not found."
        ElseIf CLng(t("LocationID")) <> here Then
            strMessage = "Trailer " & t("TrailerNumber") & " is not at " & LocationName(here) & "."
        ElseIf CStr(t("Status")) = "Complete" Then
            strMessage = "Trailer " & t("TrailerNumber") & " is already complete."
        Else
            Return t
        End If
        Return Nothing
    End Function

    Public Sub ReceiveRTITrailer(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strFlagMessage As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        strFlagMessage = ""
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim t As DataRow = OpenTrailer(lngTrailerID, lngLocationID, strMessage)
        If t Is Nothing Then Return
        Dim it As Item = Resolve(strRTI, lngSKUID, lngQuantity, strMessage)
        If it Is Nothing OrElse Scrapped(it, strMessage) Then Return
        ' Trailer receipts record no sending location (0); the trailer and its carrier stand in
        ' for it on the log row.
        Dim tx As DataRow = ReceiveItem(it, lngLocationID, 0, lngDeviceID, strUserName, "RECEIVETRAILER", strFlagMessage)
        tx("TrailerID") = lngTrailerID : tx("Trailer") = t("TrailerNumber") : tx("CarrierID") = t("CarrierID")
    End Sub

    Public Sub ReceiveRTITrailerComplete(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim t As DataRow = OpenTrailer(lngTrailerID, lngLocationID, strMessage)
        If t Is Nothing Then Return
        ' Once set, OpenTrailer refuses this trailer, so no more items can be received against it
        ' and a second completion is refused too.
        t("Status") = "Complete"
        Dim tx As DataRow = Log("RECEIVETRAILERCOMPLETE", "", 0, 0, lngLocationID, 0, lngDeviceID, strUserName)
        tx("TrailerID") = lngTrailerID : tx("Trailer") = t("TrailerNumber")
    End Sub

#End Region

#Region "Ship without a shipment"

    ''' <summary>
    ''' Ships to another location without any shipment record; the RTI is marked Shipped toward
    ''' lngToLocationID.
    ''' </summary>
    Public Sub ShipRTITransactionOnly(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        ' UnknownLocation lets 0 through, so 0 is tested first, before it is called. Id 99 that
        ' does not exist gives "Ship-to location 99 not found."
        If lngToLocationID = 0 OrElse UnknownLocation(lngToLocationID, "Ship-to location", strMessage) Then
            ' Only the 0 case reaches here without a message from UnknownLocation.
            If strMessage = "" Then strMessage = "Ship-to location is required."
            Return
        End If
        Dim it As Item = Resolve(strRTI, lngSKUID, lngQuantity, strMessage)
        If it Is Nothing OrElse ShipRefused(it, lngLocationID, False, strMessage) Then Return
        ShipItem(it, lngLocationID, lngToLocationID, lngDeviceID, strUserName, "SHIPBYLOCATION")
    End Sub

    Public Sub ShipASN(ByVal strAccessCode As String, ByVal lngToLocationID As Long, ByVal strSupplierBOL As String, ByVal strRTI As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        If lngToLocationID = 0 OrElse UnknownLocation(lngToLocationID, "Ship-to location", strMessage) Then
            If strMessage = "" Then strMessage = "Ship-to location is required."
            Return
        End If
        ' The BOL is required because it is the only reference an ASN shipment carries. It is
        ' stored as the log row's Reference.
        If String.IsNullOrEmpty(strSupplierBOL) Then
            strMessage = "Supplier BOL is required."
            Return
        End If
        Dim it As Item = Resolve(strRTI, lngSKUID, lngQuantity, strMessage)
        If it Is Nothing OrElse ShipRefused(it, lngLocationID, False, strMessage) Then Return
        ShipItem(it, lngLocationID, lngToLocationID, lngDeviceID, strUserName, "SHIPASN")("Reference") = strSupplierBOL
    End Sub

#End Region

#Region "Commission, flag, change, associate"

    Public Sub CommissionRTI(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strRTI As String, ByVal strHumanReadable As String, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        ' Only a serialized SKU can be commissioned as an individual RTI.
        Dim sku As DataRow = Find("SKUs", "SKUID", lngSKUID)
        Dim code As String = If(strRTI, "").Trim()
        If sku Is Nothing Then
            strMessage = "SKU " & lngSKUID & " not found."
        ElseIf Not CBool(sku("Serialized")) Then
            strMessage = "SKU " & sku("Code") & " is not serialized."
        ElseIf code = "" Then
            strMessage = "RTI # is required."
        ElseIf Find("RTIs", "Barcode", code) IsNot Nothing OrElse Find("NSLabels", "Barcode", code) IsNot Nothing Then
            strMessage = "RTI " & code & " already exists."
        ElseIf UnknownLocation(lngLocationID, "Location", strMessage) Then
        Else
            ' A location of 0 passes the check above, because UnknownLocation lets 0 through. When
            ' the location is unknown, that ElseIf has already set strMessage and nothing is
            ' added.
            Dim r As DataRow = Store.AddRow(D.Tables("RTIs"), code, lngSKUID, If(strHumanReadable, ""), lngLocationID, "Available")
            r("Reference") = If(strReference, "")
            SetActivity(r, "Commissioned at " & LocationName(lngLocationID))
            ' One RTI is commissioned per call, so the log records quantity 1.
            Log("COMMISSION", code, lngSKUID, 1, lngLocationID, 0, lngDeviceID, strUsername)
        End If
    End Sub

    ''' <summary>
    ''' Either an RTI or a label can be flagged; the RTI is taken when both are looked up.
    ''' </summary>
    Public Sub Flag(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim r As DataRow = If(Find("RTIs", "Barcode", strBarcode), Find("NSLabels", "Barcode", strBarcode))
        If r Is Nothing Then
            strMessage = "RTI " & strBarcode & " not found."
        ElseIf lngFlagTypeID <> 0 AndAlso Find("FlagTypes", "FlagTypeID", lngFlagTypeID) Is Nothing Then
            strMessage = "Flag type " & lngFlagTypeID & " not found."
        Else
            ' An item that is already flagged may be flagged again; its type is overwritten.
            r("Flagged") = True
            r("FlagTypeID") = lngFlagTypeID
            If r.Table.TableName = "RTIs" Then SetActivity(r, "Flagged: " & FlagText(r))
            ' FlagText is read after FlagTypeID is set, so the Reference shows the new flag.
            Log("FLAG", CStr(r("Barcode")), CLng(r("SKUID")), 0, lngLocationID, 0, lngDeviceID, strUsername)("Reference") = FlagText(r)
        End If
    End Sub

    Public Sub FlagClear(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim r As DataRow = If(Find("RTIs", "Barcode", strBarcode), Find("NSLabels", "Barcode", strBarcode))
        If r Is Nothing Then
            strMessage = "RTI " & strBarcode & " not found."
        ElseIf Not CBool(r("Flagged")) Then
            strMessage = "RTI " & strBarcode & " is not flagged."
        Else
            r("Flagged") = False
            ' Stored as a Long, like the ids elsewhere. Flag type 0 means none.
            r("FlagTypeID") = 0L
            If r.Table.TableName = "RTIs" Then SetActivity(r, "Flag cleared")
            Log("FLAGCLEAR", CStr(r("Barcode")), CLng(r("SKUID")), 0, lngLocationID, 0, lngDeviceID, strUsername)
        End If
    End Sub

    ''' <summary>Gives an RTI a new barcode, here and on its shipments and tickets.</summary>
    Public Sub ChangeRTI(ByVal strAccessCode As String, ByVal strOldBarcode As String, ByVal strNewBarcode As String, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim r As DataRow = Find("RTIs", "Barcode", strOldBarcode)
        Dim code As String = If(strNewBarcode, "").Trim()
        If r Is Nothing Then
            strMessage = "RTI " & strOldBarcode & " not found."
        ElseIf code = "" Then
            strMessage = "The new barcode is required."
        ElseIf Find("RTIs", "Barcode", code) IsNot Nothing OrElse Find("NSLabels", "Barcode", code) IsNot Nothing Then
            strMessage = "Barcode " & code & " is already in use."
        Else
            ' The barcode is taken from the stored row, so the related rows below are matched
            ' against what is stored.
            Dim old As String = CStr(r("Barcode"))
            ' These tables refer to the RTI by barcode text. They are renamed first so they stay
            ' linked to it once its own barcode changes.
            For Each t As String In {"ShipmentItems", "TicketRTIs", "ServiceRecords"}
                For Each x As DataRow In Rows(t).Where(Function(y) Same(y("Barcode"), old))
                    x("Barcode") = code
                Next
            Next
            r("Barcode") = code
            SetActivity(r, "Barcode changed from " & old)
            ' The log row carries the new barcode, and the old one as its Reference.
            Log("CHANGERTI", code, CLng(r("SKUID")), 0, lngLocationID, 0, lngDeviceID, strUsername)("Reference") = old
        End If
    End Sub

    Public Sub ChangeSKU(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal intNewSKu As Integer, ByVal lngLocationID As Long, ByVal strUsername As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim r As DataRow = Find("RTIs", "Barcode", strBarcode)
        Dim sku As DataRow = Find("SKUs", "SKUID", CLng(intNewSKu))
        If r Is Nothing Then
            strMessage = "RTI " & strBarcode & " not found."
        ElseIf sku Is Nothing Then
            strMessage = "SKU " & intNewSKu & " not found."
        ElseIf Not CBool(sku("Serialized")) Then
            strMessage = "SKU " & sku("Code") & " is not serialized."
        Else
            r("SKUID") = CLng(intNewSKu)
            SetActivity(r, "SKU changed to " & sku("Code"))
            ' The Integer SKU id is widened to Long for the log, matching the SKUID set on the row
            ' above.
            Log("CHANGESKU", CStr(r("Barcode")), intNewSKu, 0, lngLocationID, 0, lngDeviceID, strUsername)
        End If
    End Sub

    ''' <summary>
    ''' Labels cannot be associated; only the RTIs table is searched.
    ''' </summary>
    Public Sub AssociateRTI(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal intLocationID As Long, ByVal intDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim r As DataRow = Find("RTIs", "Barcode", strRTI)
        If r Is Nothing Then
            strMessage = "RTI " & strRTI & " not found."
        ElseIf String.IsNullOrEmpty(strRelatedItem) Then
            strMessage = "The related item is required."
        Else
            ' CheckStatus returns RelatedItem and Reference, so the link shows up in status
            ' lookups.
            r("RelatedItem") = strRelatedItem
            r("Reference") = If(strReference, "")
            SetActivity(r, "Associated with " & strRelatedItem)
            ' The log keeps the related item as its Reference, not strReference.
            Log("ASSOCIATE", CStr(r("Barcode")), CLng(r("SKUID")), 0, intLocationID, 0, intDeviceID, strUsername)("Reference") = strRelatedItem
        End If
    End Sub

#End Region

#Region "Audit"

    ''' <summary>
    ''' Auditing never changes location, status or flags. It only records an activity line for RTIs
    ''' and a log row. Returns False, with the reason, only for an unknown barcode.
    ''' </summary>
    Private Function AuditOne(barcode As String, reference As String, auditType As String, locationId As Long, deviceId As Long, user As String, ByRef strMessage As String) As Boolean
        Dim r As DataRow = If(Find("RTIs", "Barcode", barcode), Find("NSLabels", "Barcode", barcode))
        If r Is Nothing Then
            strMessage = "RTI " & barcode & " not found."
            Return False
        End If
        If r.Table.TableName = "RTIs" Then SetActivity(r, "Audited at " & LocationName(locationId))
        Dim tx As DataRow = Log("AUDIT", CStr(r("Barcode")), CLng(r("SKUID")), 0, locationId, 0, deviceId, user)
        ' The audit type is stored in the log row's Status column.
        tx("Reference") = If(reference, "") : tx("Status") = If(auditType, "")
        Return True
    End Function

    Public Sub AuditRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strRTI As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        If Not Allowed(strAccessCode, strMessage) Then Return
        ' AuditOne's result is not needed here; its refusal is already in strMessage.
        AuditOne(strRTI, strReference, "", lngLocationID, lngDeviceID, strUserName, strMessage)
    End Sub

    ''' <summary>
    ''' The offline audit log, sent whole: one "AUDIT,AccessID,type,barcode,reference,location,device,
    ''' user,time~" line per audit. Each good line is applied; the refused ones are listed in strMessage.
    ''' </summary>
    Public Sub AuditFile(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFile As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
        ' Only this call's access code is checked before the file is read. Each record's own
        ' access code is checked again below.
        If Not Allowed(strAccessCode, strMessage) Then Return
        Dim refused As New List(Of String)
        Dim count As Integer = 0
        ' CR and LF are split on separately, with empty entries dropped, so CRLF, LF and CR
        ' endings and blank lines all parse the same way.
        For Each line As String In If(strFile, "").Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' Fields by position: 0 "AUDIT", 1 access code, 2 audit type, 3 barcode, 4 reference,
            ' 5 location, 6 device, 7 user. The trailing time~ field is not read.
            Dim f() As String = line.Trim().Split(","c)
            ' Lines with fewer than 8 fields are skipped silently and not counted as records.
            If f.Length < 8 Then Continue For
            count += 1
            Dim why As String = ""
            Dim loc, dev As Long
            ' When the record's access code is refused, the empty ElseIf lets the message Allowed
            ' returns in why stand as the refusal.
            If f(0) <> "AUDIT" Then
                why = "not an audit record"
            ElseIf Not Allowed(f(1), why) Then
            ElseIf Not Long.TryParse(f(5), loc) OrElse Not Long.TryParse(f(6), dev) Then
                why = "bad location or device"
            Else
                ' The record's own location, device and user are logged, not those of this call.
                AuditOne(f(3), f(4), f(2), loc, dev, f(7), why)
            End If
            ' why stays "" for an audited record, so only refused ones are listed, each by its
            ' barcode.
            If why <> "" Then refused.Add(f(3) & ": " & why)
        Next
        ' Always overwritten, so a batch with no refusals leaves strMessage as "". For example, 2
        ' refused out of 10 gives "2 of 10 audit records refused (X: not an audit record; Y: bad
        ' location or device)."
        strMessage = If(refused.Count = 0, "", refused.Count & " of " & count & " audit records refused (" & String.Join("; ", refused) & ").")
    End Sub

#End Region

End Class
