' Stand-in for the ReusablesWS SOAP web service: the operations. Every public method here is one
' SOAP operation, declared with the proxy's own name, parameter names, types and ByRef-ness, so the
' wire elements match (ServiceHost reads and writes them by these names). This file holds the
' helpers, the login and the lists; Operations.Items.vb the RTI transactions; Operations.Shipments.vb
' shipments, services, tickets and compliance.
Partial Public Class Operations

    Private ReadOnly D As DataSet

    ' The device permission flags in the order frmLogin reads them: DeviceSaveInfo columns 2 to 24,
    ' then ReceiveDock in column 40.
    Private Shared ReadOnly PermissionNames As String() = {
        "Commission", "Ship", "Receive", "Flag", "CheckStatus", "ClearFlag", "ChangeRTI", "ChangeSKU",
        "Associate", "Service", "Audit", "Compliance", "ReceiveBlankLocation", "ReceiveByLocation",
        "ReceiveTrailer", "ReceiveShipment", "ShipByLocation", "HideHumanReadable", "HideRepairTypes",
        "ShipASN", "ShipASNScanner", "AuditShipment", "ShipShipment"}

    Friend Sub New(data As DataSet)
        D = data
    End Sub

#Region "Helpers"

    Private Function Rows(table As String) As IEnumerable(Of DataRow)
        Return D.Tables(table).Rows.Cast(Of DataRow)()
    End Function

    ''' <summary>First row whose column equals the value (text compared without case).</summary>
    Private Function Find(table As String, column As String, value As Object) As DataRow
        Return Rows(table).FirstOrDefault(Function(r) Same(r(column), value))
    End Function

    Private Shared Function Same(a As Object, b As Object) As Boolean
        If TypeOf a Is String Then Return String.Equals(CStr(a), If(b Is Nothing, "", b.ToString()).Trim(), StringComparison.OrdinalIgnoreCase)
        Try
            Return b IsNot Nothing AndAlso a.Equals(Convert.ChangeType(b, a.GetType()))
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function NextId(table As String, column As String) As Long
        Dim ids = Rows(table).Select(Function(r) CLng(r(column)))
        Return If(ids.Any(), ids.Max() + 1, 1)
    End Function

    ''' <summary>False, with the refusal in strMessage, when the access ID is unknown.</summary>
    Private Function Allowed(strAccessCode As String, ByRef strMessage As String) As Boolean
        If Find("AccessCodes", "AccessCode", strAccessCode) Is Nothing Then
            strMessage = "Invalid access ID '" & strAccessCode & "'."
            Return False
        End If
        strMessage = ""
        Return True
    End Function

    Private Function LocationName(id As Long) As String
        Dim r As DataRow = Find("Locations", "LocationID", id)
        Return If(r Is Nothing, "", CStr(r("Name")))
    End Function

    Private Function SkuText(id As Long) As String
        Dim r As DataRow = Find("SKUs", "SKUID", id)
        Return If(r Is Nothing, "", r("Code") & " - " & r("Description"))
    End Function

    Private Function FlagText(r As DataRow) As String
        If Not CBool(r("Flagged")) Then Return ""
        Dim ft As DataRow = Find("FlagTypes", "FlagTypeID", r("FlagTypeID"))
        Return If(ft Is Nothing, "Flagged", CStr(ft("Name")))
    End Function

    Private Shared Sub SetActivity(rti As DataRow, text As String)
        rti("LastActivity") = text
        rti("LastActivityDate") = Store.Stamp()
    End Sub

    ''' <summary>Records a transaction and returns its row for any further fields.</summary>
    Private Function Log(type As String, barcode As String, skuId As Long, quantity As Long, locationId As Long,
                         otherLocationId As Long, deviceId As Long, user As String) As DataRow
        Return Store.AddRow(D.Tables("Transactions"), NextId("Transactions", "TransactionID"), type, If(barcode, ""),
                            skuId, quantity, locationId, otherLocationId, deviceId, If(user, ""), Store.Stamp())
    End Function

    ''' <summary>A two-column list (numeric ID, display text) for the forms' combo boxes.</summary>
    Private Shared Function IdList(name As String, idColumn As String, textColumn As String) As DataTable
        Return Store.NewTable(name & ": " & idColumn & ":L, " & textColumn)
    End Function

    Private Function SimpleList(name As String, source As String, idColumn As String, strAccessCode As String,
                                ByRef strMessage As String) As DataTable
        Dim dt As DataTable = IdList(name, idColumn, "Name")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows(source)
            Store.AddRow(dt, r(idColumn), r("Name"))
        Next
        Return dt
    End Function

#End Region

#Region "Login"

    Public Function UserValidate(ByVal strAccessCode As String, ByVal strUserName As String, ByVal strPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strCreatedBy As String) As Boolean
        If Not Allowed(strAccessCode, strMessage) Then Return False
        Dim u As DataRow = Rows("Users").FirstOrDefault(Function(r) Same(r("UserName"), strUserName) AndAlso Same(r("AccessCode"), strAccessCode))
        If u Is Nothing OrElse CStr(u("Password")) <> strPassword Then
            strMessage = "Invalid user name or password."
            Return False
        End If
        If Not CBool(u("Active")) Then
            strMessage = "User " & strUserName & " is inactive."
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Registers the handheld for the user: the user's device slot with this hardware ID, else a
    ''' free slot of the user (which takes the ID), else a copy of the user's first slot. Returns the
    ''' device's row in frmLogin's column order; no slot at all gives no row.
    ''' </summary>
    Public Function DeviceSaveInfo(ByVal strAccessCode As String, ByVal strUsername As String, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strHardwareID As String, ByVal strSerialNumber As String, ByVal strOSVersion As String, ByVal strCFVersion As String, ByVal strAppVersion As String, ByVal strHardwareName As String, ByRef strMessage As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String) As DataTable
        Dim cols As New List(Of String) From {"Location_ID:L", "Device_ID:L"}
        cols.AddRange(PermissionNames.Select(Function(p) p & ":B"))
        cols.AddRange({"Location_Name", "AccessCode", "UserName", "HardwareID", "Manufacturer", "ModelNumber",
                       "SerialNumber", "OSVersion", "CFVersion", "AppVersion", "HardwareName", "XCoordinate",
                       "YCoordinate", "RegisteredDate", "LastLogin", "ReceiveDock:B"})
        Dim dt As DataTable = Store.NewTable("Device: " & String.Join(", ", cols))
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        If Find("Users", "UserName", strUsername) Is Nothing Then
            strMessage = "User " & strUsername & " is not set up for access ID " & strAccessCode & "."
            Return dt
        End If

        Dim hw As String = If(strHardwareID, "")
        Dim mine = Rows("Devices").Where(Function(r) Same(r("UserName"), strUsername) AndAlso Same(r("AccessCode"), strAccessCode)).ToList()
        If mine.Count = 0 Then Return dt
        Dim dev As DataRow = If(mine.FirstOrDefault(Function(r) Same(r("HardwareID"), hw)),
                                mine.FirstOrDefault(Function(r) CStr(r("HardwareID")) = ""))
        If dev Is Nothing Then
            dev = D.Tables("Devices").NewRow()
            dev.ItemArray = mine(0).ItemArray
            dev("DeviceID") = NextId("Devices", "DeviceID")
            dev("HardwareID") = ""
            D.Tables("Devices").Rows.Add(dev)
        End If
        If CStr(dev("HardwareID")) = "" Then
            dev("HardwareID") = hw
            dev("RegisteredDate") = Store.Stamp()
        End If
        dev("Manufacturer") = If(strManufacturer, "") : dev("ModelNumber") = If(strModelNumber, "")
        dev("SerialNumber") = If(strSerialNumber, "") : dev("OSVersion") = If(strOSVersion, "")
        dev("CFVersion") = If(strCFVersion, "") : dev("AppVersion") = If(strAppVersion, "")
        dev("HardwareName") = If(strHardwareName, "") : dev("XCoordinate") = If(strXCoordinate, "")
        dev("YCoordinate") = If(strYCoordinate, "") : dev("LastLogin") = Store.Stamp()

        Dim granted = CStr(dev("Permissions")).Split(","c).Select(Function(p) p.Trim()).ToList()
        Dim values As New List(Of Object) From {dev("LocationID"), dev("DeviceID")}
        values.AddRange(PermissionNames.Select(Function(p) CObj(granted.Contains(p))))
        values.Add(LocationName(CLng(dev("LocationID"))))
        For Each c As String In {"AccessCode", "UserName", "HardwareID", "Manufacturer", "ModelNumber", "SerialNumber",
                                 "OSVersion", "CFVersion", "AppVersion", "HardwareName", "XCoordinate", "YCoordinate",
                                 "RegisteredDate", "LastLogin"}
            values.Add(dev(c))
        Next
        values.Add(granted.Contains("ReceiveDock"))
        Store.AddRow(dt, values.ToArray())
        Return dt
    End Function

#End Region

#Region "Lists"

    Public Function SKUList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As DataTable
        Dim dt As DataTable = IdList("SKUs", "SKUID", "SKU")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("SKUs")
            Store.AddRow(dt, r("SKUID"), SkuText(CLng(r("SKUID"))))
        Next
        Return dt
    End Function

    ' The non-serialized lists end each text with the 6-character SKU code; frmCompliance sends the
    ' last 6 characters as the barcode when no RTI is scanned.
    Public Function SKUListNonSerializedDescription(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As DataTable
        Return NonSerializedSkus("NonSerializedSKUs", False, strAccessCode, strMessage)
    End Function

    Public Function SKUListNonSerializedDescriptionCompliance(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As DataTable
        Return NonSerializedSkus("ComplianceSKUs", True, strAccessCode, strMessage)
    End Function

    Private Function NonSerializedSkus(name As String, complianceOnly As Boolean, strAccessCode As String, ByRef strMessage As String) As DataTable
        Dim dt As DataTable = IdList(name, "SKUID", "Description")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("SKUs")
            If Not CBool(r("Serialized")) AndAlso (Not complianceOnly OrElse CBool(r("Compliance"))) Then
                Store.AddRow(dt, r("SKUID"), r("Description") & " " & r("Code"))
            End If
        Next
        Return dt
    End Function

    Public Function ScannerLocationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As DataTable
        Dim dt As DataTable = IdList("Locations", "LocationID", "Name")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("Locations").Where(Function(x) Same(x("AccessCode"), strAccessCode))
            Store.AddRow(dt, r("LocationID"), r("Name"))
        Next
        Return dt
    End Function

    Public Function FlagTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Return SimpleList("FlagTypes", "FlagTypes", "FlagTypeID", strAccessCode, strMessage)
    End Function

    Public Function RepairTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As DataTable
        Return SimpleList("RepairTypes", "RepairTypes", "RepairTypeID", strAccessCode, strMessage)
    End Function

    Public Function GetTimeSpent(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As DataTable
        Return SimpleList("TimeSpent", "TimeSpent", "TimeSpentID", strAccessCode, strMessage)
    End Function

    Public Function POCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Return SimpleList("POCategories", "ServiceCategories", "CategoryID", strAccessCode, strMessage)
    End Function

    Public Function TrailerSizeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Return SimpleList("TrailerSizes", "TrailerSizes", "SizeID", strAccessCode, strMessage)
    End Function

    Public Function ShipMethodList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Return SimpleList("ShipMethods", "ShipMethods", "ShipMethodID", strAccessCode, strMessage)
    End Function

    Public Function FreightTermsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Return SimpleList("FreightTerms", "FreightTerms", "FreightTermID", strAccessCode, strMessage)
    End Function

    Public Function ComplianceIssueList(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intDeviceID As Integer, ByRef strMessage As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strModuleName As String) As DataTable
        Return SimpleList("ComplianceIssues", "ComplianceIssues", "IssueID", strAccessCode, strMessage)
    End Function

    ''' <summary>ShipmentTypes, or the pick-up locations of a contract location.</summary>
    Public Function GetFilteredList(ByVal strAccessCode As String, ByVal strFilterType As String, ByVal strSearch As String, ByVal intPage As Integer, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal intOrderID As Integer, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable
        Dim src As IEnumerable(Of DataRow)
        Select Case strFilterType
            Case "ShipmentTypes"
                dt = IdList("ShipmentTypes", "ShipmentTypeID", "Name")
                src = Rows("ShipmentTypes")
            Case "PickUpLocationsByContractLocation"
                dt = IdList("PickUpLocations", "PickUpLocationID", "Name")
                src = Rows("PickUpLocations").Where(Function(r) CLng(r("LocationID")) = intLocationID)
            Case Else
                intTotalRows = 0
                strMessage = "Unknown filter type '" & strFilterType & "'."
                Return IdList("FilteredList", "ID", "Name")
        End Select
        intTotalRows = 0
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In src
            If String.IsNullOrEmpty(strSearch) OrElse CStr(r("Name")).IndexOf(strSearch, StringComparison.OrdinalIgnoreCase) >= 0 Then
                Store.AddRow(dt, r(0), r("Name"))
            End If
        Next
        intTotalRows = dt.Rows.Count
        Return dt
    End Function

    ''' <summary>The labels of non-serialized RTIs: 0 label ID, 1 SKU ID, Barcode.</summary>
    Public Function NonSerializedRTIs(ByVal strAccessCode As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As DataTable
        Dim dt As DataTable = Store.NewTable("NonSerializedRTIs: LabelID:L, SKUID:L, Barcode, Description")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("NSLabels")
            Store.AddRow(dt, r("LabelID"), r("SKUID"), r("Barcode"), SkuText(CLng(r("SKUID"))))
        Next
        Return dt
    End Function

    Public Function CarrierListByLocation(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As DataTable
        Dim dt As DataTable = IdList("Carriers", "CarrierID", "Name")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("Carriers").Where(Function(x) CLng(x("LocationID")) = 0 OrElse CLng(x("LocationID")) = lngLocationID)
            Store.AddRow(dt, r("CarrierID"), r("Name"))
        Next
        Return dt
    End Function

    Public Function DockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As DataTable
        Dim dt As DataTable = IdList("DockDoors", "DockDoorID", "Name")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("DockDoors").Where(Function(x) CLng(x("LocationID")) = intLocationID)
            Store.AddRow(dt, r("DockDoorID"), r("Name"))
        Next
        Return dt
    End Function

    ''' <summary>Locations this one receives from (routes ending here).</summary>
    Public Function LocationsAllowedReceive(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As DataTable
        Return RouteList("ReceiveLocations", "ToLocationID", "FromLocationID", lngLocationID, strAccessCode, strMessage)
    End Function

    ''' <summary>Locations this one ships to (routes starting here).</summary>
    Public Function LocationsAllowedShip(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As DataTable
        Return RouteList("ShipLocations", "FromLocationID", "ToLocationID", lngLocationID, strAccessCode, strMessage)
    End Function

    Private Function RouteList(name As String, hereColumn As String, otherColumn As String, here As Long, strAccessCode As String, ByRef strMessage As String) As DataTable
        Dim dt As DataTable = IdList(name, "LocationID", "Name")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("Routes").Where(Function(x) CLng(x(hereColumn)) = here)
            Store.AddRow(dt, r(otherColumn), LocationName(CLng(r(otherColumn))))
        Next
        Return dt
    End Function

    ''' <summary>The location's trailers not yet completed.</summary>
    Public Function ReceiveTrailersByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As DataTable
        Dim dt As DataTable = IdList("Trailers", "TrailerID", "TrailerNumber")
        If Not Allowed(strAccessCode, strMessage) Then Return dt
        For Each r As DataRow In Rows("Trailers").Where(Function(x) CLng(x("LocationID")) = intLocationID AndAlso CStr(x("Status")) <> "Complete")
            Store.AddRow(dt, r("TrailerID"), r("TrailerNumber"))
        Next
        Return dt
    End Function

#End Region

End Class
