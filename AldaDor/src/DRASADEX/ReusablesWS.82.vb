' Client calls to a SOAP web service covering shipment lists and audits, inventory and SKU
' relationship grids, and audit imports. Most operations come in up to three forms. The
' synchronous method blocks on Invoke. A Begin method starts the same call through BeginInvoke
' with a callback and state. The matching End method collects the reply through EndInvoke. Every
' form packs its arguments into an object array in the exact order of the operation's parameter
' list. It then unpacks the reply array: the return value is at index 0, followed by each ByRef
' value in declaration order. Endpoint, credentials and timeout all come from the
' SoapHttpClientProtocol base of this instance, so every call made on one instance goes to the
' same service.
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
        Public Function BeginCarrierListHavingContract(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the SOAP metadata by the name "CarrierListHavingContract", so
            ' this string must match a method of this class that carries the SOAP attribute. The
            ' array must follow that method's parameter order. strMessage is sent as a request
            ' value, and its reply value comes back only through EndCarrierListHavingContract.
            Return Me.BeginInvoke("CarrierListHavingContract", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCarrierListHavingContract(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the reply if the call is still running and rethrows any fault
            ' raised during it, so the casts below run only on a completed reply. The IAsyncResult
            ' must be the one returned by BeginCarrierListHavingContract.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' For a Function operation, slot 0 holds the return value, so the single ByRef output,
            ' the message, sits at slot 1.
            strMessage = CType(results(1),String)
            ' CType of Nothing to DataTable yields Nothing, so a reply without a table reaches the
            ' caller as Nothing rather than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentRTIList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke blocks the calling thread until the reply arrives or the base timeout
            ' expires. The ByRef values intTotalRecCount and strMessage are also sent in the
            ' request, in their place in the parameter list. Wrapped literal serialization maps
            ' array entries to parameters by position, so reordering entries sends values under
            ' the wrong element names.
            Dim results() As Object = Me.Invoke("ShipmentRTIList", New Object() {strAccessCode, intStartRec, intEndRec, intShipmentID, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply holds the table at 0, then the ByRef outputs in declaration order. For a
            ' reply {table, 250, "done"}, intTotalRecCount becomes 250 and strMessage becomes
            ' "done".
            intTotalRecCount = CType(results(1),Integer)
            ' The caller's strMessage is always overwritten. If the reply carries no message,
            ' CType(Nothing, String) leaves it as Nothing.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentRTIList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intShipmentID As Integer, ByVal intSKUID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order is the same as ShipmentRTIList so BeginInvoke can map the entries
            ' onto that method's parameters. intTotalRecCount and strMessage are ByVal here
            ' because their returned values are only available in EndShipmentRTIList.
            Return Me.BeginInvoke("ShipmentRTIList", New Object() {strAccessCode, intStartRec, intEndRec, intShipmentID, intSKUID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentRTIList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginShipmentRTIList. A result from another Begin
            ' method would give an array of a different layout, and the casts below would fail or
            ' assign the wrong values.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' These indexes mirror the synchronous ShipmentRTIList unpacking. Changing one without
            ' the other would make the two forms disagree about where the count and message sit.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAudit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal NewRTIs As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' LostRTIS and NewRTIs are sent as single string values with no splitting or checking
            ' here. The Boolean outcome and the message come back in the same reply.
            Dim results() As Object = Me.Invoke("ShipmentAudit", New Object() {strAccessCode, LostRTIS, NewRTIs, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter, the message directly follows the Boolean result at slot 1.
            strMessage = CType(results(1),String)
            ' CType(Nothing, Boolean) yields False, so a False result by itself does not tell an
            ' empty reply from a negative answer; strMessage carries the detail.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAudit(ByVal strAccessCode As String, ByVal LostRTIS As String, ByVal NewRTIs As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is passed ByVal and sent as a request value. Its reply value is read in
            ' EndShipmentAudit.
            Return Me.BeginInvoke("ShipmentAudit", New Object() {strAccessCode, LostRTIS, NewRTIs, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAudit(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' The result must come from BeginShipmentAudit, because the slots below assume the
            ' Boolean-plus-message layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The same Boolean cast as the synchronous form, so False also results when the reply
            ' holds no value.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentAuditNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentAuditNS(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal Quantity As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' ShipmentAuditNS sends a SKU id and a quantity instead of the RTI strings of
            ' ShipmentAudit. The reply layout is unchanged: Boolean at 0, message at 1.
            Dim results() As Object = Me.Invoke("ShipmentAuditNS", New Object() {strAccessCode, ShipmentID, SKUID, Quantity, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from slot 1, as in the other Boolean operations.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentAuditNS(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal Quantity As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match ShipmentAuditNS exactly, because BeginInvoke
            ' serializes by position against that method's parameters.
            Return Me.BeginInvoke("ShipmentAuditNS", New Object() {strAccessCode, ShipmentID, SKUID, Quantity, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentAuditNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke rethrows any fault from the call started by BeginShipmentAuditNS before
            ' any slot is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' A Boolean cast of a missing value gives False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentCombine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' newshipments is sent as one string alongside the single ShipmentID. The reply has
            ' the same Boolean-plus-message layout as the audit operations.
            Dim results() As Object = Me.Invoke("ShipmentCombine", New Object() {strAccessCode, newshipments, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at slot 1 because the Boolean return occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentCombine(ByVal strAccessCode As String, ByVal newshipments As String, ByVal ShipmentID As Integer, ByVal UserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The entries follow the ShipmentCombine parameter order. strMessage goes out as a
            ' request value only.
            Return Me.BeginInvoke("ShipmentCombine", New Object() {strAccessCode, newshipments, ShipmentID, UserName, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentCombine(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' EndInvoke needs the IAsyncResult returned by BeginShipmentCombine.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' A missing Boolean value becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_partnumber As String, ByVal filter_description As String, ByVal filter_category As String, ByVal filter_subcategory As String, ByVal filter_dimensions As String, ByVal filter_quantity As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This request sends 20 values in parameter-list order. The three ByRef outputs
            ' intTotalRecCount, intTotalPageCount and strMessage sit between enddate and
            ' strModuleName. lngLocationID is a Long and goes out as a 64-bit value. startdate,
            ' enddate and every filter_ value are passed as strings with no conversion or
            ' validation here.
            Dim results() As Object = Me.Invoke("InventoryGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filter_partnumber, filter_description, filter_category, filter_subcategory, filter_dimensions, filter_quantity, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName})
            ' Three outputs follow the table: slot 1 is the record count, slot 2 the page count
            ' and slot 3 the message. A reply {table, 95, 10, ""} sets intTotalRecCount to 95 and
            ' intTotalPageCount to 10.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            ' The message is the last output, so it moves to slot 3 in this operation, not slot 2
            ' as in the single-count grids.
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginInventoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_partnumber As String, ByVal filter_description As String, ByVal filter_category As String, ByVal filter_subcategory As String, ByVal filter_dimensions As String, ByVal filter_quantity As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay identical to InventoryGridView. The count, page and
            ' message values are ByVal because their results arrive only in EndInventoryGridView.
            Return Me.BeginInvoke("InventoryGridView", New Object() {strAccessCode, lngLocationID, intStartRec, intEndRec, filter_partnumber, filter_description, filter_category, filter_subcategory, filter_dimensions, filter_quantity, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInventoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The slots below assume the four-entry InventoryGridView reply, so the result must
            ' come from BeginInventoryGridView.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            ' Slot 3 holds the message, matching the synchronous form.
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipStatus(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code, message, module name and user name are sent, and there are no
            ' paging or filter values. The reply holds a table and the message.
            Dim results() As Object = Me.Invoke("SKURelationshipStatus", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' A missing table is returned as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKURelationshipStatus(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This order must match SKURelationshipStatus, which has four parameters and no page
            ' name.
            Return Me.BeginInvoke("SKURelationshipStatus", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKURelationshipStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke rethrows any fault from the call started by BeginSKURelationshipStatus.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' The cast matches the synchronous form: the table is at 0 and the message at 1.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngPreferredLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This uses the same paged layout as ShipmentRTIList: the table at 0, the total count
            ' at 1 and the message at 2. intStatusFilterID and lngPreferredLocationID travel as
            ' numeric values, while filterDynamic is sent as one string.
            Dim results() As Object = Me.Invoke("SKURelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngPreferredLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For a reply {table, 40, "x"}, intTotalRecCount becomes 40.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKURelationshipGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal lngPreferredLocationID As Long, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' ByRef values become ByVal in the Begin form and are sent only as request values.
            Return Me.BeginInvoke("SKURelationshipGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, lngPreferredLocationID, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKURelationshipGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The result must come from BeginSKURelationshipGridView for these indexes to hold.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at slot 2, after the count.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipDetail(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The return type is a DataSet rather than a DataTable, so the reply can carry several
            ' tables. If slot 0 held another type, CType would throw InvalidCastException.
            Dim results() As Object = Me.Invoke("SKURelationshipDetail", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUserName})
            ' The message sits at slot 1 after the DataSet.
            strMessage = CType(results(1),String)
            ' A missing DataSet comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSKURelationshipDetail(ByVal strAccessCode As String, ByVal lngSKURelationshipID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order matches SKURelationshipDetail, and lngSKURelationshipID is a
            ' Long.
            Return Me.BeginInvoke("SKURelationshipDetail", New Object() {strAccessCode, lngSKURelationshipID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKURelationshipDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' The result must come from BeginSKURelationshipDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' This is the same DataSet cast as the synchronous form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipSaveStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKURelationshipSaveStatus(ByVal strAccessCode As String, ByVal intSKUAvailableID As Integer, ByVal intStatus As Integer, ByVal strNotes As String, ByVal strUserName As String, ByVal FullfillmentInvID As Integer, ByVal MinOrdQty As Integer, ByVal Multiples As Integer, ByVal DemandBucketID As Integer, ByRef strMessage As String, ByVal strModuleName As String)
            ' A Sub operation has no return value, so the reply array holds only the ByRef
            ' outputs. Here that is just strMessage.
            Dim results() As Object = Me.Invoke("SKURelationshipSaveStatus", New Object() {strAccessCode, intSKUAvailableID, intStatus, strNotes, strUserName, FullfillmentInvID, MinOrdQty, Multiples, DemandBucketID, strMessage, strModuleName})
            ' The message is at slot 0, not slot 1 as in the Function operations. The array has a
            ' single entry, so reading slot 1 would throw IndexOutOfRangeException.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKURelationshipSaveStatus(ByVal strAccessCode As String, ByVal intSKUAvailableID As Integer, ByVal intStatus As Integer, ByVal strNotes As String, ByVal strUserName As String, ByVal FullfillmentInvID As Integer, ByVal MinOrdQty As Integer, ByVal Multiples As Integer, ByVal DemandBucketID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The eleven values follow the SKURelationshipSaveStatus order, from strAccessCode
            ' through strModuleName.
            Return Me.BeginInvoke("SKURelationshipSaveStatus", New Object() {strAccessCode, intSKUAvailableID, intStatus, strNotes, strUserName, FullfillmentInvID, MinOrdQty, Multiples, DemandBucketID, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKURelationshipSaveStatus(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any fault, so a failed save surfaces as an exception here rather
            ' than only through the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous Sub, the message is the only reply entry, at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURelationshipsHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURelationshipsHistory(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUAvailableID As Integer, ByRef TotalRecordCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This uses the paged layout with StartRec and EndRec; TotalRecordCount is sent as a
            ' request value and returned at slot 1.
            Dim results() As Object = Me.Invoke("SKURelationshipsHistory", New Object() {strAccessCode, StartRec, EndRec, intSKUAvailableID, TotalRecordCount, strMessage, strModuleName, strUserName})
            ' For a reply {table, 12, ""}, TotalRecordCount becomes 12.
            TotalRecordCount = CType(results(1),Integer)
            ' The message follows the count at slot 2.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKURelationshipsHistory(ByVal strAccessCode As String, ByVal StartRec As Integer, ByVal EndRec As Integer, ByVal intSKUAvailableID As Integer, ByVal TotalRecordCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order matches SKURelationshipsHistory, and TotalRecordCount goes out ByVal.
            Return Me.BeginInvoke("SKURelationshipsHistory", New Object() {strAccessCode, StartRec, EndRec, intSKUAvailableID, TotalRecordCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKURelationshipsHistory(ByVal asyncResult As System.IAsyncResult, ByRef TotalRecordCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The result must come from BeginSKURelationshipsHistory.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            TotalRecordCount = CType(results(1),Integer)
            ' Slot 2 holds the message, mirroring the synchronous unpacking.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditImport(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strRTI As String, ByVal strReference As String, ByVal strStatus As String, ByVal strDateTime As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' AuditImport is a Sub, so strMessage is its only reply value. strDateTime and
            ' strStatus are sent as plain strings with no parsing here.
            Dim results() As Object = Me.Invoke("AuditImport", New Object() {strAccessCode, lngAuditID, strRTI, strReference, strStatus, strDateTime, strMessage, strModuleName, strUserName, strPageName})
            ' The message is at slot 0 because there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditImport(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strRTI As String, ByVal strReference As String, ByVal strStatus As String, ByVal strDateTime As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ten values follow the AuditImport order, with strPageName last.
            Return Me.BeginInvoke("AuditImport", New Object() {strAccessCode, lngAuditID, strRTI, strReference, strStatus, strDateTime, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke rethrows any fault from the call started by BeginAuditImport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot-0 message matches the synchronous Sub form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTIImport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditRTIImport(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' AuditRTIImport sends one location and one RTI string and returns a table along with
            ' the message.
            Dim results() As Object = Me.Invoke("AuditRTIImport", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at slot 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditRTIImport(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strRTI As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order matches AuditRTIImport exactly.
            Return Me.BeginInvoke("AuditRTIImport", New Object() {strAccessCode, lngLocationID, strRTI, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditRTIImport(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The result must come from BeginAuditRTIImport.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' A missing table is returned as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandImportDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDemandImportDelete(ByVal strAccessCode As String, ByVal locationid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Invoke blocks until the reply arrives. As a Sub, the reply array carries only
            ' strMessage.
            Dim results() As Object = Me.Invoke("SKUDemandImportDelete", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername})
            ' The message is read from slot 0, the only entry in a Sub reply with one ByRef
            ' parameter.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
