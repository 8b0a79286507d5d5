' Wraps remote SOAP operations for shipments, virtual inventory, truck and kit association, SKU
' settings and open-shipment audits as client methods of ReusablesWS, which inherits the
' framework's SoapHttpClientProtocol. Each operation has a blocking method marked with
' SoapDocumentMethodAttribute and a Begin/End pair that makes the same call without blocking.
' Every method passes an operation name and an object array to Invoke, BeginInvoke or EndInvoke,
' then copies values out of the returned array by position. Most operations also send an access
' code plus module, page and user names, and report back through a ByRef message string.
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
        Public Function BeginDeleteShipmentMasterLabel(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal MLID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts DeleteShipmentMasterLabel without blocking. strMessage is ByVal here because
            ' it only travels in the request; the reply's message is read in
            ' EndDeleteShipmentMasterLabel. BeginInvoke finds the SOAP action and namespaces
            ' through the operation name string, so that string must match the attributed method's
            ' name exactly.
            Return Me.BeginInvoke("DeleteShipmentMasterLabel", New Object() {strAccessCode, ShipmentID, MLID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteShipmentMasterLabel(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the reply for this IAsyncResult arrives and rethrows any SOAP
            ' fault or transport error. Pass the IAsyncResult returned by the matching Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation returns no value, so the reply array holds only the message, at index
            ' 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteShipmentRTIAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteShipmentRTIAll(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The incoming strMessage is sent as well, because a ByRef parameter goes into the
            ' request and is also read from the response. The array order must follow the
            ' parameter list, since values are matched to parameters by position.
            Dim results() As Object = Me.Invoke("DeleteShipmentRTIAll", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, results(0) is the reply value of the first ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDeleteShipmentRTIAll(ByVal strAccessCode As String, ByVal ShipmentID As Integer, ByVal SKUID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous form of DeleteShipmentRTIAll. It uses the same SOAP action and wrapped
            ' literal layout, because BeginInvoke finds the operation by this same name.
            Return Me.BeginInvoke("DeleteShipmentRTIAll", New Object() {strAccessCode, ShipmentID, SKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDeleteShipmentRTIAll(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' If this is called before the callback fires, the calling thread waits here until the
            ' reply is in.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is used for the same reason as in the blocking form: the operation has no
            ' return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CoverSheet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CoverSheet(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' In wrapped style each value becomes a child element named after the method's
            ' parameter. Renaming a parameter here therefore changes the XML the server receives.
            Dim results() As Object = Me.Invoke("CoverSheet", New Object() {strAccessCode, strHumanReadable, strMessage, strModuleName, strPageName, strUserName})
            ' When a method returns a value, the reply array holds that value first and the ByRef
            ' values after it, so the message moves to index 1.
            strMessage = CType(results(1),String)
            ' The DataTable is read from the XML reply. If that element is Nothing, CType returns
            ' Nothing, so callers must check before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginCoverSheet(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is only an input here; its returned value is available through
            ' EndCoverSheet.
            Return Me.BeginInvoke("CoverSheet", New Object() {strAccessCode, strHumanReadable, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndCoverSheet(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Call once for each BeginCoverSheet result; the table and the message come from the
            ' same reply array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in CoverSheet, the message is at index 1, behind the return value.
            strMessage = CType(results(1),String)
            ' Index 0 holds the DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateKitCheckDuplicateSequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssociateKitCheckDuplicateSequence(ByVal strAccessCode As String, ByVal strSequenceNumber As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' The sequence number is sent as a string, unchanged, and the server decides whether
            ' it is a duplicate.
            Dim results() As Object = Me.Invoke("AssociateKitCheckDuplicateSequence", New Object() {strAccessCode, strSequenceNumber, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message, because the Boolean result takes index 0.
            strMessage = CType(results(1),String)
            ' CType turns a Nothing element into False, so a missing answer looks the same as "not
            ' a duplicate".
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginAssociateKitCheckDuplicateSequence(ByVal strAccessCode As String, ByVal strSequenceNumber As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent by value; EndAssociateKitCheckDuplicateSequence returns the
            ' reply's copy.
            Return Me.BeginInvoke("AssociateKitCheckDuplicateSequence", New Object() {strAccessCode, strSequenceNumber, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAssociateKitCheckDuplicateSequence(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Waits for and unpacks the reply to BeginAssociateKitCheckDuplicateSequence.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the blocking form: the return value is at index 0 and the message
            ' at index 1.
            strMessage = CType(results(1),String)
            ' A Nothing result element again converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUAdjustVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The three Long values go as xsd long elements. strStartingDate is sent as text and
            ' is not parsed here, so its format is whatever the caller supplies.
            Dim results() As Object = Me.Invoke("SKUAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName})
            ' The only value read back is the message, since the operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKUAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Carries the same nine values as the blocking call, followed by the callback and the
            ' caller's state object.
            Return Me.BeginInvoke("SKUAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKUAdjustVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The reply holds only the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is the message because there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUAdjustVirtualInventory_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUAdjustVirtualInventory_WithLog(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByRef objSystemAuditModel As Global.AldaDor.DRASADEX_DEV.SystemAuditModel)
            ' Unlike the other operations, this one sends no access code, module, page or user
            ' names. The SystemAuditModel object is sent in both directions instead.
            Dim results() As Object = Me.Invoke("SKUAdjustVirtualInventory_WithLog", New Object() {lngSKUID, lngLocationID, lngQuantity, strStartingDate, objSystemAuditModel})
            ' The caller's reference is replaced with the object read from the reply. Values set
            ' on the old instance remain only if the server sends them back.
            objSystemAuditModel = CType(results(0),Global.AldaDor.DRASADEX_DEV.SystemAuditModel)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKUAdjustVirtualInventory_WithLog(ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByVal objSystemAuditModel As Global.AldaDor.DRASADEX_DEV.SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The model is only serialized into the request here; the updated copy comes from
            ' EndSKUAdjustVirtualInventory_WithLog.
            Return Me.BeginInvoke("SKUAdjustVirtualInventory_WithLog", New Object() {lngSKUID, lngLocationID, lngQuantity, strStartingDate, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKUAdjustVirtualInventory_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As Global.AldaDor.DRASADEX_DEV.SystemAuditModel)
            ' Waits for the reply to BeginSKUAdjustVirtualInventory_WithLog.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the model read from the reply replaces the caller's
            ' reference.
            objSystemAuditModel = CType(results(0),Global.AldaDor.DRASADEX_DEV.SystemAuditModel)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationAdjustVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The parameter list matches SKUAdjustVirtualInventory, but the name string selects a
            ' separate server operation with its own SOAP action.
            Dim results() As Object = Me.Invoke("LocationAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only value returned.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal lngQuantity As Long, ByVal strStartingDate As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string must stay LocationAdjustVirtualInventory so that BeginInvoke finds
            ' this operation's attributes, not those of the SKU version.
            Return Me.BeginInvoke("LocationAdjustVirtualInventory", New Object() {strAccessCode, lngSKUID, lngLocationID, lngQuantity, strStartingDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationAdjustVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with the IAsyncResult from BeginLocationAdjustVirtualInventory.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIVirtualInventoryTransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIVirtualInventoryTransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal strSortcolumn As String, ByVal strSortdir As String, ByVal strFilterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends fifteen values in declaration order. intTotalRecCount and strMessage are
            ' ByRef, so their current values are sent too, and the two Date values go as xsd
            ' dateTime elements.
            Dim results() As Object = Me.Invoke("RTIVirtualInventoryTransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, strSortcolumn, strSortdir, strFilterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout: results(0) is the DataTable, results(1) is intTotalRecCount and
            ' results(2) is strMessage, in the order the two ByRef parameters appear in the
            ' signature. Swapping those parameters would shift these indexes.
            intTotalRecCount = CType(results(1),Integer)
            ' The message comes after the count because it appears later in the signature.
            strMessage = CType(results(2),String)
            ' The table is read last, but it sits at index 0 as the return value.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIVirtualInventoryTransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal strSortcolumn As String, ByVal strSortdir As String, ByVal strFilterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here and only supply request values;
            ' EndRTIVirtualInventoryTransactions returns the server's copies.
            Return Me.BeginInvoke("RTIVirtualInventoryTransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, strSortcolumn, strSortdir, strFilterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIVirtualInventoryTransactions(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the same three-part reply as the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A Nothing count element converts to 0 under CType.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is at index 2, after the count.
            strMessage = CType(results(2),String)
            ' The return value is always first in the reply array.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIAdjustVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RTIAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngVirtualInventoryID As Long, ByVal lngQuantity As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Only a virtual inventory ID and a quantity are sent, with no SKU or location values.
            Dim results() As Object = Me.Invoke("RTIAdjustVirtualInventory", New Object() {strAccessCode, lngVirtualInventoryID, lngQuantity, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 holds the message because the operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRTIAdjustVirtualInventory(ByVal strAccessCode As String, ByVal lngVirtualInventoryID As Long, ByVal lngQuantity As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent by value; its reply value is read in
            ' EndRTIAdjustVirtualInventory.
            Return Me.BeginInvoke("RTIAdjustVirtualInventory", New Object() {strAccessCode, lngVirtualInventoryID, lngQuantity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRTIAdjustVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Use the IAsyncResult returned by BeginRTIAdjustVirtualInventory.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 0, as in the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateTruckSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateTruckSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' strUsername is spelled with a lowercase n here, unlike strUserName elsewhere. In
            ' wrapped literal style the element name comes from the parameter name and XML names
            ' are case-sensitive, so the server receives this spelling.
            Dim results() As Object = Me.Invoke("AssociateTruckSave", New Object() {strAccessCode, strHumanReadable, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only value returned.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateTruckSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The parameter names and order must stay the same as in AssociateTruckSave, because
            ' BeginInvoke uses that method's metadata.
            Return Me.BeginInvoke("AssociateTruckSave", New Object() {strAccessCode, strHumanReadable, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAssociateTruckSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for the AssociateTruckSave reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateTruckComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateTruckComplete(ByVal strAccessCode As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Takes only the sequence ID; unlike AssociateTruckSave, no human-readable value is
            ' sent.
            Dim results() As Object = Me.Invoke("AssociateTruckComplete", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only value returned.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateTruckComplete(ByVal strAccessCode As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent as a request value only.
            Return Me.BeginInvoke("AssociateTruckComplete", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAssociateTruckComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair this with BeginAssociateTruckComplete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateTruckRemoveSAPCartList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateTruckRemoveSAPCartList(ByVal strAccessCode As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Uses the same parameter shape as AssociateTruckComplete but a different operation
            ' name, so only the name string decides which server action runs.
            Dim results() As Object = Me.Invoke("AssociateTruckRemoveSAPCartList", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the only value returned.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateTruckRemoveSAPCartList(ByVal strAccessCode As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Pass a callback to be notified when the reply arrives, or wait on the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("AssociateTruckRemoveSAPCartList", New Object() {strAccessCode, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAssociateTruckRemoveSAPCartList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Unpacks the AssociateTruckRemoveSAPCartList reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 0 because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSettings(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngSKUID is the only lookup key sent.
            Dim results() As Object = Me.Invoke("SKUSettings", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is at index 1 because the return value takes index 0.
            strMessage = CType(results(1),String)
            ' The settings table may be Nothing if the reply carries no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUSettings(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the SKUSettings call; the table and message come back through EndSKUSettings.
            Return Me.BeginInvoke("SKUSettings", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUSettings(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the SKUSettings reply and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1, after the return value.
            strMessage = CType(results(1),String)
            ' The DataTable is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getOpenShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getOpenShipments(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The operation name starts with a lowercase g, and this string must match that exact
            ' case for Invoke to find the method and its SOAP action.
            Dim results() As Object = Me.Invoke("getOpenShipments", New Object() {strAccessCode, lngScanLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' The message is at index 1 because the table is the return value.
            strMessage = CType(results(1),String)
            ' The table is returned as read from the reply, with no further filtering on this
            ' side.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BegingetOpenShipments(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin method keeps the lowercase operation name, hence the name
            ' BegingetOpenShipments, and the string passed here must match it exactly.
            Return Me.BeginInvoke("getOpenShipments", New Object() {strAccessCode, lngScanLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetOpenShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pair this with the IAsyncResult from BegingetOpenShipments.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1, after the return value.
            strMessage = CType(results(1),String)
            ' The DataTable is at index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getShipmentAuditSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getShipmentAuditSummary(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Sends scan location, shipment and device IDs in that order, and the server matches
            ' them by position against its own parameter list.
            Dim results() As Object = Me.Invoke("getShipmentAuditSummary", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' The message follows the return value in the reply array.
            strMessage = CType(results(1),String)
            ' The audit summary table may be Nothing if the reply carries no table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BegingetShipmentAuditSummary(ByVal strAccessCode As String, ByVal lngScanLocationID As Long, ByVal lngShipmentID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The three Long IDs must stay in the same order as in getShipmentAuditSummary.
            Return Me.BeginInvoke("getShipmentAuditSummary", New Object() {strAccessCode, lngScanLocationID, lngShipmentID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndgetShipmentAuditSummary(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the getShipmentAuditSummary reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the message is at index 1.
            strMessage = CType(results(1),String)
            ' The summary table at index 0 is the return value.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
