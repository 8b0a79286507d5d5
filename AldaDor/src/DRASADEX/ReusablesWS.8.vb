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
        ''' Each Begin method in this class only packs its arguments into an array and hands them to
        ''' BeginInvoke. The operation-name string, not the Begin method, tells the proxy which
        ''' attributed synchronous method describes the SOAP message, so Begin and End methods need
        ''' no SoapDocumentMethodAttribute of their own. Here the array has 14 entries; callback and
        ''' asyncState are not part of the request.
        ''' </summary>
        Public Function BeginSystemMonitorLogsGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal longSystemMonitorId As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant takes the ByRef values ByVal, because an asynchronous call cannot
            ' write back into the caller's variables. Those outputs are only available through
            ' EndSystemMonitorLogsGridView.
            Return Me.BeginInvoke("SystemMonitorLogsGridView", New Object() {strAccessCode, intStartRec, intEndRec, longSystemMonitorId, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Each IAsyncResult from BeginSystemMonitorLogsGridView must be passed to this method
        ''' exactly once to collect the outputs and release the call.
        ''' </summary>
        Public Function EndSystemMonitorLogsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply arrives if the call has not finished. It rethrows
            ' any SOAP fault or transport error from the call, so exceptions surface here rather
            ' than in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result array keeps the same layout as the synchronous call: the table at 0, then
            ' intTotalRecCount at 1 and strMessage at 2. CType turns a missing Integer into 0 and
            ' a missing String or DataTable into Nothing.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The count and message are written before this cast, so the caller's variables are
            ' already updated even if the cast of index 0 throws.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The first attribute argument is the SOAPAction header the service dispatches on. With
        ''' wrapped literal style, each parameter name becomes an XML element name inside the
        ''' request. Renaming a parameter, even only changing its case, changes what the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentsPreferredCarriers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentsPreferredCarriers(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke serializes this array by position against the parameters of the method named
            ' in the first argument. The array must list every parameter, ByRef ones included, in
            ' exactly the signature order. Renaming the method without changing the string breaks
            ' the call.
            Dim results() As Object = Me.Invoke("ShipmentsPreferredCarriers", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName})
            ' For a function, index 0 holds the return value and the ByRef outputs follow in
            ' signature order, so strMessage is at index 1.
            strMessage = CType(results(1),String)
            ' If Invoke throws because of a SOAP fault or a transport error, neither this return
            ' nor the assignment above runs, so strMessage keeps whatever value the caller passed
            ' in.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage goes ByVal in the Begin variant. Its value is still sent, but the reply's
        ''' message only reaches the caller through EndShipmentsPreferredCarriers.
        ''' </summary>
        Public Function BeginShipmentsPreferredCarriers(ByVal strAccessCode As String, ByVal intShipmentId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke returns at once with an IAsyncResult. The callback, if given, runs when
            ' the reply arrives. asyncState is handed back as the result's AsyncState so the
            ' callback can tell which request finished.
            Return Me.BeginInvoke("ShipmentsPreferredCarriers", New Object() {strAccessCode, intShipmentId, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginShipmentsPreferredCarriers. The indices below assume
        ''' that call's response layout: the table at 0 and the message at 1.
        ''' </summary>
        Public Function EndShipmentsPreferredCarriers(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' If the call is still running, this blocks the calling thread. Calling it from the
            ' callback avoids the wait, because the reply has arrived by then.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The SOAPAction string, the operation name given to Invoke and the method name must all
        ''' agree. The service selects the operation by the action header, and the proxy finds this
        ''' attribute through the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTransactionImages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionImages(ByVal strAccessCode As String, ByVal strTransactionIds As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strTransactionIds travels as a single string element. This proxy does not split,
            ' join or check it, so whatever format the service expects must be built by the
            ' caller.
            Dim results() As Object = Me.Invoke("GetTransactionImages", New Object() {strAccessCode, strTransactionIds, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Builds the array in the same order as GetTransactionImages, so the request matches the
        ''' synchronous one element for element.
        ''' </summary>
        Public Function BeginGetTransactionImages(ByVal strAccessCode As String, ByVal strTransactionIds As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTransactionImages", New Object() {strAccessCode, strTransactionIds, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the reply to BeginGetTransactionImages with the same indices as the synchronous
        ''' call: the table at 0 and the message at 1.
        ''' </summary>
        Public Function EndGetTransactionImages(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Although this is a Sub, it is not a one-way call. Invoke waits for the service's reply,
        ''' and that reply carries intTransactionID and strMessage back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithCommentNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithCommentNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strNotes As String, ByRef intTransactionID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strMessage and intTransactionID are ByRef, so their current values are also sent in
            ' the request before being overwritten by the response.
            Dim results() As Object = Me.Invoke("FlagWithCommentNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strNotes, intTransactionID, strMessage, strModuleName, strPageName, strUsername})
            ' This is a Sub, so the result array has no return-value slot. Index 0 is the first
            ' ByRef parameter, intTransactionID, and index 1 is strMessage. Reordering these two
            ' ByRef parameters in the signature would swap the values they receive.
            intTransactionID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intTransactionID and strMessage are still sent in the request, in the same positions as
        ''' in the synchronous call, even though they are ByVal here. Their updated values come only
        ''' from EndFlagWithCommentNS.
        ''' </summary>
        Public Function BeginFlagWithCommentNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strNotes As String, ByVal intTransactionID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithCommentNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strNotes, intTransactionID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects a result from BeginFlagWithCommentNS. The layout read here has no return slot:
        ''' intTransactionID is at 0 and strMessage at 1, just as in the synchronous Sub.
        ''' </summary>
        Public Sub EndFlagWithCommentNS(ByVal asyncResult As System.IAsyncResult, ByRef intTransactionID As Integer, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTransactionID = CType(results(0),Integer)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' intTransactionID is declared Long, so the serializer writes it as an XML long. The
        ''' declared type, not the name's prefix, decides how the value is encoded.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SaveTransactionImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SaveTransactionImage(ByVal strAccessCode As String, ByVal intTransactionID As Long, ByVal strFileName As String, ByVal strFilePathOnS3Bucket As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Entries follow signature order, and the elements appear in the request in that
            ' order. strMessage is fifth, between strFilePathOnS3Bucket and strModuleName.
            Dim results() As Object = Me.Invoke("SaveTransactionImage", New Object() {strAccessCode, intTransactionID, strFileName, strFilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef parameter of this Sub, so it is read from index 0, not
            ' index 1 as in the functions that return a table.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is ByVal here. The value passed is sent, but the service's reply message is
        ''' collected by EndSaveTransactionImage.
        ''' </summary>
        Public Function BeginSaveTransactionImage(ByVal strAccessCode As String, ByVal intTransactionID As Long, ByVal strFileName As String, ByVal strFilePathOnS3Bucket As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveTransactionImage", New Object() {strAccessCode, intTransactionID, strFileName, strFilePathOnS3Bucket, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A failed save shows up as an exception thrown from EndInvoke, before strMessage is
        ''' assigned.
        ''' </summary>
        Public Sub EndSaveTransactionImage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' results holds a single element for this call, so index 1 would be out of range. This
            ' End method cannot share the body of the table-returning End methods.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The model is the only parameter, so the request body holds a single element named
        ''' objSystemAuditModel. Its children depend on how SystemAuditModel serializes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateSystemMonitor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CreateSystemMonitor(ByRef objSystemAuditModel As AldaDor.DRASADEX.SystemAuditModel)
            ' The argument array has exactly one entry. results likewise holds only the returned
            ' model, at index 0, because a Sub has no return slot.
            Dim results() As Object = Me.Invoke("CreateSystemMonitor", New Object() {objSystemAuditModel})
            ' The model is sent to the service and then replaced by the instance in the reply.
            ' Callers holding another reference to the object they passed in keep the old values;
            ' only this ByRef variable sees the returned one.
            objSystemAuditModel = CType(results(0),AldaDor.DRASADEX.SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The model goes ByVal here. The updated instance is delivered through the ByRef parameter
        ''' of EndCreateSystemMonitor, not by changing this argument.
        ''' </summary>
        Public Function BeginCreateSystemMonitor(ByVal objSystemAuditModel As AldaDor.DRASADEX.SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' asyncState is not sent to the service. It is only returned on the IAsyncResult for
            ' the callback's use.
            Return Me.BeginInvoke("CreateSystemMonitor", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginCreateSystemMonitor. The result array has one element, the returned
        ''' model.
        ''' </summary>
        Public Sub EndCreateSystemMonitor(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As AldaDor.DRASADEX.SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the service's copy of the model, as the synchronous call does, so callers
            ' must read the updated values from this parameter.
            objSystemAuditModel = CType(results(0),AldaDor.DRASADEX.SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' Thirteen values, starting with strAccessCode, come before strMessage. With wrapped
        ''' literal style each travels as its own element named after its parameter, so the Boolean
        ''' flags are sent as XML booleans and the Integers as ints.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DBOSuppliersR12CyclesChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBOSuppliersR12CyclesChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The array has 17 entries, one for each parameter. strMessage is the fourteenth, at
            ' index 13, matching its position in the signature.
            Dim results() As Object = Me.Invoke("DBOSuppliersR12CyclesChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername})
            ' The long signature has only one ByRef parameter, so the response array has just two
            ' entries and the message is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors the synchronous parameter list with strMessage made ByVal. callback and
        ''' asyncState come last and are not part of the SOAP request.
        ''' </summary>
        Public Function BeginDBOSuppliersR12CyclesChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DBOSuppliersR12CyclesChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table at 0 and the message at 1 from the reply to
        ''' BeginDBOSuppliersR12CyclesChart.
        ''' </summary>
        Public Function EndDBOSuppliersR12CyclesChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes exactly the same parameters as DBOSuppliersR12CyclesChart. Only the SOAPAction and
        ''' the operation name passed to Invoke differ, and those decide which operation the service
        ''' runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DBOSuppliersHistoricalDemandChart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBOSuppliersHistoricalDemandChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' If this array is copied from the R12 cycles chart call, the first argument must
            ' still name DBOSuppliersHistoricalDemandChart, because Invoke looks up the attributed
            ' method by that string.
            Dim results() As Object = Me.Invoke("DBOSuppliersHistoricalDemandChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Builds the same 17-element request as the synchronous historical demand chart call, with
        ''' strMessage passed ByVal.
        ''' </summary>
        Public Function BeginDBOSuppliersHistoricalDemandChart(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal intEndMonth As Integer, ByVal intEndYear As Integer, ByVal intOnOffOption As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DBOSuppliersHistoricalDemandChart", New Object() {strAccessCode, intLocationID, intStartMonth, intStartYear, intEndMonth, intEndYear, intOnOffOption, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginDBOSuppliersHistoricalDemandChart. The message follows the table at index
        ''' 1.
        ''' </summary>
        Public Function EndDBOSuppliersHistoricalDemandChart(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the chart methods, this one has two ByRef parameters, intTotalRecCount and
        ''' strMessage, next to each other in the signature. Both are sent in the request, and both
        ''' are returned in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DBOSuppliersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DBOSuppliersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intStartRec and intEndRec select the page of rows, while intTotalRecCount comes back
            ' with the total count so the caller can size its paging. The count is also sent on
            ' the way in because it is ByRef.
            Dim results() As Object = Me.Invoke("DBOSuppliersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Two ByRef outputs follow the table, so the total count is at index 1 and the message
            ' at 2. Adding a ByRef parameter before either one shifts both indices.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here. Whatever count the caller passes is
        ''' still sent, and the service's total is only obtained through EndDBOSuppliersGridView.
        ''' </summary>
        Public Function BeginDBOSuppliersGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DBOSuppliersGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads three entries, in the same layout as the synchronous DBOSuppliersGridView: the
        ''' table at 0, the total count at 1 and the message at 2.
        ''' </summary>
        Public Function EndDBOSuppliersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a DataTable, so one reply can carry several tables. The
        ''' caller reads them from the set's Tables collection.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HistoricalDemand_Comments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HistoricalDemand_Comments(ByVal strAccessCode As String, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' There is a start month and start year but no end month or end year, unlike the chart
            ' calls. intLocationId comes after the Boolean flags here instead of second, so
            ' arguments cannot be copied by position from the chart methods.
            Dim results() As Object = Me.Invoke("HistoricalDemand_Comments", New Object() {strAccessCode, intStartMonth, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername})
            ' There is one ByRef parameter, so the message is at index 1 even though the result is
            ' a DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same 14-element argument array as HistoricalDemand_Comments, with strMessage
        ''' ByVal at index 10.
        ''' </summary>
        Public Function BeginHistoricalDemand_Comments(ByVal strAccessCode As String, ByVal intStartMonth As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("HistoricalDemand_Comments", New Object() {strAccessCode, intStartMonth, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndHistoricalDemand_Comments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Matches the synchronous layout: DataSet at 0, message at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same parameter layout as HistoricalDemand_Comments, except that intWeek takes the second
        ''' position where that method has intStartMonth. The element sent is named intWeek, so the
        ''' service receives a different element even though the slot matches.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/R12_Milestone_Comments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function R12_Milestone_Comments(ByVal strAccessCode As String, ByVal intWeek As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' intWeek is the second entry. Every other entry sits where it does in
            ' HistoricalDemand_Comments.
            Dim results() As Object = Me.Invoke("R12_Milestone_Comments", New Object() {strAccessCode, intWeek, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The asynchronous form keeps intWeek second and strMessage eleventh, now passed ByVal.
        ''' </summary>
        Public Function BeginR12_Milestone_Comments(ByVal strAccessCode As String, ByVal intWeek As Integer, ByVal intStartYear As Integer, ByVal boolShowMileStone As Boolean, ByVal intMileStoneType As Integer, ByVal boolOrderFullFillMentModelChange As Boolean, ByVal boolRuleChange As Boolean, ByVal boolDBOParameterChange As Boolean, ByVal boolProjectName As Boolean, ByVal intLocationId As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("R12_Milestone_Comments", New Object() {strAccessCode, intWeek, intStartYear, boolShowMileStone, intMileStoneType, boolOrderFullFillMentModelChange, boolRuleChange, boolDBOParameterChange, boolProjectName, intLocationId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndR12_Milestone_Comments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Same layout as the synchronous R12_Milestone_Comments: DataSet at 0, message at 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Despite the operation name, this proxy returns only a DataTable and a message and writes
        ''' no file itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Shipments_GenerateDoDFlatFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Shipments_GenerateDoDFlatFile(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' lngShipmentID is a Long here, while ShipmentsPreferredCarriers takes its shipment id
            ' as an Integer. Each is serialized according to its own declared type.
            Dim results() As Object = Me.Invoke("Shipments_GenerateDoDFlatFile", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername})
            ' A fault makes Invoke throw before this line, so strMessage is assigned only when a
            ' reply is received.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the same six-element request as the synchronous call, with strMessage passed
        ''' ByVal.
        ''' </summary>
        Public Function BeginShipments_GenerateDoDFlatFile(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Shipments_GenerateDoDFlatFile", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table at 0 and the message at 1, as in the synchronous call.
        ''' </summary>
        Public Function EndShipments_GenerateDoDFlatFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The coordinates are strings, so the proxy sends them exactly as given, with no numeric
        ''' parsing or culture formatting. lngID and lngType are Long values serialized as XML
        ''' longs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CommonSaveCoordinates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CommonSaveCoordinates(ByVal strAccessCode As String, ByVal lngID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal lngType As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Nine-element array in signature order. strMessage is sixth, at index 5, right after
            ' lngType.
            Dim results() As Object = Me.Invoke("CommonSaveCoordinates", New Object() {strAccessCode, lngID, strXCoordinate, strYCoordinate, lngType, strMessage, strModuleName, strPageName, strUsername})
            ' As in the other Subs, the message is at index 0 because there is no return value
            ' ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors CommonSaveCoordinates with strMessage passed ByVal. The reply's message comes
        ''' back only through EndCommonSaveCoordinates.
        ''' </summary>
        Public Function BeginCommonSaveCoordinates(ByVal strAccessCode As String, ByVal lngID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal lngType As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CommonSaveCoordinates", New Object() {strAccessCode, lngID, strXCoordinate, strYCoordinate, lngType, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call from BeginCommonSaveCoordinates. results holds just the message, at
        ''' index 0.
        ''' </summary>
        Public Sub EndCommonSaveCoordinates(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
