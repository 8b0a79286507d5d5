' Wraps a set of remote SOAP operations as methods on a web service client, and exposes each one
' in up to three forms: a blocking call, a Begin call that starts the same request asynchronously,
' and an End call that finishes it. Each blocking and Begin form packs its arguments into an
' object array in declared order. It hands that array, with the operation name, to the base
' protocol's Invoke or BeginInvoke and then unpacks the reply array by position. Most operations
' return a DataTable plus a total record count and a message through ByRef parameters; the others
' return a table and a message, or only a message. A Begin call must be paired with the End call
' of the same operation, which receives the IAsyncResult the Begin call returned.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completes an asynchronous grid request started by the matching Begin call. EndInvoke
        ''' waits until the reply has arrived and then returns the reply values as an object array.
        ''' Index 0 is the DataTable the operation returns, and indexes 1 and 2 are the values the
        ''' service wrote back for the count and the message, in the order those ByRef parameters
        ''' are declared.
        ''' </summary>
        Public Function EndShipmentTransactionGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any failure raised during the call, such as a SOAP fault or a
            ' transport error, so the ByRef outputs below stay untouched when it throws.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType unboxes the reply value. If the reply carried no count, CType(Nothing,
            ' Integer) yields 0 instead of throwing, so a zero here does not tell an absent count
            ' from a real one.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned after the ByRef outputs are set, so the caller receives the
            ' count and message even when the table itself is Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The attribute binds this method to its SOAP action and to the request and response
        ''' element namespaces. With Literal use and Wrapped style, the arguments are serialized as
        ''' child elements of one wrapper element named after the operation. These values must stay
        ''' in step with the service description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentMasterLabelGridViewFiltered", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentMasterLabelGridViewFiltered( _
                    ByVal strAccessCode As String,  _
                    ByVal lngShipmentID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' The array order must follow the declared parameter order, because the base class
            ' matches each element to a parameter by position. ByRef parameters are sent too, so
            ' whatever intTotalRecCount and strMessage hold on entry goes out in the request
            ' before the reply overwrites them.
            Dim results() As Object = Me.Invoke("ShipmentMasterLabelGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Only ByRef values come back, and they follow the return value, so this reply array
            ' has three elements: {DataTable, count, message}. Reordering the ByRef parameters in
            ' the signature would shift these indexes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The count and message are taken ByVal here
        ''' because a ByRef argument cannot outlive the call; their reply values are read later
        ''' through EndShipmentMasterLabelGridViewFiltered.
        ''' </summary>
        Public Function BeginShipmentMasterLabelGridViewFiltered( _
                    ByVal strAccessCode As String,  _
                    ByVal lngShipmentID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke receives callback and asyncState unchanged. It runs the callback when
            ' the reply arrives and hands the state back through the IAsyncResult.
            Return Me.BeginInvoke("ShipmentMasterLabelGridViewFiltered", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginShipmentMasterLabelGridViewFiltered.
        ''' EndInvoke waits for that call if it is still running and then yields the same
        ''' three-element array the blocking form reads.
        ''' </summary>
        Public Function EndShipmentMasterLabelGridViewFiltered(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same request shape as the master label query, except that the key is an Integer
        ''' intMasterLabelUID rather than a Long shipment ID, so it is serialized as a 32-bit value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentIndividualRTILabels", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentIndividualRTILabels( _
                    ByVal strAccessCode As String,  _
                    ByVal intMasterLabelUID As Integer,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' Arguments are sent in declared order, with intMasterLabelUID in the second slot,
            ' where the other grid queries place their record ID.
            Dim results() As Object = Me.Invoke("ShipmentIndividualRTILabels", New Object() {strAccessCode, intMasterLabelUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of the individual label query; pair it with
        ''' EndShipmentIndividualRTILabels to retrieve the table, count and message.
        ''' </summary>
        Public Function BeginShipmentIndividualRTILabels( _
                    ByVal strAccessCode As String,  _
                    ByVal intMasterLabelUID As Integer,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentIndividualRTILabels", New Object() {strAccessCode, intMasterLabelUID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the reply of a BeginShipmentIndividualRTILabels call. Example: a reply of {table,
        ''' 40, ""} sets intTotalRecCount to 40 and strMessage to an empty string, then returns the
        ''' table.
        ''' </summary>
        Public Function EndShipmentIndividualRTILabels(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Grid query keyed by a Long trailer movement ID; its request and reply shapes match the
        ''' shipment grid queries above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementShipmentsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementShipmentsGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTrailerMovementID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string must match this method's name, because Invoke uses it to
            ' find the method and read the SOAP settings from its attribute.
            Dim results() As Object = Me.Invoke("TrailerMovementShipmentsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the trailer movement shipments query; the caller gets no data until
        ''' EndTrailerMovementShipmentsGridView is called with the returned IAsyncResult.
        ''' </summary>
        Public Function BeginTrailerMovementShipmentsGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTrailerMovementID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementShipmentsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 1 is the count and index 2 the message because those are the two ByRef parameters
        ''' of TrailerMovementShipmentsGridView, in that order.
        ''' </summary>
        Public Function EndTrailerMovementShipmentsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares the movement ID key and the start and end record arguments with the shipments
        ''' query but calls a separate operation, so the two grids are fetched independently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementTransactionsGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMovementTransactionsGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTrailerMovementID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' The client does not check sortcolumn, sortdir or filterDynamic; they reach the
            ' service exactly as the caller supplied them.
            Dim results() As Object = Me.Invoke("TrailerMovementTransactionsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the transactions query asynchronously, using the blocking form's argument list
        ''' followed by callback and state.
        ''' </summary>
        Public Function BeginTrailerMovementTransactionsGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTrailerMovementID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMovementTransactionsGridView", New Object() {strAccessCode, lngTrailerMovementID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BeginTrailerMovementTransactionsGridView call. An IAsyncResult from another
        ''' operation would yield that operation's reply array, and if that array held fewer than
        ''' three values, the read at index 2 would throw.
        ''' </summary>
        Public Function EndTrailerMovementTransactionsGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Grid query keyed by a Long test ID; filterDynamic carries the caller's filter text to
        ''' the service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestMastersGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestMastersGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTestID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' The incoming intTotalRecCount is sent in the request, but the assignment below
            ' replaces it with the reply value, so its entry value is never returned to the
            ' caller.
            Dim results() As Object = Me.Invoke("TestMastersGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the test masters query. The ByVal count and message slots are still
        ''' included, so the request array keeps the same twelve positions as the blocking call.
        ''' </summary>
        Public Function BeginTestMastersGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTestID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestMastersGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Stores the count and message from the reply to BeginTestMastersGridView, then returns
        ''' the table.
        ''' </summary>
        Public Function EndTestMastersGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes the same arguments as TestMastersGridView but calls a separate operation with the
        ''' same test ID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TestHistoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TestHistoryGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTestID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' If the service faults, Invoke throws before the assignments below, and the caller's
            ' count and message keep their earlier values.
            Dim results() As Object = Me.Invoke("TestHistoryGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the history query; the returned IAsyncResult is the only handle for collecting
        ''' its reply through EndTestHistoryGridView.
        ''' </summary>
        Public Function BeginTestHistoryGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTestID As Long,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TestHistoryGridView", New Object() {strAccessCode, lngTestID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' CType(results(0), DataTable) throws InvalidCastException if the reply element is some
        ''' other type, and yields Nothing when the reply carries no table.
        ''' </summary>
        Public Function EndTestHistoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Job log grid keyed by an Integer job ID; otherwise its request and reply shapes match
        ''' the other grid queries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IntegrationJobLogs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IntegrationJobLogs( _
                    ByVal strAccessCode As String,  _
                    ByVal intJobID As Integer,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' The twelve-element array maps one to one onto the declared parameters, including the
            ' two ByRef ones.
            Dim results() As Object = Me.Invoke("IntegrationJobLogs", New Object() {strAccessCode, intJobID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the job log query; if a callback is given, it is invoked once the reply is
        ''' available.
        ''' </summary>
        Public Function BeginIntegrationJobLogs( _
                    ByVal strAccessCode As String,  _
                    ByVal intJobID As Integer,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("IntegrationJobLogs", New Object() {strAccessCode, intJobID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes BeginIntegrationJobLogs, reading the count from index 1 and the message from
        ''' index 2.
        ''' </summary>
        Public Function EndIntegrationJobLogs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Order grid with the widest argument list: status, duration and date range filters plus a
        ''' preferred location, in addition to the record range, filter text and sort arguments. The
        ''' dates travel as strings, so their format is whatever the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrderGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrderGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal intStatusFilterID As Integer,  _
                    ByVal intDurationID As Integer,  _
                    ByVal strStartDate As String,  _
                    ByVal strEndDate As String,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal lngPreferredLocationID As Long,  _
                    ByRef intTotalRecCount As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' Sixteen arguments go out in declared order. The count and message sit twelfth and
            ' thirteenth in the request, yet the reply still holds them at indexes 1 and 2,
            ' because only ByRef values follow the return value.
            Dim results() As Object = Me.Invoke("OrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of OrderGridView, taking the same sixteen values followed by callback
        ''' and state.
        ''' </summary>
        Public Function BeginOrderGridView( _
                    ByVal strAccessCode As String,  _
                    ByVal intStartRec As Integer,  _
                    ByVal intEndRec As Integer,  _
                    ByVal intStatusFilterID As Integer,  _
                    ByVal intDurationID As Integer,  _
                    ByVal strStartDate As String,  _
                    ByVal strEndDate As String,  _
                    ByVal filterDynamic As String,  _
                    ByVal sortcolumn As String,  _
                    ByVal sortdir As String,  _
                    ByVal lngPreferredLocationID As Long,  _
                    ByVal intTotalRecCount As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("OrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Example: a reply of {table, 1200, Nothing} sets intTotalRecCount to 1200 and strMessage
        ''' to Nothing, then returns the table.
        ''' </summary>
        Public Function EndOrderGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Trailer map query over a Date range. Unlike the grid queries, it has no record range,
        ''' filter or sort arguments and no total count, so only strMessage comes back ByRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMap", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerMap( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTrailerID As Long,  _
                    ByVal dtStartDate As Date,  _
                    ByVal dtEndDate As Date,  _
                    ByVal intFirstTIme As Integer,  _
                    ByRef strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String) As System.Data.DataTable
            ' The dates are passed as Date values and serialized by the base class, rather than as
            ' preformatted strings as in OrderGridView.
            Dim results() As Object = Me.Invoke("TrailerMap", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intFirstTIme, strMessage, strModuleName, strPageName, strUserName})
            ' With a single ByRef parameter, the reply array has two elements, so the message is
            ' at index 1, not index 2 as in the grid queries.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of TrailerMap; intFirstTIme is passed through unchanged in the fifth slot.
        ''' </summary>
        Public Function BeginTrailerMap( _
                    ByVal strAccessCode As String,  _
                    ByVal lngTrailerID As Long,  _
                    ByVal dtStartDate As Date,  _
                    ByVal dtEndDate As Date,  _
                    ByVal intFirstTIme As Integer,  _
                    ByVal strMessage As String,  _
                    ByVal strModuleName As String,  _
                    ByVal strPageName As String,  _
                    ByVal strUserName As String,  _
                    ByVal callback As System.AsyncCallback,  _
                    ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerMap", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intFirstTIme, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes only the message ByRef because TrailerMap returns no count; it reads indexes 0 and
        ''' 1 of the reply.
        ''' </summary>
        Public Function EndTrailerMap(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lookup by a Long contract ID that returns a DataTable and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLastModifiedDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractLastModifiedDetails(ByVal strAccessCode As String, ByVal lngContractID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments are sent; strMessage goes out in the request and is then replaced by
            ' the reply value.
            Dim results() As Object = Me.Invoke("ContractLastModifiedDetails", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of ContractLastModifiedDetails; its reply is read by
        ''' EndContractLastModifiedDetails.
        ''' </summary>
        Public Function BeginContractLastModifiedDetails(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLastModifiedDetails", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same two-element reply layout as TrailerMap: the table at index 0 and the
        ''' message at index 1.
        ''' </summary>
        Public Function EndContractLastModifiedDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A Sub, so the operation returns no value and the reply array holds only the ByRef
        ''' message. ShipmentID, SKUID and RTIID are all Integer, unlike the Long shipment ID taken
        ''' by the master label query.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteShipmentRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteShipmentRTI(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal RTIID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' IDs are sent in the order ShipmentID, SKUID, RTIID. Because all three are Integer,
            ' swapped arguments compile without error but send different keys.
            Dim results() As Object = Me.Invoke("DeleteShipmentRTI", New Object() {strAccessCode, ShipmentID, SKUID, RTIID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0 here because, with no return value, the ByRef parameter is
            ' the first reply element. Apart from an exception, it is the only result the caller
            ' receives.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking; the resulting message is read by
        ''' EndDeleteShipmentRTI.
        ''' </summary>
        Public Function BeginDeleteShipmentRTI(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal RTIID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteShipmentRTI", New Object() {strAccessCode, ShipmentID, SKUID, RTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows a fault returned for the delete, so that failure surfaces here rather
        ''' than at the Begin call.
        ''' </summary>
        Public Sub EndDeleteShipmentRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Delete keyed by ShipmentID and MLID, declared as a Sub; like DeleteShipmentRTI, its only
        ''' output is the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteShipmentMasterLabel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteShipmentMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal MLID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The reply is a one-element array holding the message, which is read at index 0
            ' below.
            Dim results() As Object = Me.Invoke("DeleteShipmentMasterLabel", New Object() {strAccessCode, ShipmentID, MLID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
