' Client proxy that calls a SOAP web service over HTTP for contract records and their income,
' expense, rule and location lists, plus a save and a delete for contract locations and a save for
' contract expenses. Each operation follows one pattern: the synchronous method packs its
' arguments into an object array in signature order and passes it to the base class's Invoke,
' which sends a document-literal wrapped request. Invoke returns an array whose slot 0 is the
' return value, followed by the ByRef parameters in declaration order, and the method copies those
' slots back. Begin/End pairs split the same call: Begin sends the request and returns an
' IAsyncResult, and End must be given that result to unpack the same array. Every call also
' carries an access code and module, page and user names.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
Partial Public Class ReusablesWS
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute supplies the SOAP action and the request and response namespaces. Invoke and
    ''' BeginInvoke locate this metadata through the "ContractDetail" string, so renaming this
    ''' method without changing that string here and in its Begin/End pair breaks all three.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractDetail(ByVal strAccessCode As String, ByVal lngContractID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
        ' The service binds values by position, so the array must follow the parameter order
        ' exactly. strMessage is sent with the request as well as read back, because a ByRef
        ' parameter is serialized in both directions.
        Dim results() As Object = Me.Invoke("ContractDetail", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName})
        ' strMessage is in slot 1 because slot 0 holds the function result. If Invoke throws on a
        ' SOAP fault or a transport failure, this line never runs and the caller's strMessage
        ' keeps its old value.
        strMessage = CType(results(1),String)
        ' The DataSet is read from the response XML. A Nothing in slot 0 is returned as Nothing
        ' rather than raising an error.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' strMessage is ByVal here because nothing can be written back until EndContractDetail runs.
    ''' callback fires when the response arrives, and asyncState is handed back on the IAsyncResult.
    ''' </summary>
    Public Function BeginContractDetail(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractDetail", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This must receive the IAsyncResult from BeginContractDetail. EndInvoke waits for the
    ''' response and rethrows any failure of the call; after that, the slots are laid out as in the
    ''' synchronous version.
    ''' </summary>
    Public Function EndContractDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    ''' <summary>
    ''' The paging bounds, filter strings, status filter, sort column and direction, and the
    ''' arrRuleIDs array are passed through untouched; only the service interprets them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal SystemFilterValues As String, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal arrRuleIDs As Integer(), ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' arrRuleIDs goes out as an array of ints, and a Nothing array is sent as such.
        ' intTotalRecCount and strMessage are both in/out, so their current values also travel
        ' with the request.
        Dim results() As Object = Me.Invoke("ContractGridView", New Object() {strAccessCode, intStartRec, intEndRec, SystemFilterValues, intStatusFilterID, filterDynamic, sortcolumn, sortdir, arrRuleIDs, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
        ' Two ByRef parameters mean two extra slots, in declaration order. For example, a response
        ' of a table, 250 and "OK" gives results {table, 250, "OK"}, so intTotalRecCount becomes
        ' 250 and strMessage becomes "OK".
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        ' The result is cast to DataTable, so the service's response must carry a table for this
        ' cast to succeed.
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' intTotalRecCount and strMessage become ByVal here and are sent only as input values. Their
    ''' returned values are available only through EndContractGridView.
    ''' </summary>
    Public Function BeginContractGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal SystemFilterValues As String, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal arrRuleIDs As Integer(), ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractGridView", New Object() {strAccessCode, intStartRec, intEndRec, SystemFilterValues, intStatusFilterID, filterDynamic, sortcolumn, sortdir, arrRuleIDs, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the same layout as ContractGridView: slot 1 is the count and slot 2 is the message.
    ''' Both ByRef arguments are left untouched if EndInvoke throws.
    ''' </summary>
    Public Function EndContractGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Has the same request and response shape as ContractGridView, but the list is scoped by
    ''' lngContractID and there are no system, status or rule filters. The paging and sort values
    ''' are passed through to the service unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' The order here must follow the signature, with intTotalRecCount before strMessage.
        ' Swapping them in the array would send each value under the wrong element.
        Dim results() As Object = Me.Invoke("ContractIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
        ' Slot 1 is the count and slot 2 is the message. This works because the return value takes
        ' slot 0 and the ByRef parameters follow in declaration order.
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' A plain-value twin of the synchronous signature, with callback and asyncState appended. The
    ''' array passed to BeginInvoke must stay identical to the one in ContractIncomeListFetch.
    ''' </summary>
    Public Function BeginContractIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pair with BeginContractIncomeListFetch. The slots unpack exactly as in the synchronous call.
    ''' </summary>
    Public Function EndContractIncomeListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Has the same signature and slot layout as ContractIncomeListFetch, under its own SOAP
    ''' action, so a change to one list fetch's parameters does not carry over to the others.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' lngContractID is a Long and is serialized as a 64-bit value. A service expecting a
        ' 32-bit value would not match this request.
        Dim results() As Object = Me.Invoke("ContractExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
        ' The count comes from slot 1; a Nothing there converts to 0 under VB conversion rules.
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' The callback receives the IAsyncResult, which must then be passed to
    ''' EndContractExpenseListFetch to obtain the table and the ByRef values.
    ''' </summary>
    Public Function BeginContractExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke rethrows a fault raised by the service, so callers of this End method need the
    ''' same error handling as the synchronous call.
    ''' </summary>
    Public Function EndContractExpenseListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Has the same shape as the income and expense list fetches, returning a paged table plus a
    ''' count and a message through two ByRef parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRuleListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' This array mirrors the twelve parameters in declaration order, and
        ' BeginContractRuleListFetch builds the identical array.
        Dim results() As Object = Me.Invoke("ContractRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
        ' As in the other list fetches, slot 1 is intTotalRecCount and slot 2 is strMessage.
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Only the initial values of intTotalRecCount and strMessage are sent here. The results come
    ''' back through EndContractRuleListFetch.
    ''' </summary>
    Public Function BeginContractRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the count and the message in the same slot order as ContractRuleListFetch.
    ''' </summary>
    Public Function EndContractRuleListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        intTotalRecCount = CType(results(1),Integer)
        strMessage = CType(results(2),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Unlike the other list fetches, this one has no total-count parameter, so its only ByRef
    ''' value is strMessage. Code copied from a sibling fetch would misread the slots here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' The paging values are sent, but no count comes back to size a pager.
        Dim results() As Object = Me.Invoke("ContractLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
        ' With a single ByRef parameter, strMessage sits in slot 1 right after the table.
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' The parameter list matches ContractLocationListFetch with callback and asyncState added.
    ''' </summary>
    Public Function BeginContractLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Only strMessage is unpacked, from slot 1, matching the synchronous layout.
    ''' </summary>
    Public Function EndContractLocationListFetch(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Returns a DataTable, whereas ContractDetail returns a DataSet. The CType target must match
    ''' what the service sends for the cast to succeed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' lngContractLocationID is a Long here, while ContractLocationSave takes the location key
        ' as an Integer. Values outside Integer range can be read here but not saved through that
        ' method.
        Dim results() As Object = Me.Invoke("ContractLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
        ' Slot 1 is the message and slot 0 the table, the same layout as ContractDetail.
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' strMessage is sent as a plain value; its returned text comes back only through
    ''' EndContractLocationDetail.
    ''' </summary>
    Public Function BeginContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke must receive the result from BeginContractLocationDetail. The two slots unpack as
    ''' in the synchronous call.
    ''' </summary>
    Public Function EndContractLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' The three nullable parameters carry XmlElement with IsNullable set to true, so a value
    ''' without HasValue is still written as an element marked nil rather than being left out. The
    ''' seven Boolean parameters are sent as separate elements, one per weekday.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intContractID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveDays As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intCarrierOverrideID As System.Nullable(Of Integer), ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strGridLocation As String) As Boolean
        ' This holds 24 values in signature order, with strGridLocation last after strUserName.
        ' The service matches elements by position within the wrapper, so any insertion must be
        ' made at the same place here and in BeginContractLocationSave.
        Dim results() As Object = Me.Invoke("ContractLocationSave", New Object() {strAccessCode, intContractLocationID, intContractID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, intCarrierOverrideID, strNotes, strMessage, strModuleName, strPageName, strUserName, strGridLocation})
        ' The function returns a Boolean, so strMessage is the only ByRef value and sits in slot
        ' 1.
        strMessage = CType(results(1),String)
        ' A Nothing in slot 0 converts to False under VB rules, so callers cannot tell a missing
        ' value from a refusal by the Boolean alone; strMessage can help.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' These parameters lack the XmlElement attributes, but BeginInvoke serializes using the
    ''' metadata of the attributed ContractLocationSave method, so nulls are still sent as nil
    ''' elements.
    ''' </summary>
    Public Function BeginContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intContractID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, ByVal intAutoReceiveDays As System.Nullable(Of Integer), ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, ByVal intCarrierOverrideID As System.Nullable(Of Integer), ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strGridLocation As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' This must be the same 24-value array as in ContractLocationSave, in the same order.
        Return Me.BeginInvoke("ContractLocationSave", New Object() {strAccessCode, intContractLocationID, intContractID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, intCarrierOverrideID, strNotes, strMessage, strModuleName, strPageName, strUserName, strGridLocation}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the Boolean result from slot 0 and strMessage from slot 1.
    ''' </summary>
    Public Function EndContractLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1),String)
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' This is a Sub, so the response has no return value, only the ByRef strMessage.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
        ' The request carries the location key and strMessage, along with the access code and
        ' module, page and user names.
        Dim results() As Object = Me.Invoke("ContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
        ' With no return value, slot 0 holds strMessage rather than a result. This is the one
        ' place in the class where the message is read from slot 0, so the index must not be
        ' copied from a function.
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' Even though the synchronous form is a Sub, this still returns an IAsyncResult, which must be
    ''' passed to EndContractLocationDelete.
    ''' </summary>
    Public Function BeginContractLocationDelete(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractLocationDelete", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads strMessage from slot 0, matching the Sub layout of ContractLocationDelete. Any fault
    ''' from the service is rethrown here.
    ''' </summary>
    Public Sub EndContractLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(0),String)
    End Sub
    
    ''' <summary>
    ''' The contract ID is an Integer here, whereas ContractExpenseListFetch takes a Long. Each must
    ''' match the schema the service declares for its own operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractExpenseList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' There are no paging or sort values, so the request holds only the contract ID and the
        ' common access and caller fields.
        Dim results() As Object = Me.Invoke("ContractExpenseList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName})
        ' Slot 1 holds strMessage after the table in slot 0.
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Sends the same six values as ContractExpenseList; the results come only through
    ''' EndContractExpenseList.
    ''' </summary>
    Public Function BeginContractExpenseList(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractExpenseList", New Object() {strAccessCode, intContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the same two slots as ContractExpenseList.
    ''' </summary>
    Public Function EndContractExpenseList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Keyed by lngContractPaidServiceID, and returns a single DataTable in slot 0 with the message
    ''' in slot 1.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
        ' The Long key is serialized as a 64-bit value, in second position after the access code.
        Dim results() As Object = Me.Invoke("ContractExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Passes the same values as ContractExpenseDetail, with callback and asyncState appended.
    ''' </summary>
    Public Function BeginContractExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ContractExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult from BeginContractExpenseDetail. It unpacks the table and the
    ''' message as in the synchronous call.
    ''' </summary>
    Public Function EndContractExpenseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
        Dim results() As Object = Me.EndInvoke(asyncResult)
        strMessage = CType(results(1),String)
        Return CType(results(0),System.Data.DataTable)
    End Function
    
    ''' <summary>
    ''' Unlike the other operations, strUserName comes before strMessage here, and strModuleName and
    ''' strPageName come after it. dcPricingModelValue travels as a decimal, and every key and
    ''' quantity is a Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ContractExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngContractID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
        ' These 27 values follow the signature exactly, with strUserName at position 24 and
        ' strMessage at 25. Reordering this array to match the other operations would put each
        ' value under the wrong element.
        Dim results() As Object = Me.Invoke("ContractExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngContractID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName})
        ' strMessage is the only ByRef parameter, so it is in slot 1 despite its later position in
        ' the parameter list, since slots count only the return value and ByRef parameters.
        strMessage = CType(results(1),String)
        ' A Nothing in slot 0 becomes False under VB conversion rules. If the call throws, nothing
        ' is returned and strMessage stays unchanged.
        Return CType(results(0),Boolean)
    End Function
    
End Class

End Namespace
