' Exposes the operations of a remote SOAP service as typed methods on a partial client class
' derived from SoapHttpClientProtocol. The operations cover order reassignment and release,
' company, customer, country, state, location and SKU lookups, and order and shipment-notice
' imports. Each operation has a blocking form built on Invoke, and most also have a Begin/End pair
' built on BeginInvoke and EndInvoke. Arguments go out as a positional object array in signature
' order. Replies come back as an object array holding the return value first, when there is one,
' then each ByRef parameter in declared order, and every operation reports a status message
' through strMessage.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub EndRRPAccept(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the asynchronous call completes and rethrows any exception
            ' the call raised, so a failed request surfaces here rather than in the Begin call. It
            ' must receive the IAsyncResult that this same client instance returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This operation has no return value, so the reply array holds only the ByRef message,
            ' at index 0; a Nothing element reaches the caller as Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RRPRelease", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub RRPRelease(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Invoke looks up the operation's SOAP metadata by this name string, which must equal
            ' the attributed method's own name. The array elements are matched to parameters by
            ' position, and strMessage is sent with its current value because a ByRef parameter
            ' travels both ways.
            Dim results() As Object = Me.Invoke("RRPRelease", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub, this call has no return slot, so the first element of the reply is the
            ' returned message. For example, a reply of {"Released"} sets strMessage to
            ' "Released".
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRRPRelease(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is taken ByVal here because only its outgoing value matters at this
            ' point; the service's reply is read later through EndRRPRelease. The call returns at
            ' once, the callback fires on completion, and asyncState is handed back through the
            ' IAsyncResult's AsyncState.
            Return Me.BeginInvoke("RRPRelease", New Object() {strAccessCode, intMRPID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndRRPRelease(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pass the IAsyncResult from BeginRRPRelease on this same instance; EndInvoke waits if
            ' the call has not finished yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 again, because the operation has no return value and strMessage is its only
            ' ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MRPReAssignOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub MRPReAssignOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' strMessage sits sixth, between the user name and the module name, because the array
            ' must follow this signature exactly. Moving the message in the signature without
            ' moving it here would shift every later value into the wrong element.
            Dim results() As Object = Me.Invoke("MRPReAssignOrder", New Object() {strAccessCode, intMRPID, intLocationID, strNotes, strUserName, strMessage, strModuleName, strPageName})
            ' The only ByRef parameter of a Sub lands at index 0 of the reply.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginMRPReAssignOrder(ByVal strAccessCode As String, ByVal intMRPID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array here mirrors the synchronous overload element for element. If the two
            ' orders differed, the same operation would receive different values depending on
            ' which form was used.
            Return Me.BeginInvoke("MRPReAssignOrder", New Object() {strAccessCode, intMRPID, intLocationID, strNotes, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndMRPReAssignOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows a SOAP fault or transport error from the completed call, so
            ' callers wrap this call and not the Begin call for error handling.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reassignment status message is the only value the reply carries.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReAssignOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub ReAssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByRef boolAltPackUsed As Boolean, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Two ByRef parameters are sent with their current values and read back:
            ' boolAltPackUsed and strMessage. The order ID, detail ID and location ID go out only
            ' as plain integers.
            Dim results() As Object = Me.Invoke("ReAssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strNotes, boolAltPackUsed, strUserName, strMessage, strModuleName, strPageName})
            ' Reply slots follow declaration order among ByRef parameters, so boolAltPackUsed,
            ' declared first, comes back at index 0. For example, a reply of {True, "Done"} sets
            ' the flag to True and the message to "Done"; a Nothing element would convert to
            ' False.
            boolAltPackUsed = CType(results(0),Boolean)
            ' strMessage is declared after boolAltPackUsed, so it comes from index 1 even though
            ' this is a Sub.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginReAssignOrder(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal intOrderID As Integer, ByVal intLocationID As Integer, ByVal strNotes As String, ByVal boolAltPackUsed As Boolean, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both former ByRef values are taken ByVal here, and their initial values are still
            ' sent. The updated flag and message are available only through EndReAssignOrder.
            Return Me.BeginInvoke("ReAssignOrder", New Object() {strAccessCode, intOrderDetailID, intOrderID, intLocationID, strNotes, boolAltPackUsed, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EndReAssignOrder(ByVal asyncResult As System.IAsyncResult, ByRef boolAltPackUsed As Boolean, ByRef strMessage As String)
            ' EndInvoke hands back the same two-element array that the synchronous form reads.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous form, index 0 is the alternate-pack flag; swapping indices
            ' with the message would make CType try to turn a String into a Boolean.
            boolAltPackUsed = CType(results(0),Boolean)
            ' Index 1 carries the status message.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyDetailByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function CompanyDetailByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This operation takes no page name, so only five values are sent, and the message is
            ' third in the array, matching the signature.
            Dim results() As Object = Me.Invoke("CompanyDetailByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName})
            ' In a Function the return value takes index 0, which pushes the ByRef message to
            ' index 1. Reading index 0 here would try to cast a DataTable to String.
            strMessage = CType(results(1),String)
            ' The DataTable at index 0 is the function's result; a Nothing element becomes a
            ' Nothing table, which callers must handle before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCompanyDetailByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The location ID and the outgoing message are sent in the same positions as in the
            ' blocking call.
            Return Me.BeginInvoke("CompanyDetailByLocation", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndCompanyDetailByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The array has the same layout as the synchronous reply: the table first, then the
            ' message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Set the message before returning so the caller gets both values from one End call.
            strMessage = CType(results(1),String)
            ' The cast fails at run time if the reply's first element is something other than a
            ' DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyListByUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function CompanyListByUser(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Parameter names become element names in the wrapped literal request, and XML names
            ' are case-sensitive. So strUsername here, unlike strUserName elsewhere, must keep its
            ' exact spelling to match what the service expects.
            Dim results() As Object = Me.Invoke("CompanyListByUser", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            ' The message is second in the reply because the returned table occupies index 0.
            strMessage = CType(results(1),String)
            ' Returns the list table produced by the service for this user.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCompanyListByUser(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The signature carries no company or page filter; only the access code, message,
            ' module and user name are sent.
            Return Me.BeginInvoke("CompanyListByUser", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndCompanyListByUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the BeginCompanyListByUser call and rethrows its failure, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message, as in every DataTable-returning call in this class.
            strMessage = CType(results(1),String)
            ' A Nothing reply element yields Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CountriesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function CountriesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' This call has the same argument shape as CompanyListByUser, with no filter value, so
            ' the service decides the content from the access code and context names alone.
            Dim results() As Object = Me.Invoke("CountriesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            ' Return value first, message second.
            strMessage = CType(results(1),String)
            ' Returns the countries table; CType performs no column or shape check.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCountriesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Queued without blocking; the callback runs when the reply arrives.
            Return Me.BeginInvoke("CountriesList", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndCountriesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must be given the IAsyncResult that BeginCountriesList returned on this instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message from index 1.
            strMessage = CType(results(1),String)
            ' Table from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CustomerByCompanyIDList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function CustomerByCompanyIDList(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The company ID is an Integer, so it is serialized as a 32-bit value and must fit
            ' that range.
            Dim results() As Object = Me.Invoke("CustomerByCompanyIDList", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the returned table, so it is at index 1.
            strMessage = CType(results(1),String)
            ' Returns the customer table for the given company ID.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCustomerByCompanyIDList(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same six values as the blocking call, in the same order, plus the callback and
            ' state.
            Return Me.BeginInvoke("CustomerByCompanyIDList", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndCustomerByCompanyIDList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke completes the call started by BeginCustomerByCompanyIDList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply's second element is the message.
            strMessage = CType(results(1),String)
            ' The first element is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLeaseSKUsByCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetLeaseSKUsByCompany(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strUsername again uses lower-case n, and that spelling is what the request element
            ' is named after.
            Dim results() As Object = Me.Invoke("GetLeaseSKUsByCompany", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strUsername})
            ' The table is at index 0, so the message comes from index 1.
            strMessage = CType(results(1),String)
            ' Returns the lease SKU table for the company.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetLeaseSKUsByCompany(ByVal strAccessCode As String, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The outgoing message value is captured here; any later change to the caller's
            ' variable has no effect on this request.
            Return Me.BeginInvoke("GetLeaseSKUsByCompany", New Object() {strAccessCode, intCompanyID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndGetLeaseSKUsByCompany(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any failure of the asynchronous call is raised here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetModuleFeaturesByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetModuleFeaturesByUserID(ByVal strAccessCode As String, ByVal intLookUpUserID As Integer, ByVal strLookUpModuleName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intLookUpUserID and strLookUpModuleName are sent as their own elements, separate
            ' from the trailing strModuleName, strPageName and strUserName that every other call
            ' also sends. The code does not link the two groups.
            Dim results() As Object = Me.Invoke("GetModuleFeaturesByUserID", New Object() {strAccessCode, intLookUpUserID, strLookUpModuleName, strMessage, strModuleName, strPageName, strUserName})
            ' The returned message is the second reply element.
            strMessage = CType(results(1),String)
            ' Returns the table of features the service reports.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetModuleFeaturesByUserID(ByVal strAccessCode As String, ByVal intLookUpUserID As Integer, ByVal strLookUpModuleName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The lookup pair goes out in the second and third positions, just as in the
            ' synchronous overload.
            Return Me.BeginInvoke("GetModuleFeaturesByUserID", New Object() {strAccessCode, intLookUpUserID, strLookUpModuleName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndGetModuleFeaturesByUserID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the call; pair it with the matching Begin on the same instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message from index 1.
            strMessage = CType(results(1),String)
            ' Table from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatesByCountryID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function GetStatesByCountryID(ByVal strAccessCode As String, ByVal lngCountryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The country ID is a Long, so it is serialized as a 64-bit value, unlike the Integer
            ' IDs of other calls.
            Dim results() As Object = Me.Invoke("GetStatesByCountryID", New Object() {strAccessCode, lngCountryID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 is the message because the states table takes index 0.
            strMessage = CType(results(1),String)
            ' Returns the states table for the country ID.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetStatesByCountryID(ByVal strAccessCode As String, ByVal lngCountryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngCountryID keeps its Long type on the asynchronous path too, so both forms send
            ' the same element type.
            Return Me.BeginInvoke("GetStatesByCountryID", New Object() {strAccessCode, lngCountryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndGetStatesByCountryID(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the reply arrives if it has not already.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScannerLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ScannerLocationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' Here the page name comes after the user name, the reverse of
            ' CustomerByCompanyIDList, and the array follows this signature rather than a shared
            ' order.
            Dim results() As Object = Me.Invoke("ScannerLocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            ' As in other DataTable calls, the message sits behind the result.
            strMessage = CType(results(1),String)
            ' Returns the scanner location table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginScannerLocationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array keeps the user-then-page order of the synchronous form.
            Return Me.BeginInvoke("ScannerLocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndScannerLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Ends the call begun by BeginScannerLocationList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function LocationList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String) As System.Data.DataTable
            ' The argument shape matches ScannerLocationList, but the operation name differs, so
            ' the request goes to a different SOAP action.
            Dim results() As Object = Me.Invoke("LocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName})
            ' Message from the second reply slot.
            strMessage = CType(results(1),String)
            ' Returns the location table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same five values without blocking.
            Return Me.BeginInvoke("LocationList", New Object() {strAccessCode, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the location list request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderDetailSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function OrderDetailSummary(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code, the order detail ID, the message, the module and the user name
            ' are sent; there is no page name.
            Dim results() As Object = Me.Invoke("OrderDetailSummary", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strUserName})
            ' Message at index 1, behind the returned summary.
            strMessage = CType(results(1),String)
            ' Returns the summary table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderDetailSummary(ByVal strAccessCode As String, ByVal intOrderDetailID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the summary request; read its result through EndOrderDetailSummary.
            Return Me.BeginInvoke("OrderDetailSummary", New Object() {strAccessCode, intOrderDetailID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndOrderDetailSummary(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke surfaces any error from the summary call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function OrderImport(ByVal strAccessCode As String, ByVal strOrderDate As String, ByVal strPONumber As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDeliveryDate As String, ByVal strTriggerNumber As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Dates, quantity and the other order fields are passed as strings with no parsing or
            ' checking on the client, so their format reaches the service exactly as the caller
            ' gives it. The location ID alone is typed, as a Long.
            Dim results() As Object = Me.Invoke("OrderImport", New Object() {strAccessCode, strOrderDate, strPONumber, strSKU, strQuantity, strDeliveryDate, strTriggerNumber, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Even for an import, the reply puts the returned table first and the message second.
            strMessage = CType(results(1),String)
            ' Returns the table the service sends back for this import.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrderImport(ByVal strAccessCode As String, ByVal strOrderDate As String, ByVal strPONumber As String, ByVal strSKU As String, ByVal strQuantity As String, ByVal strDeliveryDate As String, ByVal strTriggerNumber As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The twelve arguments keep the synchronous order, and strMessage stays ninth.
            Return Me.BeginInvoke("OrderImport", New Object() {strAccessCode, strOrderDate, strPONumber, strSKU, strQuantity, strDeliveryDate, strTriggerNumber, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndOrderImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Finishes the import begun by BeginOrderImport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ASNImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Function ASNImport(ByVal strAccessCode As String, ByVal strDate As String, ByVal strShipmentID As String, ByVal strLocationID As String, ByVal strRTI As String, ByVal strQuantity As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Two location values are sent: strLocationID as text in the fourth position and
            ' lngLocationID as a Long in the seventh. The code does not relate them, and both are
            ' always included.
            Dim results() As Object = Me.Invoke("ASNImport", New Object() {strAccessCode, strDate, strShipmentID, strLocationID, strRTI, strQuantity, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The message follows the returned table at index 1.
            strMessage = CType(results(1),String)
            ' Returns the table produced by the shipment-notice import.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginASNImport(ByVal strAccessCode As String, ByVal strDate As String, ByVal strShipmentID As String, ByVal strLocationID As String, ByVal strRTI As String, ByVal strQuantity As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same eleven values in the same order as the blocking form.
            Return Me.BeginInvoke("ASNImport", New Object() {strAccessCode, strDate, strShipmentID, strLocationID, strRTI, strQuantity, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Overloads Function EndASNImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the shipment-notice import and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            ' Table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderRequestSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Overloads Sub OrderRequestSKU(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The SKU ID is a Long, and the call blocks until the service replies or throws.
            Dim results() As Object = Me.Invoke("OrderRequestSKU", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' As a Sub with one ByRef parameter, the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
