' Client-side SOAP proxy methods that call operations of a web service returning loop analysis,
' RTI and dashboard data as DataSet or DataTable objects. Each operation comes as three methods: a
' blocking call built on Invoke, and a Begin/End pair built on BeginInvoke and EndInvoke for
' asynchronous use, where End must receive the IAsyncResult that Begin returned. Arguments are
' packed into an object array in declared order and serialized according to the attributes on the
' blocking method. The reply comes back as an object array whose slot 0 is the return value and
' whose later slots are the ByRef parameters in order. Every operation carries an access code and
' trailing module, page and user names, and reports back through a ByRef message string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header the service dispatches on, and the
        ''' request and response elements are qualified with the given namespace. Wrapped style puts
        ''' all parameters as children of one element named after the operation, and Literal style
        ''' writes them as plain schema-shaped XML. Changing any of these without a matching change
        ''' on the service makes the request unrecognised.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopAnalysisByProgressionReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopAnalysisByProgressionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives and matches array entries
            ' to the declared parameters by position, so the array must list them in exactly the
            ' signature order. The ByRef values are sent as well, so whatever the caller holds in
            ' intTotalRecCount and strMessage goes out in the request. A SOAP fault from the
            ' service surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("LoopAnalysisByProgressionReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array holds the return value first and then the ByRef parameters in
            ' declaration order. With two ByRef parameters it has three slots, for example
            ' {DataSet, 240, "message"}, which sets the count to 240 here. If the slot holds
            ' Nothing, CType turns it into 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The return slot is cast last, after both ByRef variables are written, so the
            ' caller's variables are already updated even if this cast throws an
            ' InvalidCastException for an unexpected type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without waiting and returns at once. The ByRef parameters of
        ''' the blocking form become ByVal here because their values are only sent; the updated
        ''' values arrive through EndLoopAnalysisByProgressionReport. callback runs when the reply
        ''' is in, and asyncState is handed back through the IAsyncResult's AsyncState.
        ''' </summary>
        Public Function BeginLoopAnalysisByProgressionReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLoopID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopAnalysisByProgressionReport", New Object() {strAccessCode, intStartRec, intEndRec, lngLoopID, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be passed the IAsyncResult returned by BeginLoopAnalysisByProgressionReport.
        ''' EndInvoke waits if the call has not finished and rethrows any error the call met, so
        ''' exceptions appear here rather than in Begin.
        ''' </summary>
        Public Function EndLoopAnalysisByProgressionReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot layout as the blocking call, with slot 1 as the total record
            ' count and slot 2 as the message, because the reply array does not depend on how the
            ' call was started.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' GetLoopAnalysisData returns a DataTable rather than the DataSet of the report above. It
        ''' takes no paging, sorting or filter arguments, only the loop identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLoopAnalysisData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLoopAnalysisData(ByVal strAccessCode As String, ByVal lngLoopID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' With a single ByRef parameter the reply array has two slots: index 0 for the table
            ' and index 1 for strMessage.
            Dim results() As Object = Me.Invoke("GetLoopAnalysisData", New Object() {strAccessCode, lngLoopID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage travels as a plain input here; the caller gets the service's message only
        ''' from EndGetLoopAnalysisData.
        ''' </summary>
        Public Function BeginGetLoopAnalysisData(ByVal strAccessCode As String, ByVal lngLoopID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetLoopAnalysisData", New Object() {strAccessCode, lngLoopID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke yields the same two-slot array as Invoke, so the indices 0 and 1 below must
        ''' stay in step with the blocking method.
        ''' </summary>
        Public Function EndGetLoopAnalysisData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same shape as GetLoopAnalysisData but keyed by lngRTIID. That value is a Long and is
        ''' written as a 64-bit integer element in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIByTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIByTime(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name passed to Invoke must match this method's name, because Invoke
            ' looks up the serialization metadata of the attributed method by that name.
            Dim results() As Object = Me.Invoke("RTIByTime", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' BeginInvoke finds the operation's metadata through the attributed RTIByTime method, so
        ''' this method and EndRTIByTime need no attribute of their own.
        ''' </summary>
        Public Function BeginRTIByTime(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIByTime", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calling this before the call completes blocks the current thread until it does; called
        ''' from the completion callback, it returns at once.
        ''' </summary>
        Public Function EndRTIByTime(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardActivity filters by a duration identifier, a start and end date, and SKU,
        ''' location, device and user identifiers. The dates and identifiers are all passed as
        ''' strings, and this proxy neither parses nor checks them, so any format rules are the
        ''' service's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardActivity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardActivity(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eight filter values precede strMessage, so the array has twelve entries. Moving
            ' strMessage or swapping two filters would send each value under the wrong element
            ' name.
            Dim results() As Object = Me.Invoke("DashboardActivity", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName})
            ' There is only one ByRef parameter, so the message is in slot 1 even though it is the
            ' ninth argument sent. Reply slots count ByRef parameters, not all parameters.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same twelve values plus callback and asyncState. strMessage is ByVal because
        ''' its reply value is read in EndDashboardActivity.
        ''' </summary>
        Public Function BeginDashboardActivity(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardActivity", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Copies the message from slot 1 before returning the DataTable from slot 0, matching
        ''' DashboardActivity.
        ''' </summary>
        Public Function EndDashboardActivity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardCompleteShipments differs from DashboardActivity in two ways: it adds a
        ''' frequency identifier after the dates, and it takes separate ship-from and ship-to
        ''' location strings in place of location, device and user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCompleteShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCompleteShipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngFrequencyID As Long, ByVal strSKUID As String, ByVal strShipFromLocationID As String, ByVal strShipToLocationiD As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngFrequencyID sits fifth in the array, between strEndDate and strSKUID, mirroring
            ' the declaration. The ship-from value must precede ship-to, or the two are swapped on
            ' the wire.
            Dim results() As Object = Me.Invoke("DashboardCompleteShipments", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, lngFrequencyID, strSKUID, strShipFromLocationID, strShipToLocationiD, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors the blocking signature one for one before callback and asyncState, so any
        ''' parameter added to DashboardCompleteShipments has to be added here in the same position.
        ''' </summary>
        Public Function BeginDashboardCompleteShipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngFrequencyID As Long, ByVal strSKUID As String, ByVal strShipFromLocationID As String, ByVal strShipToLocationiD As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardCompleteShipments", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, lngFrequencyID, strSKUID, strShipFromLocationID, strShipToLocationiD, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from slot 1 and the table from slot 0 of the array EndInvoke returns.
        ''' </summary>
        Public Function EndDashboardCompleteShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same parameters as DashboardActivity in the same order; only the SOAPAction
        ''' and element names differ, so callers can build the filter values once for both.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardActivityPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardActivityPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array content is identical to DashboardActivity's; only the operation name
            ' string selects a different service operation.
            Dim results() As Object = Me.Invoke("DashboardActivityPercentage", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts DashboardActivityPercentage without blocking; the call must later be finished
        ''' with EndDashboardActivityPercentage.
        ''' </summary>
        Public Function BeginDashboardActivityPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardActivityPercentage", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault from the service is raised from EndInvoke here, not from the Begin call.
        ''' </summary>
        Public Function EndDashboardActivityPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardOpenShipments is filtered only by a location identifier string; its request has
        ''' no duration or date range.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenShipments(ByVal strAccessCode As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six entries in this order: access code, location, the outgoing message value, then
            ' module, page and user names.
            Dim results() As Object = Me.Invoke("DashboardOpenShipments", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message value passed in is sent unchanged; read the reply message from
        ''' EndDashboardOpenShipments.
        ''' </summary>
        Public Function BeginDashboardOpenShipments(ByVal strAccessCode As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardOpenShipments", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 1 carries the service's message and slot 0 the table; a Nothing message stays
        ''' Nothing after CType.
        ''' </summary>
        Public Function EndDashboardOpenShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same request shape as DashboardOpenShipments, sent under its own SOAPAction and element
        ''' names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenShipmentsPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenShipmentsPercentage(ByVal strAccessCode As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Array order matches DashboardOpenShipments entry for entry.
            Dim results() As Object = Me.Invoke("DashboardOpenShipmentsPercentage", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' callback may be Nothing, in which case the caller must call
        ''' EndDashboardOpenShipmentsPercentage itself, for example after waiting on the
        ''' IAsyncResult's AsyncWaitHandle.
        ''' </summary>
        Public Function BeginDashboardOpenShipmentsPercentage(ByVal strAccessCode As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardOpenShipmentsPercentage", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and copies the message out before returning the table.
        ''' </summary>
        Public Function EndDashboardOpenShipmentsPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardSupplierASN is filtered only by lngDurationID, without the date strings that
        ''' accompany the duration in DashboardActivity.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupplierASN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupplierASN(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six entries; the outgoing strMessage value is sent too, although for the caller it
            ' only matters as a reply value.
            Dim results() As Object = Me.Invoke("DashboardSupplierASN", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same values as the blocking call but starts asynchronously; results come from
        ''' EndDashboardSupplierASN.
        ''' </summary>
        Public Function BeginDashboardSupplierASN(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardSupplierASN", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 holds the table and slot 1 the message, as for every single-ByRef operation in
        ''' this class.
        ''' </summary>
        Public Function EndDashboardSupplierASN(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares DashboardSupplierASN's parameters; only the operation it names differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupplierASNPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupplierASNPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six entries in declaration order, with lngDurationID second.
            Dim results() As Object = Me.Invoke("DashboardSupplierASNPercentage", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' asyncState is not sent to the service; it only travels with the IAsyncResult for the
        ''' caller's use.
        ''' </summary>
        Public Function BeginDashboardSupplierASNPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardSupplierASNPercentage", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for completion if needed, then unpacks the message and table.
        ''' </summary>
        Public Function EndDashboardSupplierASNPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardActivityGrid adds paging, filtering, sorting and name and category filters to
        ''' the DashboardActivity filters, and returns one page plus the total count. Here
        ''' filterDynamic comes before sortcolumn and sortdir, whereas
        ''' LoopAnalysisByProgressionReport takes sortcolumn and sortdir first, so the two cannot
        ''' share a positional argument list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardActivityGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardActivityGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strName As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twenty entries; intTotalRecCount and strMessage are the sixteenth and seventeenth on
            ' the way out but come back in slots 1 and 2.
            Dim results() As Object = Me.Invoke("DashboardActivityGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' ByRef reply values are numbered from slot 1 in declaration order, and the count is
            ' declared before the message, so it is slot 1. For a reply {table, 57, "message"},
            ' the caller's intTotalRecCount becomes 57.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here; both are read back in
        ''' EndDashboardActivityGrid.
        ''' </summary>
        Public Function BeginDashboardActivityGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strName As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardActivityGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks two ByRef values, unlike the single-message End methods, so both the count and
        ''' the message variables must be supplied.
        ''' </summary>
        Public Function EndDashboardActivityGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardSupplierASNGrid pages, filters and sorts like DashboardActivityGrid, but its
        ''' only extra filters are strName and strCategory.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupplierASNGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupplierASNGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strName As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen entries; strName and strCategory follow sortdir and precede
            ' intTotalRecCount, as declared.
            Dim results() As Object = Me.Invoke("DashboardSupplierASNGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Takes the count from slot 1 and the message from slot 2, the same layout as the
            ' other paged calls.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same thirteen values, started asynchronously.
        ''' </summary>
        Public Function BeginDashboardSupplierASNGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strName As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardSupplierASNGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair with BeginDashboardSupplierASNGrid; reads the count before the message from the
        ''' EndInvoke array.
        ''' </summary>
        Public Function EndDashboardSupplierASNGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' DashboardAlternatePackaging takes no filter at all beyond the access code and the common
        ''' trailing names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardAlternatePackaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardAlternatePackaging(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five entries; strMessage is second, so it maps to the second parameter element.
            Dim results() As Object = Me.Invoke("DashboardAlternatePackaging", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same five values before callback and asyncState.
        ''' </summary>
        Public Function BeginDashboardAlternatePackaging(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DashboardAlternatePackaging", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call, copying slot 1 to strMessage and casting slot 0 to a DataTable.
        ''' </summary>
        Public Function EndDashboardAlternatePackaging(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
