' Client-side SOAP proxy methods that forward master-label, role, logo, order-history and audit
' operations to a remote web service and copy the replies back into the caller's variables. Each
' synchronous method packs its arguments into an object array, in the order they are declared, and
' passes it to Invoke. It then unpacks the returned array: the return value, if any, is at index
' 0, and each ByRef parameter follows in declaration order while ByVal inputs take no slot. Most
' operations also have a Begin/End pair: Begin sends the same array through BeginInvoke and
' returns an IAsyncResult, and the matching End must later be called with that object to collect
' the reply and fill its ByRef arguments. Each of these operations carries a ByRef strMessage
' whose caller-supplied value is sent out and whose server value comes back.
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
        Public Function EndMasterLabelDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' EndInvoke blocks until the reply for the call that produced asyncResult has arrived,
            ' then returns the decoded values. A SOAP fault or transport error from the
            ' asynchronous call is thrown here, not at the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds strMessage because index 0 is taken by the DataSet return value;
            ' swapping the indices would try to cast a DataSet to String and throw.
            strMessage = CType(results(1),String)
            ' CType throws InvalidCastException if the decoded object is not a DataSet, while a
            ' Nothing entry passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MasterLabelDelete(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Array positions must line up with this method's parameter list, because Invoke pairs
            ' each element with the parameter metadata of the method named by its first argument.
            ' The current strMessage value is sent too, because it is an in/out element.
            Dim results() As Object = Me.Invoke("MasterLabelDelete", New Object() {strAccessCode, intMasterLabelUID, strUsername, strMessage, strModuleName, strPageName})
            ' A Sub has no return slot, so the only ByRef value, strMessage, is at index 0 rather
            ' than 1.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginMasterLabelDelete(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name passed to BeginInvoke selects the SOAP metadata of the
            ' synchronous MasterLabelDelete, so that method's attribute and parameter list govern
            ' this request. strMessage is ByVal here because only its outgoing value matters until
            ' EndMasterLabelDelete runs.
            Return Me.BeginInvoke("MasterLabelDelete", New Object() {strAccessCode, intMasterLabelUID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndMasterLabelDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the IAsyncResult returned by BeginMasterLabelDelete on this same proxy
            ' instance, since EndInvoke decodes the reply of the call that object identifies.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous form: with no return value, strMessage is index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTISave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelRTISave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strUsername As String, ByRef strMasterLabel As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' intMasterLabelUID and strMasterLabel are sent with their current values and then
            ' overwritten with the server's, so the variables a caller passes in change after the
            ' call.
            Dim results() As Object = Me.Invoke("MasterLabelRTISave", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strUsername, strMasterLabel, strMessage, strModuleName, strPageName})
            ' Slot order follows the signature: 0 is the DataTable, then the ByRef parameters
            ' intMasterLabelUID (1), strMasterLabel (2) and strMessage (3). ByVal inputs such as
            ' lngLocationID and strRTI take no reply slot.
            intMasterLabelUID = CType(results(1),Integer)
            strMasterLabel = CType(results(2),String)
            strMessage = CType(results(3),String)
            ' If the decoded entry is Nothing, CType passes Nothing through, so callers get no
            ' table rather than an exception in that case.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelRTISave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strUsername As String, ByVal strMasterLabel As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' All ten arguments go out, including the three that are ByRef in the synchronous
            ' form. They are plain inputs here, and their server values come back only through
            ' EndMasterLabelRTISave.
            Return Me.BeginInvoke("MasterLabelRTISave", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strUsername, strMasterLabel, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelRTISave(ByVal asyncResult As System.IAsyncResult, ByRef intMasterLabelUID As Integer, ByRef strMasterLabel As String, ByRef strMessage As String) As System.Data.DataTable
            ' Uses the same slot layout as MasterLabelRTISave: the table at 0, then UID, label and
            ' message at 1 to 3.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' CType on a Nothing entry yields 0 for an Integer, so a missing UID reads as 0 rather
            ' than failing.
            intMasterLabelUID = CType(results(1),Integer)
            strMasterLabel = CType(results(2),String)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTISaveWithEPC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelRTISaveWithEPC(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strEPC As String, ByVal strUsername As String, ByRef strMasterLabel As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Same flow as MasterLabelRTISave, with strEPC inserted after strRTI. Because the
            ' extra input is ByVal, it shifts the request array (eleven elements instead of ten)
            ' but not the reply indices, which stay at 1, 2 and 3.
            Dim results() As Object = Me.Invoke("MasterLabelRTISaveWithEPC", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strEPC, strUsername, strMasterLabel, strMessage, strModuleName, strPageName})
            ' Example: the reply array is {table, UID, label, message}, so the UID is read from
            ' index 1 even though it was the fourth request element.
            intMasterLabelUID = CType(results(1),Integer)
            strMasterLabel = CType(results(2),String)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelRTISaveWithEPC(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strEPC As String, ByVal strUsername As String, ByVal strMasterLabel As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eleven request elements in the same order as MasterLabelRTISaveWithEPC; any
            ' difference in count or order from that method's parameters breaks the positional
            ' mapping.
            Return Me.BeginInvoke("MasterLabelRTISaveWithEPC", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strEPC, strUsername, strMasterLabel, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelRTISaveWithEPC(ByVal asyncResult As System.IAsyncResult, ByRef intMasterLabelUID As Integer, ByRef strMasterLabel As String, ByRef strMessage As String) As System.Data.DataTable
            ' The EPC variant returns the same shape as the plain save, so these casts repeat the
            ' index layout of EndMasterLabelRTISave.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intMasterLabelUID = CType(results(1),Integer)
            strMasterLabel = CType(results(2),String)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTIDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MasterLabelRTIDelete(ByVal strAccessCode As String, ByVal intMasterLabelRTIID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Same shape as MasterLabelDelete, but keyed by intMasterLabelRTIID, which is sent as
            ' the second request element.
            Dim results() As Object = Me.Invoke("MasterLabelRTIDelete", New Object() {strAccessCode, intMasterLabelRTIID, strUsername, strMessage, strModuleName, strPageName})
            ' Void operation whose only ByRef is strMessage, so it sits at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginMasterLabelRTIDelete(ByVal strAccessCode As String, ByVal intMasterLabelRTIID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values as the synchronous call; strMessage is read back only by
            ' EndMasterLabelRTIDelete.
            Return Me.BeginInvoke("MasterLabelRTIDelete", New Object() {strAccessCode, intMasterLabelRTIID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndMasterLabelRTIDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must be paired with the IAsyncResult from BeginMasterLabelRTIDelete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the synchronous delete, strMessage is the single reply value at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationRoles(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage sits between strAccessCode and strModuleName in the request array,
            ' matching its place in the signature, even though it is also an output.
            Dim results() As Object = Me.Invoke("GetLocationRoles", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' Index 1 because the DataTable occupies index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetLocationRoles(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The strMessage value passed here is only sent out; the server's text is returned by
            ' EndGetLocationRoles.
            Return Me.BeginInvoke("GetLocationRoles", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetLocationRoles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Decodes the reply of the call started by BeginGetLocationRoles, throwing here if
            ' that call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as GetLocationRoles: the table at 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCompanyLogo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyLogo(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Has the same four-argument request shape as GetLocationRoles; only the operation
            ' name differs, and the result still comes back as a DataTable.
            Dim results() As Object = Me.Invoke("GetCompanyLogo", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' strMessage follows the DataTable, so it is read from index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetCompanyLogo(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is built exactly as in GetCompanyLogo, so both forms send identical
            ' messages.
            Return Me.BeginInvoke("GetCompanyLogo", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCompanyLogo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pairs with BeginGetCompanyLogo; any fault raised by that call surfaces at this
            ' point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply is laid out as in the synchronous form, with the message at 1 after the
            ' table at 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersHistoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersHistoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_OrderNumber As String, ByVal filter_Quantity As String, ByVal filter_OrderDate As String, ByVal filter_ShipByDate As String, ByVal filter_CreatedBy As String, ByVal filter_SKU As String, ByVal filter_Description As String, ByVal filter_OrderStatus As String, ByVal filter_Address As String, ByVal filter_ShipFrom As String, ByVal filter_notes As String, ByVal filter_notes2 As String, ByVal filter_completed As String, ByVal filter_shipmentreceived As String, ByVal filter_altpackaging As String, ByVal filter_ltl As String, ByVal filter_tl1 As String, ByVal filter_tl2 As String, ByVal filter_rush As String, ByVal filter_orderlocation As String, ByVal filter_city As String, ByVal filter_state As String, ByVal filter_country As String, ByVal filter_zipcode As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirty-nine values in signature order: access code, location, display mode, paging
            ' bounds intStartRec and intEndRec, twenty-four filter_ strings, sort column and
            ' direction, date-range type and bounds, the two ByRef totals and message, then module
            ' and user names.
            Dim results() As Object = Me.Invoke("OrdersHistoryGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_OrderNumber, filter_Quantity, filter_OrderDate, filter_ShipByDate, filter_CreatedBy, filter_SKU, filter_Description, filter_OrderStatus, filter_Address, filter_ShipFrom, filter_notes, filter_notes2, filter_completed, filter_shipmentreceived, filter_altpackaging, filter_ltl, filter_tl1, filter_tl2, filter_rush, filter_orderlocation, filter_city, filter_state, filter_country, filter_zipcode, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName})
            ' Only three of the thirty-nine inputs are ByRef, so the reply has four entries: the
            ' table at 0, the record total at 1, the page total at 2 and the message at 3.
            intTotalRecCount = CType(results(1),Integer)
            ' If the reply entry is Nothing, CType to Integer yields 0 rather than throwing, so a
            ' missing total reads as zero pages.
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersHistoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_OrderNumber As String, ByVal filter_Quantity As String, ByVal filter_OrderDate As String, ByVal filter_ShipByDate As String, ByVal filter_CreatedBy As String, ByVal filter_SKU As String, ByVal filter_Description As String, ByVal filter_OrderStatus As String, ByVal filter_Address As String, ByVal filter_ShipFrom As String, ByVal filter_notes As String, ByVal filter_notes2 As String, ByVal filter_completed As String, ByVal filter_shipmentreceived As String, ByVal filter_altpackaging As String, ByVal filter_ltl As String, ByVal filter_tl1 As String, ByVal filter_tl2 As String, ByVal filter_rush As String, ByVal filter_orderlocation As String, ByVal filter_city As String, ByVal filter_state As String, ByVal filter_country As String, ByVal filter_zipcode As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two totals and strMessage are sent with whatever values the caller holds; the
            ' server's totals are read only in EndOrdersHistoryGridView.
            Return Me.BeginInvoke("OrdersHistoryGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_OrderNumber, filter_Quantity, filter_OrderDate, filter_ShipByDate, filter_CreatedBy, filter_SKU, filter_Description, filter_OrderStatus, filter_Address, filter_ShipFrom, filter_notes, filter_notes2, filter_completed, filter_shipmentreceived, filter_altpackaging, filter_ltl, filter_tl1, filter_tl2, filter_rush, filter_orderlocation, filter_city, filter_state, filter_country, filter_zipcode, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersHistoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the IAsyncResult from BeginOrdersHistoryGridView; the four-slot reply
            ' layout below matches that operation only.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same indices as the synchronous form: record total at 1, page total at 2.
            intTotalRecCount = CType(results(1),Integer)
            intTotalPageCount = CType(results(2),Integer)
            strMessage = CType(results(3),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersTimeLine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersTimeLine(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID is the only key sent besides the access code; strMessage is both sent
            ' and returned.
            Dim results() As Object = Me.Invoke("OrdersTimeLine", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            ' Index 1 because the DataTable is at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersTimeLine(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Five request elements in the same order as OrdersTimeLine.
            Return Me.BeginInvoke("OrdersTimeLine", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersTimeLine(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the reply of BeginOrdersTimeLine, blocking if it has not yet arrived.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message follows the table, as in the synchronous form.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditDelete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' lngAuditID is ByVal here and is not updated; only strMessage comes back.
            Dim results() As Object = Me.Invoke("AuditDelete", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName})
            ' A Sub with a single ByRef value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditDelete(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values as AuditDelete; the reply is read by EndAuditDelete.
            Return Me.BeginInvoke("AuditDelete", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pairs with the IAsyncResult from BeginAuditDelete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message because there is no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuditDetail(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String) As System.Data.DataSet
            ' Unlike most operations here, this one returns a DataSet, which can hold several
            ' tables, rather than a single DataTable.
            Dim results() As Object = Me.Invoke("AuditDetail", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName})
            ' The message is at index 1 behind the DataSet at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginAuditDetail(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same request array as AuditDetail, started without blocking.
            Return Me.BeginInvoke("AuditDetail", New Object() {strAccessCode, lngAuditID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAuditDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Decodes the reply of the call started by BeginAuditDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Follows the synchronous layout: the DataSet at 0 and the message at 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditSave(ByVal strAccessCode As String, ByRef lngAuditID As Long, ByVal lngLocationID As Long, ByVal dtAuditStartDate As String, ByVal dtAuditEndDate As String, ByVal bolSKUOnly As Boolean, ByVal bolSpotAudit As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' lngAuditID travels both ways: the caller's value is sent as the second element, and
            ' whatever the server returns replaces it.
            Dim results() As Object = Me.Invoke("AuditSave", New Object() {strAccessCode, lngAuditID, lngLocationID, dtAuditStartDate, dtAuditEndDate, bolSKUOnly, bolSpotAudit, strMessage, strModuleName, strUserName, strPageName})
            ' A Sub, so the first ByRef parameter, lngAuditID, is at index 0 and strMessage is at
            ' 1. The Boolean and date-string inputs take no slot, and a Nothing entry becomes 0
            ' under CType to Long.
            lngAuditID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditSave(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngLocationID As Long, ByVal dtAuditStartDate As String, ByVal dtAuditEndDate As String, ByVal bolSKUOnly As Boolean, ByVal bolSpotAudit As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngAuditID is ByVal here, so the caller's variable is not updated until EndAuditSave
            ' is called.
            Return Me.BeginInvoke("AuditSave", New Object() {strAccessCode, lngAuditID, lngLocationID, dtAuditStartDate, dtAuditEndDate, bolSKUOnly, bolSpotAudit, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditSave(ByVal asyncResult As System.IAsyncResult, ByRef lngAuditID As Long, ByRef strMessage As String)
            ' Must receive the IAsyncResult from BeginAuditSave on this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same two-slot layout as AuditSave: the audit ID at 0 and the message at 1.
            lngAuditID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditSKUsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditSKUsSave(ByVal strAccessCode As String, ByRef lngAuditID As Long, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String)
            ' Sends one lngSKUID per call together with lngAuditID, so adding several SKUs means
            ' one call each. Like AuditSave, it rewrites lngAuditID from the reply.
            Dim results() As Object = Me.Invoke("AuditSKUsSave", New Object() {strAccessCode, lngAuditID, lngSKUID, strMessage, strModuleName, strUserName, strPageName})
            ' lngAuditID is the first ByRef parameter of this Sub, so it is at index 0, with the
            ' message at 1.
            lngAuditID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAuditSKUsSave(ByVal strAccessCode As String, ByVal lngAuditID As Long, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same seven values; the returned audit ID reaches the caller only through
            ' EndAuditSKUsSave.
            Return Me.BeginInvoke("AuditSKUsSave", New Object() {strAccessCode, lngAuditID, lngSKUID, strMessage, strModuleName, strUserName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAuditSKUsSave(ByVal asyncResult As System.IAsyncResult, ByRef lngAuditID As Long, ByRef strMessage As String)
            ' Pairs with BeginAuditSKUsSave and throws here if that call failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slots as the synchronous form: the audit ID at 0 and the message at 1.
            lngAuditID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditRTI(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strRTI As String, ByVal strReference As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Only strMessage is ByRef, so the location, device, RTI and reference values are
            ' inputs only. This request puts strPageName before strUserName, unlike AuditSave, and
            ' the array must keep that order to match the signature.
            Dim results() As Object = Me.Invoke("AuditRTI", New Object() {strAccessCode, lngLocationID, lngDeviceID, strRTI, strReference, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the sole ByRef value, so it is at index 0 of the reply.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
