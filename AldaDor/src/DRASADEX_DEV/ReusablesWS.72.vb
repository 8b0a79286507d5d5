' Wraps remote SOAP operations on freight lanes and purchase orders as typed Visual Basic calls on
' a SoapHttpClientProtocol subclass. Most operations come as a blocking method that calls Invoke,
' plus a Begin/End pair that calls BeginInvoke and EndInvoke for asynchronous use. Arguments go
' out as an Object array whose order must match the wrapped method's parameter list. The reply
' comes back as an Object array holding the return value first, when there is one, and then each
' ByRef value in declaration order. The blocking and End methods unpack that array by position, so
' an asynchronous caller must call the matching End method with the IAsyncResult from Begin to get
' any value the server sends back.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completes an asynchronous grid request by unpacking the reply by position: the table at
        ''' index 0, the total record count at index 1 and the message at index 2.
        ''' </summary>
        Public Function EndFreightLaneGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the call tied to this IAsyncResult if it has not finished, and
            ' rethrows any exception the call raised, so the assignments below run only after a
            ' reply arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The ByRef arguments are written only here, not by the Begin call, so a caller that
            ' reads them before this method returns sees its own earlier values.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType lets Nothing pass through for a reference type, so an absent table in the
            ' reply reaches the caller as Nothing rather than raising an error.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneDetail(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Invoke looks up the method named "FreightLaneDetail" on this class and reads its
            ' SoapDocumentMethodAttribute for the action and namespaces, so renaming the method
            ' without changing the string breaks the call. The current strMessage is sent in the
            ' request, and then overwritten from the reply.
            Dim results() As Object = Me.Invoke("FreightLaneDetail", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUsername})
            ' Because the operation has a return value, the ByRef message sits at index 1 and the
            ' table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginFreightLaneDetail(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is ByVal here because nothing is written back until EndFreightLaneDetail.
            ' The array must list the same values in the same order as the blocking call so that
            ' both build the same request. The method returns at once with an IAsyncResult, which
            ' the callback also receives if one is given.
            Return Me.BeginInvoke("FreightLaneDetail", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndFreightLaneDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Uses the same reply layout as FreightLaneDetail: the table at index 0 and the
            ' message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneSave(ByVal strAccessCode As String, ByRef FreightLaneId As Integer, ByVal OriginLocation As Integer, ByVal DestinationLocation As Integer, ByVal CreatedBy As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The lane id goes out in FreightLaneId and comes back through the same ByRef
            ' argument, so a caller passes the id it holds and reads whatever id the server
            ' reports afterwards. Origin and destination are sent as plain integers with no check
            ' here.
            Dim results() As Object = Me.Invoke("FreightLaneSave", New Object() {strAccessCode, FreightLaneId, OriginLocation, DestinationLocation, CreatedBy, strMessage, strModuleName, strPageName, strUserName})
            ' The reply lists the return value first and then the ByRef arguments as declared. For
            ' a reply {True, 57, msg}, the method returns True, FreightLaneId becomes 57 and
            ' strMessage becomes msg.
            FreightLaneId = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' CType turns a Nothing slot into False for Boolean, so a missing result would read
            ' the same as a reported False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginFreightLaneSave(ByVal strAccessCode As String, ByVal FreightLaneId As Integer, ByVal OriginLocation As Integer, ByVal DestinationLocation As Integer, ByVal CreatedBy As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' FreightLaneId is ByVal here: its value travels with the request, but the id the
            ' server reports can only be read through EndFreightLaneSave.
            Return Me.BeginInvoke("FreightLaneSave", New Object() {strAccessCode, FreightLaneId, OriginLocation, DestinationLocation, CreatedBy, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndFreightLaneSave(ByVal asyncResult As System.IAsyncResult, ByRef FreightLaneId As Integer, ByRef strMessage As String) As Boolean
            ' Uses the same slots as the blocking FreightLaneSave: the Boolean at index 0, the
            ' lane id at index 1 and the message at index 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            FreightLaneId = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneDelete(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Sends the lane id to remove. The Boolean and message are taken from indices 0 and 1
            ' exactly as the server supplies them, and this method does not interpret them.
            Dim results() As Object = Me.Invoke("FreightLaneDelete", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginFreightLaneDelete(ByVal strAccessCode As String, ByVal intFreightLaneID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is only an input here; the server's message comes back through
            ' EndFreightLaneDelete.
            Return Me.BeginInvoke("FreightLaneDelete", New Object() {strAccessCode, intFreightLaneID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndFreightLaneDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' The Boolean at index 0 is the same value the blocking FreightLaneDelete would
            ' return.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneTLList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The window bounds, filter text and sort column and direction are forwarded
            ' unchanged. This method does not check that intStartRec is below intEndRec or that
            ' sortdir holds a known value. intTotalRecCount is also sent as an input and then
            ' replaced by the server's count.
            Dim results() As Object = Me.Invoke("FreightLaneTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count comes back separately from the table, so it need not equal the number of
            ' rows in the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginFreightLaneTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal copies that only feed the request; their
            ' returned values come from EndFreightLaneTLList.
            Return Me.BeginInvoke("FreightLaneTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndFreightLaneTLList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the same three slots as the blocking call: the table, then the total count,
            ' then the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneLTLList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FreightLaneLTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Uses the same argument order and reply layout as FreightLaneTLList; only the
            ' operation name differs. Each method must keep its own name string to reach the right
            ' server operation.
            Dim results() As Object = Me.Invoke("FreightLaneLTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginFreightLaneLTLList(ByVal strAccessCode As String, ByVal lngFreightLaneID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both the name string and the array order must match FreightLaneLTLList, because
            ' BeginInvoke takes its serialization details from that method.
            Return Me.BeginInvoke("FreightLaneLTLList", New Object() {strAccessCode, lngFreightLaneID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndFreightLaneLTLList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The table is at index 0, the total count at index 1 and the message at index 2, as
            ' in the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FreightLaneTLOrLTLChangeOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FreightLaneTLOrLTLChangeOrder(ByVal strAccessCode As String, ByVal strType As String, ByVal itemId As Integer, ByVal itemPos As Integer, ByVal currItemId As Integer, ByVal currItemPos As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' A Sub has no return value, so the reply array starts directly with the ByRef values.
            ' strType and the two id and position pairs are forwarded as given.
            Dim results() As Object = Me.Invoke("FreightLaneTLOrLTLChangeOrder", New Object() {strAccessCode, strType, itemId, itemPos, currItemId, currItemPos, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 0 here, not index 1 as in the Functions. The reply holds
            ' only that one value, so reading index 1 would go past the end of the array.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginFreightLaneTLOrLTLChangeOrder(ByVal strAccessCode As String, ByVal strType As String, ByVal itemId As Integer, ByVal itemPos As Integer, ByVal currItemId As Integer, ByVal currItemPos As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is identical to the blocking form's. The only output, the message, has
            ' to be collected with EndFreightLaneTLOrLTLChangeOrder.
            Return Me.BeginInvoke("FreightLaneTLOrLTLChangeOrder", New Object() {strAccessCode, strType, itemId, itemPos, currItemId, currItemPos, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndFreightLaneTLOrLTLChangeOrder(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke still rethrows any failure from the call, even though there is no return
            ' value to unpack.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking Sub, the message is the first and only slot.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/POStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POStatusList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes no key beyond the common access, module, page and user values and returns
            ' whatever table the server sends.
            Dim results() As Object = Me.Invoke("POStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginPOStatusList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message travels as an input only; EndPOStatusList supplies the server's message.
            Return Me.BeginInvoke("POStatusList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPOStatusList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The table is at index 0 and the message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderDetail(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Returns a DataSet rather than a DataTable, so the reply can hold more than one
            ' table. Which tables it holds and in what order is set by the server.
            Dim results() As Object = Me.Invoke("PurchaseOrderDetail", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The DataSet comes from index 0. A Nothing there passes through to the caller
            ' unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginPurchaseOrderDetail(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the id as a Long, the same as the blocking call, so both build the same
            ' request.
            Return Me.BeginInvoke("PurchaseOrderDetail", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPurchaseOrderDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' The DataSet is at index 0 and the message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderItemList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderItemList(ByVal strAccessCode As String, ByVal intPurchaseOrderID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The order id is declared Integer here. The declared type decides the XML type
            ' written for that element, so it must agree with the server's parameter.
            Dim results() As Object = Me.Invoke("PurchaseOrderItemList", New Object() {strAccessCode, intPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginPurchaseOrderItemList(ByVal strAccessCode As String, ByVal intPurchaseOrderID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches PurchaseOrderItemList; the message is sent but not
            ' returned until EndPurchaseOrderItemList.
            Return Me.BeginInvoke("PurchaseOrderItemList", New Object() {strAccessCode, intPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPurchaseOrderItemList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The table is at index 0 and the message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderSave(ByVal strAccessCode As String, ByRef lngPurchaseOrderID As Long, ByVal strPODate As String, ByVal intStatusID As Integer, ByVal intLocationID As Integer, ByVal intShipToID As Integer, ByVal Total As Decimal, ByVal strReferenceNumber As String, ByVal intOwnerID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByVal bolApproved As Boolean, ByVal strApprovedBy As String, ByVal strApprovedOn As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Twenty values go out in a fixed order. Invoke pairs the array with this method's
            ' parameters by position, so reordering or adding a parameter without changing the
            ' array the same way would send values under the wrong names. strPODate and
            ' strApprovedOn travel as strings, so their format is whatever the caller supplies.
            Dim results() As Object = Me.Invoke("PurchaseOrderSave", New Object() {strAccessCode, lngPurchaseOrderID, strPODate, intStatusID, intLocationID, intShipToID, Total, strReferenceNumber, intOwnerID, strContactName, strContactPhone, strContactEmail, strNotes, bolApproved, strApprovedBy, strApprovedOn, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub, the reply starts with the first ByRef value: index 0 is the purchase order
            ' id and index 1 the message. A reply {1024, msg} sets lngPurchaseOrderID to 1024.
            lngPurchaseOrderID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginPurchaseOrderSave(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strPODate As String, ByVal intStatusID As Integer, ByVal intLocationID As Integer, ByVal intShipToID As Integer, ByVal Total As Decimal, ByVal strReferenceNumber As String, ByVal intOwnerID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByVal bolApproved As Boolean, ByVal strApprovedBy As String, ByVal strApprovedOn As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngPurchaseOrderID is ByVal here. It is sent with the request, and the id the server
            ' returns is available only from EndPurchaseOrderSave.
            Return Me.BeginInvoke("PurchaseOrderSave", New Object() {strAccessCode, lngPurchaseOrderID, strPODate, intStatusID, intLocationID, intShipToID, Total, strReferenceNumber, intOwnerID, strContactName, strContactPhone, strContactEmail, strNotes, bolApproved, strApprovedBy, strApprovedOn, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndPurchaseOrderSave(ByVal asyncResult As System.IAsyncResult, ByRef lngPurchaseOrderID As Long, ByRef strMessage As String)
            ' Unpacks the same two slots as the blocking Sub, with the id first and the message
            ' second.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngPurchaseOrderID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderFileSave(ByVal strAccessCode As String, ByVal intPOID As Long, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The base64Binary attribute on FileData makes the bytes travel as base64 text inside
            ' the request element. The whole array is encoded into one message. The Boolean comes
            ' from index 0 and the message from index 1.
            Dim results() As Object = Me.Invoke("PurchaseOrderFileSave", New Object() {strAccessCode, intPOID, strFileName, FileData, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginPurchaseOrderFileSave(ByVal strAccessCode As String, ByVal intPOID As Long, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This method has no XmlElement attribute of its own. BeginInvoke takes the
            ' serialization details, including the base64 encoding of FileData, from the blocking
            ' method named in the string.
            Return Me.BeginInvoke("PurchaseOrderFileSave", New Object() {strAccessCode, intPOID, strFileName, FileData, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndPurchaseOrderFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' The Boolean is at index 0 and the message at index 1, as in PurchaseOrderFileSave.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPurchaseOrderFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPurchaseOrderFile(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fetches a file record by its id. The content comes back inside a DataTable whose
            ' columns are set by the server.
            Dim results() As Object = Me.Invoke("GetPurchaseOrderFile", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetPurchaseOrderFile(ByVal strAccessCode As String, ByVal lngPOFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Takes the file id as a Long, matching the blocking call.
            Return Me.BeginInvoke("GetPurchaseOrderFile", New Object() {strAccessCode, lngPOFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetPurchaseOrderFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The table is at index 0 and the message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PurchaseOrderDelete(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends the purchase order id to remove. No result is returned apart from the message.
            Dim results() As Object = Me.Invoke("PurchaseOrderDelete", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName})
            ' The operation is a Sub with one ByRef argument, so the message is the first and only
            ' slot.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginPurchaseOrderDelete(ByVal strAccessCode As String, ByVal lngPurchaseOrderID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is an input only; EndPurchaseOrderDelete returns the server's message.
            Return Me.BeginInvoke("PurchaseOrderDelete", New Object() {strAccessCode, lngPurchaseOrderID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndPurchaseOrderDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any failure from the removal, so a caller that never calls this
            ' method never sees that failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message comes from index 0, matching the blocking PurchaseOrderDelete.
            strMessage = CType(results(0),String)
        End Sub
    End Class
    
End Namespace
