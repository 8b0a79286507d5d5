' Client-side SOAP proxy members that forward label, location role, compliance, SKU, trailer and
' audit requests to a remote web service and return its replies. Most operations here come as a
' synchronous method, marked with a SOAP document attribute and routed through Invoke, plus a
' Begin/End pair that runs the same operation through BeginInvoke and EndInvoke. Each member packs
' its arguments into an object array in the service's parameter order. It then unpacks the reply
' array, where the return value comes first and the ByRef values follow. All calls go through the
' inherited SoapHttpClientProtocol, so the endpoint, timeout and credentials set on the base class
' apply to each of them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts SKUFullPalletSizeList without blocking the caller. The base class matches array
        ''' items by position to the parameters of the SOAP method registered under that name, so
        ''' reordering or dropping an element would send values under the wrong names. strMessage is
        ''' sent as an input even though the service returns it. The reply must be collected by
        ''' passing the returned IAsyncResult to EndSKUFullPalletSizeList.
        ''' </summary>
        Public Function BeginSKUFullPalletSizeList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngPalletSizeID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUFullPalletSizeList", New Object() {strAccessCode, lngLocationID, lngPalletSizeID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginSKUFullPalletSizeList. EndInvoke waits if the reply has
        ''' not yet arrived, and a SOAP fault or transport error is raised as an exception here, not
        ''' in the Begin call.
        ''' </summary>
        Public Function EndSKUFullPalletSizeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply array holds the return value first and the ByRef values after it in
            ' declaration order, so the table is at index 0 and strMessage at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute fixes the SOAP action and the document/literal wrapped style, so the
        ''' request body is a single element named after the operation with one child per parameter.
        ''' Changing any of these settings changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelZPL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MasterLabelZPL(ByVal strAccessCode As String, ByVal strMasterLabel As String, ByVal strLabelSize As String, ByRef strZPL As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' Both strZPL and strMessage are ByRef, so whatever the caller passes in is sent in
            ' the request, and the reply then overwrites both variables.
            Dim results() As Object = Me.Invoke("MasterLabelZPL", New Object() {strAccessCode, strMasterLabel, strLabelSize, strZPL, strMessage, strModuleName, strUserName})
            ' A Sub has no return value, so the reply array starts directly with the ByRef values:
            ' index 0 is strZPL and index 1 is strMessage, following their declaration order.
            strZPL = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The ByRef parameters of the synchronous form become ByVal here because an asynchronous
        ''' start cannot write back into the caller's variables. Their final values arrive only
        ''' through EndMasterLabelZPL.
        ''' </summary>
        Public Function BeginMasterLabelZPL(ByVal strAccessCode As String, ByVal strMasterLabel As String, ByVal strLabelSize As String, ByVal strZPL As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterLabelZPL", New Object() {strAccessCode, strMasterLabel, strLabelSize, strZPL, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginMasterLabelZPL. It writes the service's
        ''' strZPL and strMessage into the caller's variables in the same positions that the
        ''' synchronous form uses.
        ''' </summary>
        Public Sub EndMasterLabelZPL(ByVal asyncResult As System.IAsyncResult, ByRef strZPL As String, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strZPL = CType(results(0),String)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Synchronous GetRTISKUType; the caller's thread blocks inside Invoke until the reply or a
        ''' fault arrives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRTISKUType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRTISKUType(ByVal strAccessCode As String, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("GetRTISKUType", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strUserName})
            ' strMessage is the third declared parameter, but it is the only ByRef one, and index
            ' 0 is taken by the table, so it sits at index 1. Only ByRef parameters count when
            ' reply positions are assigned.
            strMessage = CType(results(1),String)
            ' If the reply carries no table, results(0) is Nothing and so is the value returned,
            ' so callers need a null check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same five values as GetRTISKUType in the same order. The current strMessage
        ''' goes out as an input even though the reply replaces it.
        ''' </summary>
        Public Function BeginGetRTISKUType(ByVal strAccessCode As String, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRTISKUType", New Object() {strAccessCode, strRTI, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndGetRTISKUType(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the reply exactly as the synchronous form does, so both paths give callers
            ' the same table and message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The operation takes no filter argument beyond the access code and the context strings.
        ''' The table comes back as the return value and any service text comes back through
        ''' strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationApplicationTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractLocationApplicationTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' In this operation strModuleName comes before strPageName, but ComplianceIssueList
            ' sends page name, user name and then module name. Each array must therefore follow
            ' its own method's signature rather than a shared pattern.
            Dim results() As Object = Me.Invoke("ContractLocationApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is the second item in the array, matching its place in the synchronous
        ''' signature, even though it is an output there.
        ''' </summary>
        Public Function BeginContractLocationApplicationTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLocationApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndContractLocationApplicationTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds strMessage for the same reason as in the synchronous form: index 0 is
            ' reserved for the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same parameter layout and reply shape as ContractLocationApplicationTypesList. Only the
        ''' operation name and SOAP action differ, and those two strings select what the service
        ''' runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarrierOverrideList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarrierOverrideList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name passed to Invoke must equal the name of this method. The base
            ' class uses it to look up the attribute settings and parameter metadata it serializes
            ' with.
            Dim results() As Object = Me.Invoke("CarrierOverrideList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of CarrierOverrideList. It has the same five-item array, and the callback
        ''' runs when the reply is ready, with asyncState passed through to it.
        ''' </summary>
        Public Function BeginCarrierOverrideList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CarrierOverrideList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply carries the table at index 0 and the message at index 1.
        ''' </summary>
        Public Function EndCarrierOverrideList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns nothing except the message text. lngLocationID is a Long, so it is serialized as
        ''' a 64-bit XML integer, and changing its type would change the schema the server sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GenerateToteGroupingAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GenerateToteGroupingAlert(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("GenerateToteGroupingAlert", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strUserName})
            ' With no return value and one ByRef parameter, the whole reply is a single element,
            ' and results(0) is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginGenerateToteGroupingAlert(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngLocationID keeps its Long type in the array. The boxed value's type matches the
            ' parameter declared for the operation, so serialization does not have to convert it.
            Return Me.BeginInvoke("GenerateToteGroupingAlert", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        Public Sub EndGenerateToteGroupingAlert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous form, the message is the only reply item, so it is read from
            ' index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same layout as the other application-type list calls. The operation name alone decides
        ''' which list the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRevenueServiceApplicationTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRevenueServiceApplicationTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ContractRevenueServiceApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is declared second, but in the reply it follows the table, so it is read
            ' from index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginContractRevenueServiceApplicationTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Items are placed in the order of the synchronous signature; a change to one must be
            ' made to the other as well.
            Return Me.BeginInvoke("ContractRevenueServiceApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndContractRevenueServiceApplicationTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes Integer IDs while LocationsLocationRoleSave takes Long ones. The .NET type decides
        ''' the XML type written (int versus long), so each must keep matching the service's
        ''' declaration rather than be made uniform.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("LocationsLocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, intLocationID, strMessage, strModuleName, strUsername, strPageName})
            ' A Sub whose only ByRef parameter is strMessage, so the reply array has one item at
            ' index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLocationsLocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intLocationRoleID and intLocationID are boxed as Integer here, so they serialize the
            ' same way as in the synchronous call.
            Return Me.BeginInvoke("LocationsLocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, intLocationID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndLocationsLocationRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' strMessage is the single value coming back, so it is read from index 0.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirror of LocationsLocationRoleDelete except for the operation name and the 64-bit ID
        ''' types; the parameter order and reply shape are the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationRoleSave(ByVal strAccessCode As String, ByVal lngLocationRoleID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            Dim results() As Object = Me.Invoke("LocationsLocationRoleSave", New Object() {strAccessCode, lngLocationRoleID, lngLocationID, strMessage, strModuleName, strUsername, strPageName})
            ' Only the message is returned, so index 0 holds it. No ID comes back to the caller
            ' from this call.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginLocationsLocationRoleSave(ByVal strAccessCode As String, ByVal lngLocationRoleID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Long IDs are sent as 64-bit values, matching the synchronous signature.
            Return Me.BeginInvoke("LocationsLocationRoleSave", New Object() {strAccessCode, lngLocationRoleID, lngLocationID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        Public Sub EndLocationsLocationRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the single reply item, strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged query. intStartRec and intEndRec bound the requested slice, while intTotalRecCount
        ''' returns the full count so a caller can size its pager. The paging bounds, filter and
        ''' sort strings are forwarded unchanged, and nothing here checks them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intTrailerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is ByRef, so its incoming value is sent along with the other
            ' inputs, and the service's figure then replaces it.
            Dim results() As Object = Me.Invoke("TrailerShipmentRTIs", New Object() {strAccessCode, intStartRec, intEndRec, intTrailerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For example, a reply of {table, 250, "OK"} gives the table at index 0, 250 as
            ' intTotalRecCount at index 1 and "OK" as strMessage at index 2, because ByRef values
            ' follow the return value in declaration order. If the count is Nothing, CType turns
            ' it into 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginTrailerShipmentRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intTrailerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All twelve values go out in the synchronous order, including the caller's current
            ' intTotalRecCount and strMessage.
            Return Me.BeginInvoke("TrailerShipmentRTIs", New Object() {strAccessCode, intStartRec, intEndRec, intTrailerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Restores both outputs from the same positions as the synchronous form: the count at
        ''' index 1 and the message at index 2.
        ''' </summary>
        Public Function EndTrailerShipmentRTIs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends strFile inside the SOAP body as an ordinary string element, together with the
        ''' location and device IDs as 64-bit integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditFile(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFile As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            Dim results() As Object = Me.Invoke("AuditFile", New Object() {strAccessCode, lngLocationID, lngDeviceID, strFile, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub with one ByRef parameter, the reply holds only strMessage, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginAuditFile(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFile As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The eight values are sent in the same order as in the synchronous AuditFile.
            Return Me.BeginInvoke("AuditFile", New Object() {strAccessCode, lngLocationID, lngDeviceID, strFile, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndAuditFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Only the message comes back; the reply says nothing else about the file.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Nineteen parameters. Length, width, height and percent-full are strings, while the
        ''' weight is a Double and the quantity and IDs are Longs, so these measurements are written
        ''' as different XML types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComplianceRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ComplianceRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal strPercentFull As String, ByVal strPONumber As String, ByVal lngSKUID As Long, ByVal strComments As String, ByVal strLength As String, ByVal strWidth As String, ByVal strHeight As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngIssueID As Long, ByVal dblWeight As Double, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Nineteen values go out in exactly this order. Any insertion or swap shifts every
            ' later argument onto the wrong parameter without raising an error here.
            Dim results() As Object = Me.Invoke("ComplianceRTI", New Object() {strAccessCode, strBarcode, strPartNumber, lngQuantity, strPercentFull, strPONumber, lngSKUID, strComments, strLength, strWidth, strHeight, lngLocationID, lngDeviceID, lngIssueID, dblWeight, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the sixteenth argument, but it is the only ByRef parameter of a Sub,
            ' so it is read from results(0).
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginComplianceRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal strPercentFull As String, ByVal strPONumber As String, ByVal lngSKUID As Long, ByVal strComments As String, ByVal strLength As String, ByVal strWidth As String, ByVal strHeight As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngIssueID As Long, ByVal dblWeight As Double, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same nineteen-item array. strMessage is sent as its
            ' sixteenth item just as in the synchronous form.
            Return Me.BeginInvoke("ComplianceRTI", New Object() {strAccessCode, strBarcode, strPartNumber, lngQuantity, strPercentFull, strPONumber, lngSKUID, strComments, strLength, strWidth, strHeight, lngLocationID, lngDeviceID, lngIssueID, dblWeight, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndComplianceRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The completed reply again has strMessage as its only element.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Parameter order here is page name, user name, module name, unlike most other calls. The
        ''' service's declared order must be kept, so this must not be made to match its neighbours.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComplianceIssueList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ComplianceIssueList(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intDeviceID As Integer, ByRef strMessage As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strModuleName As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ComplianceIssueList", New Object() {strAccessCode, intLocationID, intDeviceID, strMessage, strPageName, strUsername, strModuleName})
            ' The table is at index 0 and strMessage at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginComplianceIssueList(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intDeviceID As Integer, ByVal strMessage As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array follows the synchronous order, including the unusual placement of
            ' strModuleName last.
            Return Me.BeginInvoke("ComplianceIssueList", New Object() {strAccessCode, intLocationID, intDeviceID, strMessage, strPageName, strUsername, strModuleName}, callback, asyncState)
        End Function
        
        Public Function EndComplianceIssueList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as ComplianceIssueList, so both paths return matching values.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Boolean query: the service answers whether the SKU belongs to the named category.
        ''' strMessage is declared last, but that does not change where it appears in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUIsOfSpecificCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUIsOfSpecificCategory(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strSKUCategory As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.Invoke("SKUIsOfSpecificCategory", New Object() {strAccessCode, intSKUID, strSKUCategory, strModuleName, strPageName, strUsername, strMessage})
            ' strMessage is the only ByRef parameter, so it follows the Boolean at index 1.
            strMessage = CType(results(1),String)
            ' If the reply's result is Nothing, CType to Boolean yields False, so a missing answer
            ' reads as not in the category.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginSKUIsOfSpecificCategory(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strSKUCategory As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is the last item of the array, matching the synchronous signature.
            Return Me.BeginInvoke("SKUIsOfSpecificCategory", New Object() {strAccessCode, intSKUID, strSKUCategory, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        Public Function EndSKUIsOfSpecificCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same positions as the synchronous form: the Boolean at index 0 and the message at
            ' index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Looks up SKUs for the given intUserID. strUsername is sent separately as context, so the
        ''' two values need not refer to the same user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentsUserAllowedSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentsUserAllowedSKUs(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.Invoke("ShipmentsUserAllowedSKUs", New Object() {strAccessCode, intUserID, strModuleName, strPageName, strUsername, strMessage})
            ' The only ByRef parameter, strMessage, is read from index 1, after the returned
            ' table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginShipmentsUserAllowedSKUs(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intUserID is boxed as Integer and sent second, as in the synchronous form.
            Return Me.BeginInvoke("ShipmentsUserAllowedSKUs", New Object() {strAccessCode, intUserID, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        Public Function EndShipmentsUserAllowedSKUs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Unpacks the reply into the message and the table, in the same order as
            ' ShipmentsUserAllowedSKUs.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace
