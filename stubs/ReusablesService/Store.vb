' Stand-in for the ReusablesWS SOAP web service: the data it serves. The tables are declared here
' with typed columns; seed.xml beside the assembly fills them (one element per row, one attribute
' per column) each time the service starts. Nothing is written back.
Imports System.Globalization
Imports System.IO

Public Class Store

    ' One line per table: "Name: Column[:type], ...". Types: L Long, I Integer, B Boolean,
    ' F Double, D Decimal; no type means String. Every store column defaults to ""/0/False, so a row
    ' never holds DBNull.
    Private Shared ReadOnly Tables As String() = {
        "AccessCodes: AccessCode, CompanyName",
        "Users: UserName, Password, AccessCode, Active:B",
        "Locations: LocationID:L, AccessCode, Name, Address, City, State, Zip, Country",
        "Routes: FromLocationID:L, ToLocationID:L",
        "Devices: DeviceID:L, AccessCode, UserName, LocationID:L, Permissions, HardwareID, Manufacturer, ModelNumber, SerialNumber, OSVersion, CFVersion, AppVersion, HardwareName, XCoordinate, YCoordinate, RegisteredDate, LastLogin",
        "SKUs: SKUID:L, Code, Description, Serialized:B, Compliance:B",
        "NSLabels: LabelID:L, Barcode, SKUID:L, Flagged:B, FlagTypeID:L",
        "Inventory: LocationID:L, SKUID:L, Quantity:L",
        "RTIs: Barcode, SKUID:L, HumanReadable, LocationID:L, Status, Flagged:B, FlagTypeID:L, LastActivity, LastActivityDate, ImagePath, RelatedItem, Reference",
        "FlagTypes: FlagTypeID:L, Name",
        "RepairTypes: RepairTypeID:L, Name",
        "TimeSpent: TimeSpentID:L, Name",
        "ServiceCategories: CategoryID:L, Name",
        "Services: ServiceID:L, CategoryID:L, Name, Bulk:B, Time:B, Cost:B, Occurrences:B, TicketNbr:B, CreateTicket:B",
        "TrailerSizes: SizeID:L, Name",
        "ShipMethods: ShipMethodID:L, Name",
        "ShipmentTypes: ShipmentTypeID:L, Name",
        "FreightTerms: FreightTermID:L, Name",
        "ComplianceIssues: IssueID:L, Name",
        "PickUpLocations: PickUpLocationID:L, LocationID:L, Name",
        "Carriers: CarrierID:L, LocationID:L, Name",
        "DockDoors: DockDoorID:L, LocationID:L, Name",
        "Trailers: TrailerID:L, LocationID:L, TrailerNumber, CarrierID:L, Status",
        "Shipments: ShipmentID:L, Kind, Status, FromLocationID:L, ShipToLocationID:L, ShipmentTypeID:L, ShipNbr, LadingNbr, CarrierID:L, DockDoorID:L, Trailer, SizeID:L, ShipMethodID:L, FreightTermID:L, Driver, TrackingNbr, PackList, FreightNbr, Weight:F, WeightUM, Reference, StopNumber, PickUpLocationID:L, ProNumber, SealNumber, RouteID, CreatedDate, AuditComplete:I",
        "ShipmentLines: ShipmentID:L, SKUID:L, Requested:L",
        "ShipmentItems: ItemID:L, ShipmentID:L, Barcode, SKUID:L, Quantity:L, PartNbr, PONbr, TriggerNbr, QtyUM, PartQty:L, Received:B, Audited:I",
        "ShipmentExceptions: ExceptionID:L, ShipmentID:L, Kind, SKUID:L, LocationID:L, CreatedDate, Barcode, Error",
        "Tickets: TicketID:L, LocationID:L, Status, Description, Priority, CreatedBy, CreatedDate, Notes",
        "TicketRTIs: TicketID:L, Barcode, AddedBy, AddedDate",
        "ServiceRecords: RecordID:L, ServiceID:L, Barcode, SKUID:L, Quantity:L, TimeValue:L, Cost:D, Occurrences:L, TicketID:L, Notes, LocationID:L, DeviceID:L, UserName, CreatedDate",
        "ComplianceRecords: RecordID:L, Barcode, PartNumber, Quantity:L, PercentFull, PONumber, SKUID:L, Comments, Length, Width, Height, IssueID:L, Weight:F, LocationID:L, DeviceID:L, UserName, CreatedDate",
        "Transactions: TransactionID:L, Type, Barcode, SKUID:L, Quantity:L, LocationID:L, OtherLocationID:L, DeviceID:L, UserName, CreatedDate, TrailerID:L, ShipmentID:L, DockDoorID:L, CarrierID:L, Trailer, Reference, Status"
    }

    ''' <summary>Builds the empty data set with every table, then reads the seed file into it.</summary>
    Public Shared Function Load(seedFile As String) As DataSet
        Dim ds As New DataSet("Reusables")
        For Each spec As String In Tables
            Dim dt As DataTable = NewTable(spec, True)
            ds.Tables.Add(dt)
        Next
        ds.ReadXml(seedFile, XmlReadMode.IgnoreSchema)
        ' An attribute the seed leaves out is read as DBNull; it takes the column's default instead.
        For Each dt As DataTable In ds.Tables
            For Each r As DataRow In dt.Rows
                For Each c As DataColumn In dt.Columns
                    If r.IsNull(c) Then r(c) = c.DefaultValue
                Next
            Next
        Next
        ds.AcceptChanges()
        Return ds
    End Function

    ''' <summary>
    ''' A standalone table from a one-line spec ("Name: Col[:type], ..."). A store table reads and writes
    ''' its columns as attributes and has defaults; a result table has neither.
    ''' </summary>
    Public Shared Function NewTable(spec As String, Optional forStore As Boolean = False) As DataTable
        Dim parts() As String = spec.Split(New Char() {":"c}, 2)
        Dim dt As New DataTable(parts(0).Trim())
        For Each c As String In parts(1).Split(","c)
            Dim nt() As String = c.Trim().Split(":"c)
            Dim t As Type = GetType(String)
            Dim d As Object = ""
            If nt.Length > 1 Then
                Select Case nt(1)
                    Case "L" : t = GetType(Long) : d = 0L
                    Case "I" : t = GetType(Integer) : d = 0
                    Case "B" : t = GetType(Boolean) : d = False
                    Case "F" : t = GetType(Double) : d = 0.0R
                    Case "D" : t = GetType(Decimal) : d = 0D
                End Select
            End If
            Dim col As DataColumn = dt.Columns.Add(nt(0), t)
            If forStore Then
                col.DefaultValue = d
                col.ColumnMapping = MappingType.Attribute
            End If
        Next
        Return dt
    End Function

    ''' <summary>Adds a row of values, in column order, and returns it.</summary>
    Public Shared Function AddRow(dt As DataTable, ParamArray values() As Object) As DataRow
        Dim r As DataRow = dt.NewRow()
        For i As Integer = 0 To values.Length - 1
            If values(i) IsNot Nothing AndAlso Not IsDBNull(values(i)) Then r(i) = values(i)
        Next
        dt.Rows.Add(r)
        Return r
    End Function

    Public Shared Function Stamp() As String
        Return DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The seed file beside this assembly.</summary>
    Public Shared Function DefaultSeedFile() As String
        Return Path.Combine(Path.GetDirectoryName(GetType(Store).Assembly.Location), "seed.xml")
    End Function

End Class
