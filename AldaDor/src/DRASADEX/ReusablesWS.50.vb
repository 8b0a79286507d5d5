' Wraps a set of SOAP web-service operations as client methods: company profile saves, plus grid,
' detail, save and delete calls for RMA causes, RMA reasons and ticket email rules. Most
' operations have a blocking method that calls Invoke and a Begin/End pair that calls BeginInvoke
' and EndInvoke, so a request can run without holding the caller's thread. Each call packs its
' arguments into an object array in the server's parameter order. Each reply comes back as an
' object array read by position: the return value first when there is one, then each ByRef
' argument in declaration order. The code declares no fields, so the only shared state is the
' inherited protocol object, and an End method must receive the IAsyncResult from its matching
' Begin method.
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
        
        '''<remarks/>
        Public Function BeginCompanyProfileSaveCompanyDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strCompanyName As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strCompanyWebSite As String, ByVal strSupplierNumber As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal bytCompanyImage() As Byte, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the company details save without waiting. strMessage is sent as an ordinary
            ' input because a Begin call cannot write back to the caller; the server's message is
            ' only available from EndCompanyProfileSaveCompanyDetails. The 18 values must stay in
            ' this order, since the array is matched to the operation's parameters by position,
            ' and the image bytes travel in the request like any other argument.
            Return Me.BeginInvoke("CompanyProfileSaveCompanyDetails", New Object() {strAccessCode, intCompanyProfileID, strCompanyName, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strCompanyWebSite, strSupplierNumber, strModuleName, strUserName, bytCompanyImage, strMessage}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCompanyProfileSaveCompanyDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke waits until the request started by the Begin call finishes and rethrows
            ' any failure it hit, so errors surface here rather than at the Begin call. The slots
            ' read below assume the IAsyncResult came from BeginCompanyProfileSaveCompanyDetails.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds strMessage because slot 0 is taken by the Boolean return value; a null
            ' message converts to Nothing.
            strMessage = CType(results(1),String)
            ' Under VB conversion rules a null in slot 0 becomes False rather than raising an
            ' error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyProfileSaveBillingDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyProfileSaveBillingDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strModuleName As String, ByVal strUserName As String, ByRef strMessage As String) As Boolean
            ' Sends the billing details synchronously and blocks until the reply arrives or the
            ' request fails. Unlike the company details save, this list has no company name,
            ' website, supplier number or image. strMessage is included because a ByRef parameter
            ' is both sent and received, so its incoming value goes to the server as it stands.
            Dim results() As Object = Me.Invoke("CompanyProfileSaveBillingDetails", New Object() {strAccessCode, intCompanyProfileID, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strModuleName, strUserName, strMessage})
            ' The reply has two slots, 0 for the Boolean return and 1 for strMessage, so the
            ' message is assigned to the caller's variable first.
            strMessage = CType(results(1),String)
            ' strMessage is assigned before this cast, so the caller keeps the server's message
            ' even if converting the return value throws.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginCompanyProfileSaveBillingDetails(ByVal strAccessCode As String, ByVal intCompanyProfileID As Integer, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal intCountryId As Integer, ByVal strPhoneNumber As String, ByVal strCity As String, ByVal intState As Integer, ByVal strZipCode As String, ByVal strXCoOrdinate As String, ByVal strYCoOrdinate As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous counterpart of CompanyProfileSaveBillingDetails, with the same 14
            ' values in the same order. strMessage is ByVal because its reply can only come back
            ' through EndCompanyProfileSaveBillingDetails. The callback, if given, runs when the
            ' request completes, and asyncState is carried in the returned IAsyncResult so the
            ' caller can tell requests apart.
            Return Me.BeginInvoke("CompanyProfileSaveBillingDetails", New Object() {strAccessCode, intCompanyProfileID, strAddressLine1, strAddressLine2, intCountryId, strPhoneNumber, strCity, intState, strZipCode, strXCoOrdinate, strYCoOrdinate, strModuleName, strUserName, strMessage}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCompanyProfileSaveBillingDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Blocks until the billing save finishes, if it has not already, then returns the
            ' reply array; a SOAP fault or transport error from the request is thrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same layout as the synchronous call: slot 1 is strMessage, written to the
            ' caller's ByRef variable.
            strMessage = CType(results(1),String)
            ' Slot 0 is the Boolean result of the save.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMACauseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Requests one page of RMA cause rows. The record bounds, status filter, filter text,
            ' sort column and sort direction are forwarded unchanged, so any checking of them
            ' happens on the server. intTotalRecCount and strMessage sit between sortdir and
            ' strModuleName because the array must follow the server's parameter order exactly.
            Dim results() As Object = Me.Invoke("RMACauseGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With a DataTable return in slot 0, the two ByRef arguments follow in declaration
            ' order: slot 1 is intTotalRecCount and slot 2 is strMessage. For a reply of {table,
            ' 57, Nothing}, the caller's count becomes 57 and its message becomes Nothing. A null
            ' count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Reading the slots in another order would assign the count and the message to the
            ' wrong variables or make the conversion fail.
            strMessage = CType(results(2),String)
            ' The table itself is slot 0; if the server sends no table, the method returns Nothing
            ' rather than an empty DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRMACauseGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the RMA cause grid request without blocking. intTotalRecCount and strMessage
            ' are ByVal here: their current values are sent, and the server's values come back
            ' only through EndRMACauseGridView.
            Return Me.BeginInvoke("RMACauseGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRMACauseGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the grid request and returns its reply array, throwing here if the call
            ' failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the total record count, set on the caller's ByRef variable.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 is the message text.
            strMessage = CType(results(2),String)
            ' Slot 0 is the page of rows as a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMACauseDetail(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Fetches a single RMA cause by its Long ID; strMessage is sent with its current value
            ' and replaced by the server's reply.
            Dim results() As Object = Me.Invoke("RMACauseDetail", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 is strMessage because slot 0 carries the DataTable.
            strMessage = CType(results(1),String)
            ' Nothing here checks the row count, so an ID with no match shows up only in what the
            ' server returns.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRMACauseDetail(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the RMA cause detail request with the same six values as RMACauseDetail, in
            ' the same order.
            Return Me.BeginInvoke("RMACauseDetail", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRMACauseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the detail request to finish and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' strMessage is in slot 1, after the table.
            strMessage = CType(results(1),String)
            ' The detail DataTable comes from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMACauseSave(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strRMACause As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Saves an RMA cause. The ID is passed ByVal, so unlike TicketEmailRuleSave no ID
            ' value comes back to the caller, and only strMessage is returned.
            Dim results() As Object = Me.Invoke("RMACauseSave", New Object() {strAccessCode, lngRMACauseID, strRMACause, strMessage, strModuleName, strPageName, strUsername})
            ' This is a Sub with no return value, so the first ByRef argument takes slot 0; here
            ' that is strMessage, the only value in the reply.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRMACauseSave(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strRMACause As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the RMA cause save without waiting; EndRMACauseSave must be called with the
            ' result to get strMessage and to see any error.
            Return Me.BeginInvoke("RMACauseSave", New Object() {strAccessCode, lngRMACauseID, strRMACause, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRMACauseSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the save completes and rethrows any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is strMessage, since a Sub reply has no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMACauseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMACauseDelete(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Deletes an RMA cause by ID; the outcome is reported only through strMessage, as no
            ' value is returned.
            Dim results() As Object = Me.Invoke("RMACauseDelete", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the sole reply slot, index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRMACauseDelete(ByVal strAccessCode As String, ByVal lngRMACauseID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the delete asynchronously with the same argument order as RMACauseDelete.
            Return Me.BeginInvoke("RMACauseDelete", New Object() {strAccessCode, lngRMACauseID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRMACauseDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the delete and rethrows any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Takes strMessage from slot 0 of the reply.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMAReasonGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Uses the same request shape as RMACauseGridView but calls the RMAReasonGridView
            ' operation. Record bounds, status filter, filter text and sort settings are forwarded
            ' unchanged, with the ByRef count and message at zero-based positions 7 and 8.
            Dim results() As Object = Me.Invoke("RMAReasonGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the total record count; a null converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 is strMessage.
            strMessage = CType(results(2),String)
            ' Slot 0 is the page of RMA reason rows, or Nothing if the server sends no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRMAReasonGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the RMA reason grid request; the count and message are sent ByVal and
            ' returned only by EndRMAReasonGridView.
            Return Me.BeginInvoke("RMAReasonGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRMAReasonGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for completion and rethrows any request error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 carries the total count for the grid's paging.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 carries the server's message.
            strMessage = CType(results(2),String)
            ' Slot 0 is the DataTable of reason rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RMAReasonDetail(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Fetches one RMA reason by its Long ID, sending strMessage and receiving the server's
            ' value in its place.
            Dim results() As Object = Me.Invoke("RMAReasonDetail", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 is strMessage, after the table in slot 0.
            strMessage = CType(results(1),String)
            ' Returns the reason detail table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRMAReasonDetail(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the RMA reason detail request with the same values, in the same order, as
            ' RMAReasonDetail.
            Return Me.BeginInvoke("RMAReasonDetail", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRMAReasonDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the detail request ends and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the message.
            strMessage = CType(results(1),String)
            ' Slot 0 is the detail DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMAReasonSave(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strRMAReason As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Saves an RMA reason's text under the given ID; as with RMACauseSave, only strMessage
            ' comes back.
            Dim results() As Object = Me.Invoke("RMAReasonSave", New Object() {strAccessCode, lngRMAReasonID, strRMAReason, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage occupies slot 0 because the Sub has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRMAReasonSave(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strRMAReason As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the reason save without waiting; strMessage is sent ByVal and the reply is
            ' read in EndRMAReasonSave.
            Return Me.BeginInvoke("RMAReasonSave", New Object() {strAccessCode, lngRMAReasonID, strRMAReason, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRMAReasonSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the save and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RMAReasonDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RMAReasonDelete(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Deletes an RMA reason by ID, reporting only through strMessage.
            Dim results() As Object = Me.Invoke("RMAReasonDelete", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername})
            ' The single reply slot is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRMAReasonDelete(ByVal strAccessCode As String, ByVal lngRMAReasonID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the reason delete asynchronously; argument order matches RMAReasonDelete.
            Return Me.BeginInvoke("RMAReasonDelete", New Object() {strAccessCode, lngRMAReasonID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRMAReasonDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the delete and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketEmailRuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Requests a page of ticket email rules with the same twelve-value layout as the two
            ' RMA grids, so the same paging, filter and sort values work for all three grid
            ' operations.
            Dim results() As Object = Me.Invoke("TicketEmailRuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the total count of matching rules; a null converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 is strMessage.
            strMessage = CType(results(2),String)
            ' Slot 0 is the page of rule rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketEmailRuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the rule grid request; count and message go out ByVal and come back only
            ' through EndTicketEmailRuleGridView.
            Return Me.BeginInvoke("TicketEmailRuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketEmailRuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the grid request and rethrows any error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 sets the caller's total count.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 sets the caller's message.
            strMessage = CType(results(2),String)
            ' Slot 0 is the rule rows as a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TicketEmailRuleDetail(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Fetches one ticket email rule by its Long ID, sending and receiving strMessage.
            Dim results() As Object = Me.Invoke("TicketEmailRuleDetail", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 1 is strMessage because the table occupies slot 0.
            strMessage = CType(results(1),String)
            ' Returns the rule detail table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTicketEmailRuleDetail(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the rule detail request with the same six values as TicketEmailRuleDetail.
            Return Me.BeginInvoke("TicketEmailRuleDetail", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTicketEmailRuleDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the message.
            strMessage = CType(results(1),String)
            ' Slot 0 is the detail DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketEmailRuleSave(ByVal strAccessCode As String, ByRef lngTicketEmailRuleID As Long, ByVal strTicketType As String, ByVal intCategoryID As Integer, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Saves a ticket email rule from its ticket type and its category, location and user
            ' IDs. lngTicketEmailRuleID is ByRef, so its current value is sent and afterwards the
            ' caller's variable holds whatever the server returned.
            Dim results() As Object = Me.Invoke("TicketEmailRuleSave", New Object() {strAccessCode, lngTicketEmailRuleID, strTicketType, intCategoryID, intLocationID, intUserID, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, the ByRef arguments fill the reply in declaration order: slot
            ' 0 is the rule ID and slot 1 the message. For a reply of {42, Nothing},
            ' lngTicketEmailRuleID becomes 42 and strMessage becomes Nothing; a null ID would
            ' convert to 0.
            lngTicketEmailRuleID = CType(results(0),Long)
            ' Slot 1 is strMessage, after the ID.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketEmailRuleSave(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByVal strTicketType As String, ByVal intCategoryID As Integer, ByVal intLocationID As Integer, ByVal intUserID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both lngTicketEmailRuleID and strMessage are ByVal here, so their updated values are
            ' only available through the ByRef arguments of EndTicketEmailRuleSave.
            Return Me.BeginInvoke("TicketEmailRuleSave", New Object() {strAccessCode, lngTicketEmailRuleID, strTicketType, intCategoryID, intLocationID, intUserID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketEmailRuleSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTicketEmailRuleID As Long, ByRef strMessage As String)
            ' Waits for the save to finish and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is the rule ID returned by the server.
            lngTicketEmailRuleID = CType(results(0),Long)
            ' Slot 1 is the message.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketEmailRuleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketEmailRuleDelete(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Deletes a ticket email rule by ID, returning only strMessage.
            Dim results() As Object = Me.Invoke("TicketEmailRuleDelete", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is slot 0 of the reply.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketEmailRuleDelete(ByVal strAccessCode As String, ByVal lngTicketEmailRuleID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the rule delete asynchronously with the same argument order as
            ' TicketEmailRuleDelete.
            Return Me.BeginInvoke("TicketEmailRuleDelete", New Object() {strAccessCode, lngTicketEmailRuleID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketEmailRuleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the delete and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
