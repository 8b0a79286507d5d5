' Wraps calls to a SOAP web service that saves and deletes contract template locations and files,
' and returns DataTables for downloads, help content, shipments, overages, demand planning, report
' center and scan summaries. Each service operation has up to three members: a synchronous call
' tagged with the SOAP action, and a Begin/End pair for asynchronous use that reuses the same
' operation name. Each call packs its arguments, in declaration order, into an object array for
' Invoke or BeginInvoke, and unpacks the response array by position. In that response array, slot
' 0 holds the return value of a Function and the ByRef values follow in declaration order; a Sub
' has no return slot. The Begin method's IAsyncResult must be passed to the matching End method to
' collect the results.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the save without blocking; the operation name string is how BeginInvoke finds the
        ''' SOAP metadata, so it must match the service operation exactly, and the argument array
        ''' must keep the same order and types as that operation's parameters. The two nullable
        ''' auto-receive values may be Nothing, and the seven ship-day flags are sent as separate
        ''' Booleans from Sunday through Saturday.
        ''' </summary>
        Public Function BeginContractTemplateLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intTemplateID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, ByVal intAutoReceiveDays As System.Nullable(Of Integer), ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is positional: moving one element, such as swapping bolShipSun and
            ' bolShipMon, would send each value under the wrong parameter without any compile
            ' error.
            Return Me.BeginInvoke("ContractTemplateLocationSave", New Object() {strAccessCode, intContractLocationID, intTemplateID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginContractTemplateLocationSave; EndInvoke blocks
        ''' until the response arrives and rethrows any SOAP or transport failure raised during the
        ''' call.
        ''' </summary>
        Public Function EndContractTemplateLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' The response array holds the Boolean return value in slot 0, then the ByRef
            ' strMessage in slot 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' strMessage is the service's output value and replaces whatever the caller held; a
            ' missing element leaves it Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The attribute sets document/literal, wrapped parameters and the SOAP action used when
        ''' Invoke builds the request; the Begin/End pair below has no attribute of its own and
        ''' depends on this one through the shared operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef, so its current value is sent in the request and the reply value
            ' comes back in the response array.
            Dim results() As Object = Me.Invoke("ContractTemplateLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Because this is a Sub, there is no return value slot, so the first ByRef value,
            ' strMessage, is in slot 0 rather than slot 1.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is ByVal here; the value the service sends back is only available through
        ''' EndContractTemplateLocationDelete.
        ''' </summary>
        Public Function BeginContractTemplateLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like the synchronous Delete, the response has no return slot, so strMessage is read from
        ''' index 0.
        ''' </summary>
        Public Sub EndContractTemplateLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' FileData is marked base64Binary, so the bytes travel as base64 text; every 3 bytes
        ''' become 4 characters, so a 300,000-byte file adds about 400,000 characters to the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateFileSave(ByVal strAccessCode As String, ByVal intTemplateID As Integer, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The nine arguments follow the declared order, with strUserName and strS3FilePath
            ' placed before strMessage, unlike most operations here; the array must keep that
            ' order.
            Dim results() As Object = Me.Invoke("ContractTemplateFileSave", New Object() {strAccessCode, intTemplateID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Carries the same arguments as ContractTemplateFileSave; the base64 encoding of FileData
        ''' comes from the synchronous method's metadata, found by the shared operation name.
        ''' </summary>
        Public Function BeginContractTemplateFileSave(ByVal strAccessCode As String, ByVal intTemplateID As Integer, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateFileSave", New Object() {strAccessCode, intTemplateID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's Boolean in slot 0 and sets strMessage from slot 1, so the save
        ''' result and message match the synchronous form.
        ''' </summary>
        Public Function EndContractTemplateFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The operations from here on return a DataTable in slot 0 and the ByRef strMessage in
        ''' slot 1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDownloadsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDownloadsList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only strAccessCode, strMessage and the three context strings are sent, so the list
            ' is not filtered by any argument from the caller.
            Dim results() As Object = Me.Invoke("GetDownloadsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is read before the table is returned, so the caller receives both even
            ' when the table is Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same five values as GetDownloadsList; the table and message come back through
        ''' EndGetDownloadsList.
        ''' </summary>
        Public Function BeginGetDownloadsList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDownloadsList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the service failed, EndInvoke throws here and neither strMessage nor the table is
        ''' set.
        ''' </summary>
        Public Function EndGetDownloadsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strContentPageName chooses which help content is returned, while strPageName travels
        ''' alongside strModuleName and strUserName as it does in the other operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelpContentByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelpContentByPage(ByVal strAccessCode As String, ByVal strContentPageName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("HelpContentByPage", New Object() {strAccessCode, strContentPageName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginHelpContentByPage(ByVal strAccessCode As String, ByVal strContentPageName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HelpContentByPage", New Object() {strAccessCode, strContentPageName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndHelpContentByPage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strAppUserName is sent as its own argument alongside strUserName; the two are separate
        ''' parameters with separate positions in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetScannerShipmentID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetScannerShipmentID(ByVal strAccessCode As String, ByVal strAppUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetScannerShipmentID", New Object() {strAccessCode, strAppUserName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGetScannerShipmentID(ByVal strAccessCode As String, ByVal strAppUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetScannerShipmentID", New Object() {strAccessCode, strAppUserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetScannerShipmentID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strUserName comes before strMessage in this signature, yet strMessage is still at
        ''' response index 1, because only the return value and ByRef values appear in the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetShipmentById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShipmentById(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The request order follows the declaration: access code, shipment id, user name,
            ' message, module, page.
            Dim results() As Object = Me.Invoke("GetShipmentById", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginGetShipmentById(ByVal strAccessCode As String, ByVal intShipmentID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetShipmentById", New Object() {strAccessCode, intShipmentID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndGetShipmentById(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes no filter values beyond the access code and context strings, in the same shape as
        ''' GetDownloadsList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderOveragesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderOveragesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("OrderOveragesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginOrderOveragesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderOveragesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndOrderOveragesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same request and response shape as OrderOveragesList, differing only in the
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentModelList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentModelList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentModelList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentModelList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndShipmentModelList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strPeriod is sent as a string and passed through unchanged, so its format is the
        ''' service's rule; intSKUID and intLocationID select the SKU and location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DemandPlanningSKUPlanningDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DemandPlanningSKUPlanningDetail(ByVal strAccessCode As String, ByVal strPeriod As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The eight values go in declaration order, with the three selectors placed before
            ' strMessage.
            Dim results() As Object = Me.Invoke("DemandPlanningSKUPlanningDetail", New Object() {strAccessCode, strPeriod, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginDemandPlanningSKUPlanningDetail(ByVal strAccessCode As String, ByVal strPeriod As String, ByVal intSKUID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DemandPlanningSKUPlanningDetail", New Object() {strAccessCode, strPeriod, intSKUID, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndDemandPlanningSKUPlanningDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns the report center list with no filter from the caller; ReportCenterDetails below
        ''' takes an id of type Long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ReportCenterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginReportCenterList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportCenterList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndReportCenterList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngReportCenterID is a Long, so the request carries a 64-bit value and callers must not
        ''' narrow it to Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterDetails(ByVal strAccessCode As String, ByVal lngReportCenterID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ReportCenterDetails", New Object() {strAccessCode, lngReportCenterID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginReportCenterDetails(ByVal strAccessCode As String, ByVal lngReportCenterID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportCenterDetails", New Object() {strAccessCode, lngReportCenterID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndReportCenterDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This signature puts strUsername before strPageName, the reverse of most operations here,
        ''' so the positional array must keep that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUContractLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUContractLocationList(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Swapping strUsername and strPageName in this array would send each string under the
            ' other parameter's name.
            Dim results() As Object = Me.Invoke("SKUContractLocationList", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strUsername, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginSKUContractLocationList(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUContractLocationList", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Function EndSKUContractLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the other operations it takes a SystemAuditModel instead of an access code and
        ''' message string, and sends it ByRef so the service can return an updated model.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURepairAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURepairAll(ByRef objSystemAuditModel As SystemAuditModel, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngFlagTypeID As Long)
            ' The model is serialized into the request along with the three Long ids; the reply
            ' replaces the caller's reference with a new deserialized object, not the original
            ' instance.
            Dim results() As Object = Me.Invoke("SKURepairAll", New Object() {objSystemAuditModel, lngSKUID, lngLocationID, lngFlagTypeID})
            ' As a Sub with one ByRef parameter, the response array holds only the model, at index
            ' 0.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' objSystemAuditModel is ByVal here; the updated model is obtained only through
        ''' EndSKURepairAll.
        ''' </summary>
        Public Function BeginSKURepairAll(ByVal objSystemAuditModel As SystemAuditModel, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngFlagTypeID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKURepairAll", New Object() {objSystemAuditModel, lngSKUID, lngLocationID, lngFlagTypeID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the returned model from slot 0 and assigns it to the caller's variable, in the
        ''' same way as the synchronous SKURepairAll.
        ''' </summary>
        Public Sub EndSKURepairAll(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' A paged and sorted query: intStartRec and intEndRec bound the rows, sortcolumn and
        ''' sortdir give the ordering, filterDynamic is a further string filter, and intTotalRows
        ''' comes back as the full row count, so a pager can be built from one call. Location, SKU
        ''' and date filters are all passed as strings and their format is up to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScanSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScanSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strSKUID As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String) As System.Data.DataTable
            ' intTotalRows and strMessage are both ByRef, so both are sent in the request with
            ' their current values and returned in the response.
            Dim results() As Object = Me.Invoke("ScanSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strSKUID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic})
            ' The response holds the table in slot 0, then the ByRef values in declaration order:
            ' intTotalRows in slot 1 and strMessage in slot 2; moving intTotalRows after
            ' strMessage in the signature would swap these indices.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes every ScanSummary argument by value, including intTotalRows and strMessage; their
        ''' returned values are read only in EndScanSummary.
        ''' </summary>
        Public Function BeginScanSummary(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strLocationID As String, ByVal strSKUID As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal filterDynamic As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScanSummary", New Object() {strAccessCode, intStartRec, intEndRec, strLocationID, strSKUID, strStartDate, strEndDate, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strUsername, strPageName, filterDynamic}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef parameters must follow the slot order of the response: intTotalRows in slot 1,
        ''' then strMessage in slot 2.
        ''' </summary>
        Public Function EndScanSummary(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With Option Strict Off, CType converts the response object to Integer; a response
            ' without the count would give zero.
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
