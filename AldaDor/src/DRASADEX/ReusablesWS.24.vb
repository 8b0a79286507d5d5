' Calls operations of a remote SOAP service through the SoapHttpClientProtocol base class, and
' gets back data tables for cycle statistics, transaction cycle views, client setup screens and
' location SKU lists. Each operation follows one pattern. A synchronous method packs its arguments
' into an object array and calls Invoke. A Begin/End pair splits the same exchange: BeginInvoke
' starts the request, and EndInvoke waits for the reply and returns it. Every reply array read
' here holds the DataTable at index 0, followed by the ByRef values in their declared order, which
' are copied back to the caller. An IAsyncResult from a Begin call must be handed to the matching
' End call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Function BeginCycleSKUGridViewOwnerSubOwner(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal ownerid As Integer, ByVal subownerid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The library finds the operation by this name among the class's methods that carry a
            ' SOAP method attribute, so the text must match that method name exactly. The values
            ' are serialized by position, so the array must follow that method's parameter order.
            ' intTotalRecCount and strMessage are ByVal here, but their current values still go
            ' out in the request.
            Return Me.BeginInvoke("CycleSKUGridViewOwnerSubOwner", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, ownerid, subownerid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleSKUGridViewOwnerSubOwner(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply has arrived and rethrows any SOAP fault or
            ' transport error from the call. The asyncResult must be the one returned by
            ' BeginCycleSKUGridViewOwnerSubOwner.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the first ByRef output. For a reply array of {table, 240, "done"},
            ' intTotalRecCount becomes 240 and strMessage becomes "done". A Nothing in this slot
            ' converts to 0 under CType.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count because the ByRef parameters are declared in that
            ' order. If the indexes were swapped, the Integer conversion would fail on non-numeric
            ' text.
            strMessage = CType(results(2),String)
            ' The table is read last, after both outputs are set, even though it sits in slot 0.
            ' The result is Nothing if the service returns no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCycleStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCycleStats(ByVal strAccessCode As String, ByVal intCycleViewType As Integer, ByVal strGridFilter As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke sends the request and waits for the reply on the calling thread. strMessage
            ' is both sent and received. With the wrapped literal style in the attribute, each
            ' argument becomes an element named after its parameter, inside a DashboardCycleStats
            ' wrapper.
            Dim results() As Object = Me.Invoke("DashboardCycleStats", New Object() {strAccessCode, intCycleViewType, strGridFilter, strMessage, strModuleName, strPageName, strUserName})
            ' There is only one ByRef parameter, so the reply has two slots: the table at 0 and
            ' strMessage at 1. The value at 1 overwrites the caller's variable.
            strMessage = CType(results(1),String)
            ' CType only converts the reference, so a reply value that is not a DataTable raises
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardCycleStats(ByVal strAccessCode As String, ByVal intCycleViewType As Integer, ByVal strGridFilter As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order is the same as in DashboardCycleStats, so the reply lines up with
            ' what EndDashboardCycleStats reads. If callback is not Nothing, it runs once the
            ' reply is ready. asyncState comes back through the returned IAsyncResult.
            Return Me.BeginInvoke("DashboardCycleStats", New Object() {strAccessCode, intCycleViewType, strGridFilter, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardCycleStats(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the call started by BeginDashboardCycleStats, then reads the same two-slot
            ' layout as the synchronous method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply message reaches the caller only here, because strMessage in the Begin call
            ' is input only.
            strMessage = CType(results(1),String)
            ' The DataTable comes from slot 0 of the same array that supplied strMessage.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleProgramStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleProgramStats(ByVal strAccessCode As String, ByVal strGridFilter As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' No view-type number is sent, unlike DashboardCycleStats. strGridFilter is passed
            ' through unchanged, and nothing here checks or escapes it.
            Dim results() As Object = Me.Invoke("CycleProgramStats", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName})
            ' For a reply of {table, "ok"}, strMessage becomes "ok" and the table is returned on
            ' the next line.
            strMessage = CType(results(1),String)
            ' A failed call never gets here, because Invoke throws first. An error reported by the
            ' service only as text in strMessage still returns normally.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleProgramStats(ByVal strAccessCode As String, ByVal strGridFilter As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array mirrors CycleProgramStats. Both must stay in step, because the reply is
            ' decoded against that method's declared signature.
            Return Me.BeginInvoke("CycleProgramStats", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleProgramStats(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the BeginCycleProgramStats request completes. Faults raised during the
            ' call surface here, not at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the only ByRef value in this operation.
            strMessage = CType(results(1),String)
            ' The returned table is whatever the reply deserialized to in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleProgramStatsOwnerSubOwner", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleProgramStatsOwnerSubOwner(ByVal strAccessCode As String, ByVal strGridFilter As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The parameters are the same as in CycleProgramStats. Only the operation name passed
            ' to Invoke, and the action in the attribute, tell the two requests apart.
            Dim results() As Object = Me.Invoke("CycleProgramStatsOwnerSubOwner", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName})
            ' Two-slot reply, like CycleProgramStats: the message at 1 and the table at 0.
            strMessage = CType(results(1),String)
            ' The caller receives the table after strMessage has already been updated.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCycleProgramStatsOwnerSubOwner(ByVal strAccessCode As String, ByVal strGridFilter As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request as CycleProgramStatsOwnerSubOwner without waiting. The
            ' result must be passed to EndCycleProgramStatsOwnerSubOwner.
            Return Me.BeginInvoke("CycleProgramStatsOwnerSubOwner", New Object() {strAccessCode, strGridFilter, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCycleProgramStatsOwnerSubOwner(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for completion. Passing an IAsyncResult from another Begin method does not
            ' match this operation's reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Copies the returned message into the caller's variable.
            strMessage = CType(results(1),String)
            ' Returns the deserialized table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTITransactionCycleView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTITransactionCycleView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal rtiid As Integer, ByVal startdate As Date, ByVal enddate As Date, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' startdate and enddate are Date values and go into the request as XML date-time
            ' elements. The paging bounds, filter and sort values are passed through with no range
            ' or order checks.
            Dim results() As Object = Me.Invoke("RTITransactionCycleView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, rtiid, startdate, enddate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' There are two ByRef outputs. A reply of {table, 75, "none"} sets intTotalRecCount to
            ' 75 and strMessage to "none".
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is read from slot 2 because it is declared after intTotalRecCount.
            strMessage = CType(results(2),String)
            ' Returns the table after both outputs have been written.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTITransactionCycleView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal rtiid As Integer, ByVal startdate As Date, ByVal enddate As Date, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The fourteen request values follow RTITransactionCycleView's order. The count and
            ' message are sent as their current values even though they are only passed in here.
            Return Me.BeginInvoke("RTITransactionCycleView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, rtiid, startdate, enddate, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTITransactionCycleView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks for the reply of BeginRTITransactionCycleView and rethrows any error from
            ' that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 is the count, converted with CType, so a Nothing value gives 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 is the message string.
            strMessage = CType(results(2),String)
            ' Slot 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TransactionCycleDetailView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TransactionCycleDetailView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucycleid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' skucycleid sits between sortdir and intTotalRecCount, matching the declaration.
            ' Moving it in the array would send the values under the wrong element names.
            Dim results() As Object = Me.Invoke("TransactionCycleDetailView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucycleid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1, as in the other paged calls.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' The table is returned after the ByRef values are set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginTransactionCycleDetailView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal skucycleid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of TransactionCycleDetailView. Its array must keep the same order so that
            ' EndTransactionCycleDetailView can decode the reply.
            Return Me.BeginInvoke("TransactionCycleDetailView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, skucycleid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTransactionCycleDetailView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the call and returns the same three-slot array as the synchronous form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' For a reply of {table, 12, "none"}, intTotalRecCount becomes 12.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows in slot 2.
            strMessage = CType(results(2),String)
            ' Returns the table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStatusFilterID is sent before filterDynamic. Both are passed as given, and any
            ' combining of the two filters happens outside this class.
            Dim results() As Object = Me.Invoke("ClientSetupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Returns the deserialized table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginClientSetupGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same fourteen-position layout as ClientSetupGridView. callback and asyncState are
            ' not sent to the service.
            Return Me.BeginInvoke("ClientSetupGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndClientSetupGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the BeginClientSetupGridView request and surfaces any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 gives the count.
            intTotalRecCount = CType(results(1),Integer)
            ' Slot 2 gives the message.
            strMessage = CType(results(2),String)
            ' Slot 0 gives the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupDetail(ByVal strAccessCode As String, ByVal lngClientSetupID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' lngClientSetupID is a Long and is serialized as a 64-bit integer. There are no
            ' paging values, so the reply has only the table and strMessage.
            Dim results() As Object = Me.Invoke("ClientSetupDetail", New Object() {strAccessCode, lngClientSetupID, strMessage, strModuleName, strPageName, strUsername})
            ' The single ByRef message is in slot 1.
            strMessage = CType(results(1),String)
            ' Returns the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginClientSetupDetail(ByVal strAccessCode As String, ByVal lngClientSetupID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async counterpart of ClientSetupDetail, using the same argument order.
            Return Me.BeginInvoke("ClientSetupDetail", New Object() {strAccessCode, lngClientSetupID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndClientSetupDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the reply for BeginClientSetupDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message from slot 1.
            strMessage = CType(results(1),String)
            ' Table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupUserGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupUserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intClientSetupID is declared Long, so an Integer argument from the caller widens to
            ' it implicitly.
            Dim results() As Object = Me.Invoke("ClientSetupUserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Returns the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginClientSetupUserGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order matches ClientSetupUserGridView.
            Return Me.BeginInvoke("ClientSetupUserGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndClientSetupUserGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for and reads the three-slot reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupWaveTicketGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupWaveTicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument list has the same shape as ClientSetupUserGridView. Only the operation
            ' name differs, so passing the wrong name silently calls the other operation.
            Dim results() As Object = Me.Invoke("ClientSetupWaveTicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Returns the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginClientSetupWaveTicketGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form with the same array as ClientSetupWaveTicketGridView.
            Return Me.BeginInvoke("ClientSetupWaveTicketGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndClientSetupWaveTicketGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the call and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupModuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupModuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same parameter shape as the other client setup grid calls, sent under the
            ' ClientSetupModuleGridView name.
            Dim results() As Object = Me.Invoke("ClientSetupModuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Returns the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginClientSetupModuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intClientSetupID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must use the same name and order as ClientSetupModuleGridView for the reply to
            ' decode.
            Return Me.BeginInvoke("ClientSetupModuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intClientSetupID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndClientSetupModuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply begun by BeginClientSetupModuleGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from slot 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClientSetupInfrastructure", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientSetupInfrastructure(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends only the access code, strMessage and the three context strings, with no paging
            ' or filter values.
            Dim results() As Object = Me.Invoke("ClientSetupInfrastructure", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The one ByRef value, strMessage, comes back in slot 1.
            strMessage = CType(results(1),String)
            ' Returns the table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginClientSetupInfrastructure(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form with the same five request values as ClientSetupInfrastructure.
            Return Me.BeginInvoke("ClientSetupInfrastructure", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndClientSetupInfrastructure(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message from slot 1.
            strMessage = CType(results(1),String)
            ' Table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSKU", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal locationid As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' locationid follows sortdir in both the declaration and the array. intStartRec and
            ' intEndRec are passed without any check on their order.
            Dim results() As Object = Me.Invoke("LocationSKU", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, locationid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For a reply of {table, 30, "none"}, intTotalRecCount becomes 30.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from slot 2.
            strMessage = CType(results(2),String)
            ' Returns the table after the outputs are set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationSKU(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal locationid As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the LocationSKU request without waiting. Its reply, read through EndInvoke
            ' with this IAsyncResult, has the same three-slot layout as the synchronous call.
            Return Me.BeginInvoke("LocationSKU", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, locationid, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
