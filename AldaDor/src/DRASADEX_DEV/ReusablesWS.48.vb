' Client-side proxy methods that send SOAP document/literal requests to a remote web service and
' turn the replies into DataTable, DataSet or string results. Every remote operation appears in
' three forms: a blocking method built on Invoke, a Begin method that starts the same request
' through BeginInvoke, and an End method that finishes it through EndInvoke and unpacks the reply.
' Each request array lists the arguments in the order of the method's signature. In each reply
' array, the return value, when there is one, comes first at index 0, followed by each ByRef
' parameter in declaration order. Calls share no state of their own beyond what the inherited
' SoapHttpClientProtocol instance holds.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds the SOAP metadata by the name string, so the string must equal this
            ' method's own name. It matches the array to this method's parameters by position, so
            ' reordering the array would put values under the wrong element names or fail to
            ' serialize. The ByRef intTotalRecCount and strMessage are sent with their current
            ' values and also read back.
            Dim results() As Object = Me.Invoke("SupplyPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef parameters give a three-entry reply: index 0 is the table, index 1 the
            ' total count and index 2 the message. If the count comes back as Nothing, CType turns
            ' it into 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The ByRef parameters are assigned only after Invoke returns. If Invoke throws, for
            ' example on a SOAP fault, the caller's count and message keep their values from
            ' before the call.
            strMessage = CType(results(2),String)
            ' CType only casts the deserialized object, so a Nothing result comes back as Nothing,
            ' not as an empty DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSupplyPlanningGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Here the two ByRef values are taken ByVal because they are only sent. Their returned
            ' values arrive through EndSupplyPlanningGridView. BeginInvoke returns at once, and
            ' callback, if given, runs once the reply is ready.
            Return Me.BeginInvoke("SupplyPlanningGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSupplyPlanningGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke needs the IAsyncResult from the matching Begin call. It waits until the
            ' reply arrives and rethrows any exception raised during the request, so nothing below
            ' runs on failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has the same layout as the blocking call: table at 0, count at 1, message
            ' at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The cast to DataTable assumes the IAsyncResult came from
            ' BeginSupplyPlanningGridView, whose operation returns a table at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDailyGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDailyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes the same twelve arguments, in the same order, as SupplyPlanningGridView, but
            ' sends them to a different remote operation named by this string.
            Dim results() As Object = Me.Invoke("SupplyPlanningDailyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' With two ByRef parameters the count again sits at index 1, after the returned table
            ' at index 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from the last reply slot, index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSupplyPlanningDailyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the twelve values without waiting. The count and message given here are
            ' request values only; the updated ones come from EndSupplyPlanningDailyGridView.
            Return Me.BeginInvoke("SupplyPlanningDailyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSupplyPlanningDailyGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The indexes below assume the reply of the daily grid-view operation, so the
            ' IAsyncResult must come from BeginSupplyPlanningDailyGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at 1 and message at 2, as in the blocking form.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDetail(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Only strMessage is ByRef here, so it is both sent and returned. lngSupplyPlanningID
            ' goes as a Long.
            Dim results() As Object = Me.Invoke("SupplyPlanningDetail", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            ' One ByRef parameter gives a two-entry reply: index 0 holds the DataSet and index 1
            ' the message.
            strMessage = CType(results(1),String)
            ' The result is cast to DataSet, not DataTable, so callers must take the tables they
            ' need from it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSupplyPlanningDetail(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is passed ByVal because the Begin form only sends it. Its reply value is
            ' read in EndSupplyPlanningDetail.
            Return Me.BeginInvoke("SupplyPlanningDetail", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSupplyPlanningDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Blocks until the detail reply arrives, then unpacks it the same way as the blocking
            ' form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 because the DataSet return value takes index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDetailDaily", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDetailDaily(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Sends the same six arguments, in the same order, as SupplyPlanningDetail, under the
            ' daily operation name.
            Dim results() As Object = Me.Invoke("SupplyPlanningDetailDaily", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            ' The two-entry reply puts the message at index 1.
            strMessage = CType(results(1),String)
            ' As with SupplyPlanningDetail, the reply is cast to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSupplyPlanningDetailDaily(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the daily detail call. strMessage is sent ByVal, and its returned
            ' value comes through EndSupplyPlanningDetailDaily.
            Return Me.BeginInvoke("SupplyPlanningDetailDaily", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSupplyPlanningDetailDaily(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Must be given the IAsyncResult from BeginSupplyPlanningDetailDaily, since the casts
            ' below assume that operation's reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 1, after the DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Uses the same argument list as the detail calls but expects a single DataTable
            ' rather than a DataSet.
            Dim results() As Object = Me.Invoke("SupplyPlanningSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter the message is at index 1.
            strMessage = CType(results(1),String)
            ' A Nothing reply passes through as Nothing; no empty table is made.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSupplyPlanningSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without waiting. The message passed here is only sent.
            Return Me.BeginInvoke("SupplyPlanningSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSupplyPlanningSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any request failure before the ByRef message is touched.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDailySKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupplyPlanningDailySKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends the same six arguments as SupplyPlanningSKUPlanning, under the daily operation
            ' name.
            Dim results() As Object = Me.Invoke("SupplyPlanningDailySKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName})
            ' Same two-entry reply layout: table, then message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSupplyPlanningDailySKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form of the daily SKU planning read. Its result is collected by
            ' EndSupplyPlanningDailySKUPlanning.
            Return Me.BeginInvoke("SupplyPlanningDailySKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSupplyPlanningDailySKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the daily SKU planning reply is available.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is the second and last reply entry.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningSaveSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SupplyPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' values is sent as a single string alongside one Integer intSKUID; this method does
            ' not parse or check it.
            Dim results() As Object = Me.Invoke("SupplyPlanningSaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName})
            ' This is a Sub with no return value, so the reply holds only strMessage, at index 0.
            ' Using index 1, as the functions above do, would throw IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSupplyPlanningSaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal intSKUID As Integer, ByVal values As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Even for a Sub, the Begin form returns an IAsyncResult. The reply message can only
            ' be read through EndSupplyPlanningSaveSKUPlanning.
            Return Me.BeginInvoke("SupplyPlanningSaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, intSKUID, values, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSupplyPlanningSaveSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The End form of a Sub returns nothing; its only output is the ByRef message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' With no return value, the message again sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SupplyPlanningDailySaveSKUPlanning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SupplyPlanningDailySaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal skuids As String, ByVal values As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' In place of the Integer intSKUID used by the single-SKU save, skuids is a string.
            ' Both skuids and values are sent through unchanged.
            Dim results() As Object = Me.Invoke("SupplyPlanningDailySaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, skuids, values, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0 because this operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSupplyPlanningDailySaveSKUPlanning(ByVal strAccessCode As String, ByVal lngSupplyPlanningID As Long, ByVal skuids As String, ByVal values As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the multi-SKU save. The reply message is read only in
            ' EndSupplyPlanningDailySaveSKUPlanning.
            Return Me.BeginInvoke("SupplyPlanningDailySaveSKUPlanning", New Object() {strAccessCode, lngSupplyPlanningID, skuids, values, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSupplyPlanningDailySaveSKUPlanning(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the save to finish. Any error from the request is raised here, not in the
            ' Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the one-entry reply puts the message at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentConfirmImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentConfirmImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strShipment and lngLocationID are sent exactly as given; nothing is checked before
            ' the request.
            Dim results() As Object = Me.Invoke("ShipmentConfirmImport", New Object() {strAccessCode, strShipment, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The imported table takes index 0, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' The returned DataTable is whatever the serializer built from the reply, or Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentConfirmImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the import request. The message passed here is only sent, and the reply comes
            ' through EndShipmentConfirmImport.
            Return Me.BeginInvoke("ShipmentConfirmImport", New Object() {strAccessCode, strShipment, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentConfirmImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Completes the import started by BeginShipmentConfirmImport and unpacks the same
            ' two-entry reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAuditImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal strItem As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Like ShipmentConfirmImport, but with strItem inserted after strShipment. The array
            ' position of each later value depends on that order.
            Dim results() As Object = Me.Invoke("ShipmentAuditImport", New Object() {strAccessCode, strShipment, strItem, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' There is still only one ByRef parameter, so the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAuditImport(ByVal strAccessCode As String, ByVal strShipment As String, ByVal strItem As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form keeps the same argument order, with strItem third.
            Return Me.BeginInvoke("ShipmentAuditImport", New Object() {strAccessCode, strShipment, strItem, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAuditImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must be paired with the IAsyncResult from BeginShipmentAuditImport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemLogListByPageView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemLogListByPageView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends thirteen arguments. SystemFilterValues comes between intStatusFilterID and
            ' filterDynamic, so this array differs from the twelve-entry grid views; moving it
            ' would shift every later value.
            Dim results() As Object = Me.Invoke("SystemLogListByPageView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername})
            ' Two ByRef parameters again: the count is at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSystemLogListByPageView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form passes the same thirteen values, with the ByRef pair taken ByVal for
            ' sending only.
            Return Me.BeginInvoke("SystemLogListByPageView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSystemLogListByPageView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the log page reply arrives, then reads count and message like the
            ' blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from index 1; it becomes 0 if the reply holds Nothing there.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SystemLogListByPageViewDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SystemLogListByPageViewDetail(ByVal strAccessCode As String, ByVal strCreatedBy As String, ByVal strByPageName As String, ByVal strStartDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strStartDate is sent as a string, so this method does no date parsing, formatting or
            ' time-zone conversion.
            Dim results() As Object = Me.Invoke("SystemLogListByPageViewDetail", New Object() {strAccessCode, strCreatedBy, strByPageName, strStartDate, strMessage, strModuleName, strPageName, strUsername})
            ' One ByRef parameter, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' Returns the deserialized table, or Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSystemLogListByPageViewDetail(ByVal strAccessCode As String, ByVal strCreatedBy As String, ByVal strByPageName As String, ByVal strStartDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the log detail request. Its results come from
            ' EndSystemLogListByPageViewDetail.
            Return Me.BeginInvoke("SystemLogListByPageViewDetail", New Object() {strAccessCode, strCreatedBy, strByPageName, strStartDate, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSystemLogListByPageViewDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The casts below assume the IAsyncResult came from
            ' BeginSystemLogListByPageViewDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURuleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes the same twelve arguments, in the same order, as the supply planning grid
            ' views, under its own operation name.
            Dim results() As Object = Me.Invoke("SKURuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count at index 1, after the table.
            intTotalRecCount = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKURuleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the rule grid view. The count and message given here are sent only,
            ' and the updated values come back through EndSKURuleGridView.
            Return Me.BeginInvoke("SKURuleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKURuleGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the rule grid reply and rethrows any request failure before either ByRef
            ' parameter changes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Message from index 2.
            strMessage = CType(results(2),String)
            ' The table from index 0 is returned last, after both ByRef values have been set.
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace
