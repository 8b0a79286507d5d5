' Client-side SOAP proxy calls that let the application reach a remote web service for inventory,
' reporting, order assignment, company, location and lookup-list operations over HTTP. Each
' operation is a synchronous method marked with a SOAP document attribute, and most also have a
' Begin/End pair. The Begin methods pass the synchronous method's name to BeginInvoke, so the base
' class reuses that method's attribute and parameter layout. Arguments go out as a positional
' object array. The reply comes back as an object array: slot 0 holds the return value, if there
' is one, followed by each ByRef parameter in declaration order. Values passed ByRef are sent to
' the service as inputs and then overwritten from the reply.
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
        ''' The SOAP action and the request and response namespaces must match the service
        ''' description exactly. The Literal, Wrapped style makes the message body one element named
        ''' after the operation, with one child element per parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryOnHandRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryOnHandRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke serializes this array against this method's parameter list by position, so
            ' the array must list the arguments exactly as declared. intTotalRecCount and
            ' strMessage are sent with whatever values the caller passed in. A SOAP fault or
            ' transport error is raised as an exception here, before either ByRef parameter is
            ' assigned, so on failure the caller keeps its original values.
            Dim results() As Object = Me.Invoke("InventoryOnHandRTIs", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, lngSKUID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array holds the DataTable in slot 0 and then the ByRef parameters in
            ' declaration order: slot 1 is the total record count and slot 2 is the message. CType
            ' turns a Nothing slot into 0 for the count.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. The ByRef outputs of the synchronous form become
        ''' ByVal inputs here, because their results can only be collected by
        ''' EndInventoryOnHandRTIs. Passing the synchronous method's name lets the base class reuse
        ''' its SOAP attribute and parameter layout, so this argument order must stay identical to
        ''' that method's.
        ''' </summary>
        Public Function BeginInventoryOnHandRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("InventoryOnHandRTIs", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, lngSKUID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult returned by BeginInventoryOnHandRTIs. EndInvoke waits for
        ''' completion if needed and rethrows any error from the call. The slots are then unpacked
        ''' as in the synchronous form: table from 0, count from 1, message from 2.
        ''' </summary>
        Public Function EndInventoryOnHandRTIs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' LocationChangeCompany is a Sub, so the reply carries no return value and its only slot
        ''' is strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationChangeCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationChangeCompany(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Seven arguments go out in declaration order, including the current strMessage. If
            ' Invoke throws, strMessage keeps the value the caller set.
            Dim results() As Object = Me.Invoke("LocationChangeCompany", New Object() {strAccessCode, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first ByRef parameter moves to slot 0. The functions in
            ' this class read the message from slot 1 or later instead.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is sent by value here. Its reply value is read back only through
        ''' EndLocationChangeCompany.
        ''' </summary>
        Public Function BeginLocationChangeCompany(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationChangeCompany", New Object() {strAccessCode, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once per Begin call. EndInvoke blocks until the reply arrives and rethrows any
        ''' error, then the message is read from slot 0, as in the Sub.
        ''' </summary>
        Public Sub EndLocationChangeCompany(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ReportCenterRun returns a DataSet rather than a single DataTable, so one reply can carry
        ''' several tables.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterRun", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterRun(ByVal strAccessCode As String, ByVal intReportCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal intFilterID As Integer, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' Nineteen arguments are sent. intTotalRecCount is the 15th and strMessage the 17th
            ' (counting from 1), and both still go out as inputs, so their positions must follow
            ' the declaration exactly.
            Dim results() As Object = Me.Invoke("ReportCenterRun", New Object() {strAccessCode, intReportCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, intLocationID, intSKUID, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, intFilterID, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            ' Reply slots follow ByRef order, not request position. strUserName sits between the
            ' two ByRef parameters in the request, yet the count is slot 1 and the message slot 2,
            ' right after the DataSet in slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The array mirrors ReportCenterRun's nineteen arguments. intTotalRecCount and strMessage
        ''' are plain inputs here, and their results come back only through EndReportCenterRun.
        ''' </summary>
        Public Function BeginReportCenterRun(ByVal strAccessCode As String, ByVal intReportCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal intFilterID As Integer, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReportCenterRun", New Object() {strAccessCode, intReportCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, intLocationID, intSKUID, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, intFilterID, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same unpacking as the synchronous call: DataSet from slot 0, count from 1,
        ''' message from 2.
        ''' </summary>
        Public Function EndReportCenterRun(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' AltPackAuthorize returns nothing, and strMessage is the only value read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AltPackAuthorize", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AltPackAuthorize(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal strAuthNumber As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' strMessage is the sixth of eight arguments, sent before strModuleName and
            ' strPageName to match the declaration.
            Dim results() As Object = Me.Invoke("AltPackAuthorize", New Object() {strAccessCode, intOrderDetailID, intOrderID, strAuthNumber, strUserName, strMessage, strModuleName, strPageName})
            ' As the only ByRef parameter of a Sub, the message occupies slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends the same eight arguments without blocking. The message comes back through
        ''' EndAltPackAuthorize.
        ''' </summary>
        Public Function BeginAltPackAuthorize(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal strAuthNumber As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AltPackAuthorize", New Object() {strAccessCode, intOrderDetailID, intOrderID, strAuthNumber, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the message for a call started by BeginAltPackAuthorize, reading slot 0 as the
        ''' Sub does. Any error from the call is rethrown here.
        ''' </summary>
        Public Sub EndAltPackAuthorize(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' AssignOrder has the same argument shape as AltPackAuthorize, with intLocationID in place
        ''' of strAuthNumber, and likewise returns only a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssignOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Eight arguments go out in declaration order, and the reply has a single slot.
            Dim results() As Object = Me.Invoke("AssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of AssignOrder. strMessage is an input only, and its reply value is
        ''' read by EndAssignOrder.
        ''' </summary>
        Public Function BeginAssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 0 once the call has finished.
        ''' </summary>
        Public Sub EndAssignOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' ReAssignOrder has two ByRef parameters, boolAltPackUsed and strMessage. Both are sent
        ''' with their current values and both are replaced from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReAssignOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReAssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByRef boolAltPackUsed As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' boolAltPackUsed goes out as the sixth argument, so whatever the caller holds before
            ' the call also reaches the service.
            Dim results() As Object = Me.Invoke("ReAssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strNotes, boolAltPackUsed, strUserName, strMessage, strModuleName, strPageName})
            ' With no return value, the ByRef parameters start at slot 0 in declaration order:
            ' boolAltPackUsed is slot 0 and strMessage is slot 1. CType turns a Nothing slot into
            ' False.
            boolAltPackUsed = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Both ByRef values become ByVal inputs here. Their updated values come only from
        ''' EndReAssignOrder.
        ''' </summary>
        Public Function BeginReAssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByVal boolAltPackUsed As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReAssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strNotes, boolAltPackUsed, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks in the same order as the Sub: flag from slot 0, then message from slot 1.
        ''' Swapping the two indexes would mix up the values.
        ''' </summary>
        Public Sub EndReAssignOrder(ByVal asyncResult As System.IAsyncResult, ByRef boolAltPackUsed As Boolean, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            boolAltPackUsed = CType(results(0),Boolean)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' CompanyDetailByLocation returns a DataTable, so its single ByRef parameter, strMessage,
        ''' sits in slot 1 after the table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyDetailByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyDetailByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is the third of five arguments and goes out with the caller's value.
            Dim results() As Object = Me.Invoke("CompanyDetailByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName})
            ' Slot 1 holds the message, and slot 0 holds the table returned on the next line.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The argument order matches CompanyDetailByLocation.
        ''' </summary>
        Public Function BeginCompanyDetailByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyDetailByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same layout as the synchronous call: message from slot 1, table from slot 0.
        ''' </summary>
        Public Function EndCompanyDetailByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' CompanyListByUser sends no ID, only the access code, message, module name and user name,
        ''' in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyListByUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyListByUser(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Reply layout: table in slot 0, message in slot 1.
            Dim results() As Object = Me.Invoke("CompanyListByUser", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same four arguments as CompanyListByUser, sent without blocking.
        ''' </summary>
        Public Function BeginCompanyListByUser(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyListByUser", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 1 and returns the table from slot 0.
        ''' </summary>
        Public Function EndCompanyListByUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' CountriesList has the same argument shape as CompanyListByUser but is bound to its own
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CountriesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CountriesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Four arguments go out in declaration order, and the reply holds the table then the
            ' message.
            Dim results() As Object = Me.Invoke("CountriesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. strMessage is an input only here.
        ''' </summary>
        Public Function BeginCountriesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CountriesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message from slot 1, table from slot 0.
        ''' </summary>
        Public Function EndCountriesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes a company ID, and strPageName is sent between strModuleName and strUserName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerByCompanyIDList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerByCompanyIDList(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments in declaration order. strMessage is third and is sent with the
            ' caller's value.
            Dim results() As Object = Me.Invoke("CustomerByCompanyIDList", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same six arguments as CustomerByCompanyIDList, sent without blocking.
        ''' </summary>
        Public Function BeginCustomerByCompanyIDList(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CustomerByCompanyIDList", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks slot 1 into the message and returns slot 0 as the table.
        ''' </summary>
        Public Function EndCustomerByCompanyIDList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes a company ID but no page name, so five arguments are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLeaseSKUsByCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLeaseSKUsByCompany(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The reply holds the table in slot 0 and the message in slot 1.
            Dim results() As Object = Me.Invoke("GetLeaseSKUsByCompany", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form with the same argument order as GetLeaseSKUsByCompany.
        ''' </summary>
        Public Function BeginGetLeaseSKUsByCompany(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLeaseSKUsByCompany", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message and table as in the synchronous call.
        ''' </summary>
        Public Function EndGetLeaseSKUsByCompany(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intLookUpUserID and strLookUpModuleName are query inputs. They are separate from
        ''' strModuleName and strUserName, which are sent on the other calls in this class as well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetModuleFeaturesByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetModuleFeaturesByUserID(ByVal strAccessCode As String, ByVal intLookUpUserID As Integer, ByVal strLookUpModuleName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Seven arguments in declaration order, with strMessage fourth.
            Dim results() As Object = Me.Invoke("GetModuleFeaturesByUserID", New Object() {strAccessCode, intLookUpUserID, strLookUpModuleName, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same seven arguments, sent without blocking.
        ''' </summary>
        Public Function BeginGetModuleFeaturesByUserID(ByVal strAccessCode As String, ByVal intLookUpUserID As Integer, ByVal strLookUpModuleName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetModuleFeaturesByUserID", New Object() {strAccessCode, intLookUpUserID, strLookUpModuleName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message from slot 1, table from slot 0.
        ''' </summary>
        Public Function EndGetModuleFeaturesByUserID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The country ID is declared as Long, as are the SKU and location IDs of
        ''' InventoryOnHandRTIs. The Begin form uses the same type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatesByCountryID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatesByCountryID(ByVal strAccessCode As String, ByVal lngCountryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments in declaration order. The reply holds the table and then the message.
            Dim results() As Object = Me.Invoke("GetStatesByCountryID", New Object() {strAccessCode, lngCountryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. lngCountryID keeps its Long type to match the synchronous method's
        ''' layout.
        ''' </summary>
        Public Function BeginGetStatesByCountryID(ByVal strAccessCode As String, ByVal lngCountryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetStatesByCountryID", New Object() {strAccessCode, lngCountryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 1 and returns the table from slot 0.
        ''' </summary>
        Public Function EndGetStatesByCountryID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here strPageName comes last, after strUsername. CustomerByCompanyIDList, for example,
        ''' sends the page name before the user name, so each array must follow its own method's
        ''' declaration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScannerLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScannerLocationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Five arguments in declaration order, with page name last.
            Dim results() As Object = Me.Invoke("ScannerLocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same five arguments and order as ScannerLocationList.
        ''' </summary>
        Public Function BeginScannerLocationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScannerLocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Message from slot 1, table from slot 0.
        ''' </summary>
        Public Function EndScannerLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' LocationList has the same argument shape and order as ScannerLocationList but is bound
        ''' to the LocationList SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Page name is last in the array. The reply carries the table in slot 0 and the
            ' message in slot 1.
            Dim results() As Object = Me.Invoke("LocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
