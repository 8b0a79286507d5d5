' Exposes a set of remote SOAP operations as client methods on a SoapHttpClientProtocol subclass,
' each in three forms: a blocking call, a Begin call that starts the same request, and an End call
' that collects its response. Every method packs its arguments into an object array in the order
' of the method's own parameters. It hands that array to the base class along with an operation
' name string, and the base class uses that string to find the matching attributed method and
' build a wrapped document/literal request. The base class returns an object array holding the
' return value first for functions, then each ByRef value in the order it is declared, and the
' methods cast those slots back into the caller's variables. The instance keeps no state of its
' own between calls, and the only ordering rule is that each Begin result goes to its matching End
' method.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The string must equal this attributed method's name, because the base class looks up
            ' the SOAP action and parameter metadata by it. The array must list values in
            ' parameter order, because wrapped literal requests use the parameter names as element
            ' names and bind them by position. ByRef parameters go out in the request as well as
            ' coming back, so the caller's current intTotalRecCount and strMessage are sent too. A
            ' SOAP fault raised by the server surfaces here as an exception before either ByRef
            ' variable is assigned.
            Dim results() As Object = Me.Invoke("RTIGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 0 is reserved for the return value, so the first ByRef parameter lands in slot
            ' 1. For example, a reply carrying a table, a count of 250 and a message arrives as
            ' {table, 250, message}. With Option Strict Off the CType on an Object element is
            ' resolved at run time, and a Nothing element becomes 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message sits in slot 2, after the count, because the two ByRef parameters are
            ' declared in that order. Reordering them in the signature without changing these
            ' indices would try to cast the count to a string and the message to an integer.
            strMessage = CType(results(2),String)
            ' Both outputs are assigned before the table is returned. If slot 0 holds Nothing, the
            ' caller receives Nothing rather than an empty table, so callers should test the
            ' result before binding it.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same RTIGridView request without waiting for it. The former ByRef
            ' parameters are ByVal here, so their values are only sent, and the caller gets the
            ' updated count and message from EndRTIGridView. The callback runs when the call
            ' completes, and asyncState is carried back on the returned IAsyncResult.
            Return Me.BeginInvoke("RTIGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the request started by BeginRTIGridView if it is still running, and
            ' rethrows any fault that call raised. The asyncResult must come from
            ' BeginRTIGridView, because the array is read here with the RTIGridView response
            ' layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot layout as the blocking form: 0 holds the table, 1 the count and 2
            ' the message. Keep the two in step whenever the signature changes.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIDetail(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Only strMessage is ByRef here, so the response has two slots, with the DataSet at 0
            ' and the message at 1. lngRTIID is sent as a 64-bit value without any client-side
            ' check, so zero or negative ids reach the server unchanged.
            Dim results() As Object = Me.Invoke("RTIDetail", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Returns a whole DataSet rather than a single table, so callers select tables from it
            ' by index or name.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIDetail(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is passed ByVal and sent as is; its returned value comes from
            ' EndRTIDetail.
            Return Me.BeginInvoke("RTIDetail", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Must receive the IAsyncResult from BeginRTIDetail. It blocks until that call
            ' finishes and rethrows its fault, if any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same two-slot layout as RTIDetail, with the message in slot 1 because the
            ' DataSet occupies slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTISave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RTISave(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strHumanReadable As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal strActive As String, ByVal strPassive As String, ByVal intFabricatorID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' RTISave is a Sub, so the response array carries no return value and starts directly
            ' with the ByRef outputs. Its only element is the message, and it is a one-element
            ' array, so reading index 1 as the functions do would throw an
            ' IndexOutOfRangeException.
            Dim results() As Object = Me.Invoke("RTISave", New Object() {strAccessCode, lngRTIID, strHumanReadable, strRelatedItem, strReference, strActive, strPassive, intFabricatorID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is the only result of a save, so callers can learn the outcome only from
            ' strMessage or from an exception thrown by Invoke.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRTISave(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strHumanReadable As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal strActive As String, ByVal strPassive As String, ByVal intFabricatorID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same twelve values as RTISave, in the same order. intFabricatorID and the
            ' string fields are passed without client-side checks.
            Return Me.BeginInvoke("RTISave", New Object() {strAccessCode, lngRTIID, strHumanReadable, strRelatedItem, strReference, strActive, strPassive, intFabricatorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRTISave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the BeginRTISave call completes. Because there is no return value, the
            ' message is read from slot 0, as in the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RTIDelete(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Like RTISave, this is a Sub, so strMessage is at slot 0 of the response. The id and
            ' strings are forwarded without checks.
            Dim results() As Object = Me.Invoke("RTIDelete", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginRTIDelete(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the delete request; the outcome message is available only through
            ' EndRTIDelete.
            Return Me.BeginInvoke("RTIDelete", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndRTIDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pass only the IAsyncResult from BeginRTIDelete. Slot 0 holds the message because a
            ' Sub returns no value.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTITransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTITransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal intFirstTIme As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The dates are Date values, which the serializer writes as XML date-time values
            ' including their time part. ShipmentGridView, by contrast, takes its dates as strings
            ' that are passed through unparsed. intFirstTIme and the record range are forwarded as
            ' plain integers without client-side checks.
            Dim results() As Object = Me.Invoke("RTITransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, strFilterDynamic, intFirstTIme, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter and a return value, the message is in slot 1.
            strMessage = CType(results(1),String)
            ' The DataSet comes from slot 0 and may hold several tables, which callers read by
            ' index or name.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginRTITransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal intFirstTIme As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same twelve values in the same order as RTITransactions; the changed
            ' message comes back only through EndRTITransactions.
            Return Me.BeginInvoke("RTITransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, strFilterDynamic, intFirstTIme, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTITransactions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Must receive the result of BeginRTITransactions. It waits for completion and
            ' rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIMap", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIMap(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intFirstTIme As Integer, ByVal bolIsNS As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' bolIsNS is written as an XML boolean. The rest follows the single-ByRef layout, so
            ' the response holds the table at slot 0 and the message at slot 1.
            Dim results() As Object = Me.Invoke("RTIMap", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intFirstTIme, bolIsNS, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The table is returned as cast, so a Nothing in slot 0 reaches the caller as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIMap(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intFirstTIme As Integer, ByVal bolIsNS As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the RTIMap request; its ten values keep the same order as the blocking form.
            Return Me.BeginInvoke("RTIMap", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intFirstTIme, bolIsNS, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIMap(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Reads the RTIMap layout, so it must be paired with BeginRTIMap.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTITransactionsActual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTITransactionsActual(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngRTIID comes before the paging values here, while RTIRelatedShipments and the
            ' methods after it place it after intStartRec and intEndRec. Each array must follow
            ' its own method's signature, not a shared pattern. The count and message follow the
            ' two-ByRef layout used by RTIGridView.
            Dim results() As Object = Me.Invoke("RTITransactionsActual", New Object() {strAccessCode, lngRTIID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count comes back in slot 1 and overwrites whatever value the caller sent in.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTITransactionsActual(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as RTITransactionsActual; the count and message sent here are
            ' only request values.
            Return Me.BeginInvoke("RTITransactionsActual", New Object() {strAccessCode, lngRTIID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTITransactionsActual(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the result of BeginRTITransactionsActual. It reads the count from slot
            ' 1 and the message from slot 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIRelatedShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIRelatedShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Puts intStartRec and intEndRec before lngRTIID, matching this signature. The filter
            ' and sort strings are sent unchanged, so an empty string goes to the server as an
            ' empty element.
            Dim results() As Object = Me.Invoke("RTIRelatedShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the count and slot 2 the message, in the order the two ByRef parameters
            ' are declared.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIRelatedShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same order as the blocking form must be kept here, because the shared operation
            ' name ties both to the same parameter metadata.
            Return Me.BeginInvoke("RTIRelatedShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIRelatedShipments(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Pair only with BeginRTIRelatedShipments. The layout is the table, then the count,
            ' then the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIRelatedMasterLabels", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIRelatedMasterLabels(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same parameter order and two-ByRef layout as RTIRelatedShipments, but with its own
            ' operation name, which must match this method's name.
            Dim results() As Object = Me.Invoke("RTIRelatedMasterLabels", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count in slot 1 replaces the caller's value after a successful call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIRelatedMasterLabels(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request with the same argument order as RTIRelatedMasterLabels.
            Return Me.BeginInvoke("RTIRelatedMasterLabels", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIRelatedMasterLabels(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the result of BeginRTIRelatedMasterLabels. It waits for completion and
            ' rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIRelatedSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIRelatedSKUs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same argument order and response layout as the other related-list calls. The name
            ' string must match this method for the lookup to find its metadata.
            Dim results() As Object = Me.Invoke("RTIRelatedSKUs", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 holds the count and slot 2 the message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIRelatedSKUs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByVal count and message are only request values here.
            Return Me.BeginInvoke("RTIRelatedSKUs", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIRelatedSKUs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Pair only with BeginRTIRelatedSKUs. It reads the same three slots as the blocking
            ' form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIAlerts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RTIAlerts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Follows the related-list pattern, with lngRTIID after the paging integers and the
            ' two ByRef outputs read from slots 1 and 2.
            Dim results() As Object = Me.Invoke("RTIAlerts", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The count overwrites the caller's value only when Invoke returns without throwing.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginRTIAlerts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngRTIID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request with the same argument order as RTIAlerts.
            Return Me.BeginInvoke("RTIAlerts", New Object() {strAccessCode, intStartRec, intEndRec, lngRTIID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndRTIAlerts(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the result of BeginRTIAlerts. It blocks until that call is done.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The sixteen-element array places the ByRef count and message at indices 11 and 12.
            ' In the response they are at slots 1 and 2, because the response holds only the
            ' return value and the ByRef values, not the ByVal inputs. strStartDate and strEndDate
            ' are strings passed without parsing, so their format is whatever the caller supplies.
            Dim results() As Object = Me.Invoke("ShipmentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1, not 11, holds the count, for the reason given in the request comment.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table from slot 0 is returned only after both outputs have been set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal intDurationID As Integer, ByVal strStartDate As String, ByVal strEndDate As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same sixteen values, in the same order, as ShipmentGridView.
            Return Me.BeginInvoke("ShipmentGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, intDurationID, strStartDate, strEndDate, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Must receive the result of BeginShipmentGridView. It waits for completion and
            ' rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same layout as the blocking form: the table at 0, the count at 1 and the
            ' message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace
