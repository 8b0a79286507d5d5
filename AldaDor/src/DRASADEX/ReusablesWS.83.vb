' Client-side SOAP proxy methods that forward each call to a remote web service and copy its reply
' back into the caller's variables. Each operation has a blocking method plus a Begin/End pair.
' The blocking method and the Begin method pack their arguments in order into an Object array, and
' the base SoapHttpClientProtocol sends them as a wrapped, literal, document-style request. The
' reply comes back as an Object array: the operation's return value, when there is one, sits at
' index 0, and each ByRef parameter follows in declaration order, so the copy-back indices must
' follow the signature. Each Begin call is paired with its End call, which takes the returned
' IAsyncResult and yields the outputs.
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
        Public Function BeginSKUDemandImportDelete(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the request without blocking. The base class finds the operation's SOAP
            ' metadata by this name on this class, so the string must match that method's name
            ' exactly. strMessage is ByVal here because an asynchronous start cannot write back;
            ' its value is only sent as the initial content of the in/out element. The callback,
            ' if given, runs when the reply arrives, and asyncState is handed back through the
            ' returned IAsyncResult.
            Return Me.BeginInvoke("SKUDemandImportDelete", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKUDemandImportDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke blocks until the call started by the matching Begin method finishes and
            ' returns the deserialized out values. A SOAP fault or transport error raised during
            ' the call is thrown here, so strMessage is left untouched in that case.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation returns nothing, so the only out value, the updated strMessage, is at
            ' index 0 rather than 1. A null element converts to Nothing.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDemandInsert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDemandInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Invoke sends the five arguments in this order, which must match the order the
            ' service expects, and blocks until the reply is parsed. strMessage is sent as well as
            ' received because it is ByRef.
            Dim results() As Object = Me.Invoke("SKUDemandInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername})
            ' With no return value, index 0 holds the strMessage the server wrote back, which
            ' replaces whatever the caller passed in.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKUDemandInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the same insert. It uses the same argument order as the
            ' blocking form, and the outputs are read later by EndSKUDemandInsert.
            Return Me.BeginInvoke("SKUDemandInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKUDemandInsert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the reply for this IAsyncResult is in, and rethrows any fault raised
            ' during the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking form: no return value, so strMessage is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUExceptionInsert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUExceptionInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Same five-argument shape as the SKU demand calls. Only the operation name differs,
            ' and it selects both the SOAP action and the element name in the request.
            Dim results() As Object = Me.Invoke("SKUExceptionInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername})
            ' No return value, so the echoed strMessage is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKUExceptionInsert(ByVal strAccessCode As String, ByVal locationid As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. strMessage travels as the initial value of the in/out element
            ' because ByRef cannot be honoured asynchronously.
            Return Me.BeginInvoke("SKUExceptionInsert", New Object() {strAccessCode, locationid, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKUExceptionInsert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must receive the IAsyncResult from BeginSKUExceptionInsert. Server faults are thrown
            ' here instead of being returned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is strMessage, matching the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelSave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Location and device IDs are Long and go out as 64-bit integers. strMessage sits in
            ' the middle of the argument list because the request follows the declared parameter
            ' order, not the order of inputs and outputs.
            Dim results() As Object = Me.Invoke("MasterLabelSave", New Object() {strAccessCode, lngLocationID, lngDeviceID, strUsername, strMessage, strModuleName, strPageName})
            ' Because this operation returns a DataTable at index 0, its single ByRef value,
            ' strMessage, moves to index 1. In the Subs above it sits at index 0.
            strMessage = CType(results(1),String)
            ' The DataTable is rebuilt from the XML reply. If the server sent no table, CType
            ' yields Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelSave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same seven arguments, in the same order, as
            ' MasterLabelSave.
            Return Me.BeginInvoke("MasterLabelSave", New Object() {strAccessCode, lngLocationID, lngDeviceID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply begun by BeginMasterLabelSave and rethrows any fault from the
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout is return value first, then strMessage at index 1, as in the blocking
            ' form.
            strMessage = CType(results(1),String)
            ' Returns the table, or Nothing if the reply carried none.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging bounds, status filter, free-form filter text and sort settings all go to the
            ' server unchanged; no range or sort checks happen here. intTotalRecCount is ByRef, so
            ' the caller's current value is also sent.
            Dim results() As Object = Me.Invoke("MasterLabelGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Out values follow the return value in parameter order: index 1 is intTotalRecCount
            ' and index 2 is strMessage. A null element becomes 0 through CType, so a missing
            ' count reads as zero instead of failing.
            intTotalRecCount = CType(results(1),Integer)
            ' strMessage is the second ByRef parameter, so it sits at index 2.
            strMessage = CType(results(2),String)
            ' Index 0 holds the requested page of rows as a DataTable.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous start takes intTotalRecCount and strMessage ByVal. They are only
            ' seeded into the request, and their replies come back through EndMasterLabelGridView.
            Return Me.BeginInvoke("MasterLabelGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until this grid request completes and rethrows any fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same mapping as the blocking call: index 1 is the total record count, and a null
            ' element gives 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 is the message.
            strMessage = CType(results(2),String)
            ' Index 0 is the page of rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelDetails(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strMasterLabel As String, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' Takes both a numeric UID and a label string, and sends both unchanged. The reply is
            ' a DataSet, so it may carry more than one table.
            Dim results() As Object = Me.Invoke("MasterLabelDetails", New Object() {strAccessCode, intMasterLabelUID, strMasterLabel, strUsername, strMessage, strModuleName, strPageName})
            ' strMessage is the only ByRef parameter, so it follows the DataSet at index 1.
            strMessage = CType(results(1),String)
            ' Returns the whole DataSet, or Nothing if the reply has none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelDetails(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strMasterLabel As String, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the details lookup, with the same argument order.
            Return Me.BeginInvoke("MasterLabelDetails", New Object() {strAccessCode, intMasterLabelUID, strMasterLabel, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Collects the reply for this IAsyncResult, rethrowing any call fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is strMessage, mirroring MasterLabelDetails.
            strMessage = CType(results(1),String)
            ' The DataSet at index 0 is returned as is.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MasterLabelDelete(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' A delete keyed only by intMasterLabelUID, plus the caller's identity and context
            ' strings. Nothing comes back but the message.
            Dim results() As Object = Me.Invoke("MasterLabelDelete", New Object() {strAccessCode, intMasterLabelUID, strUsername, strMessage, strModuleName, strPageName})
            ' The method is a Sub, so strMessage is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginMasterLabelDelete(ByVal strAccessCode As String, ByVal intMasterLabelUID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the delete. The outcome text arrives through
            ' EndMasterLabelDelete.
            Return Me.BeginInvoke("MasterLabelDelete", New Object() {strAccessCode, intMasterLabelUID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndMasterLabelDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the delete reply is in and throws any fault it carried.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTISave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelRTISave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strUsername As String, ByRef strMasterLabel As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Three ByRef parameters (intMasterLabelUID, strMasterLabel, strMessage) are sent with
            ' their current values and overwritten from the reply. A caller can pass an existing
            ' UID and label, and the server's versions replace them.
            Dim results() As Object = Me.Invoke("MasterLabelRTISave", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strUsername, strMasterLabel, strMessage, strModuleName, strPageName})
            ' Reply layout is {table, UID, label, message}. For example, if the reply is {dt, 57,
            ' "L1", "OK"}, intMasterLabelUID becomes 57. A null UID becomes 0.
            intMasterLabelUID = CType(results(1),Integer)
            ' Index 2 is the label, the second ByRef parameter.
            strMasterLabel = CType(results(2),String)
            ' Index 3 is the message, the last ByRef parameter.
            strMessage = CType(results(3),String)
            ' The table at index 0 is the return value.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelRTISave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strUsername As String, ByVal strMasterLabel As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start. The three in/out values are ByVal here and only seed the
            ' request.
            Return Me.BeginInvoke("MasterLabelRTISave", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strUsername, strMasterLabel, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelRTISave(ByVal asyncResult As System.IAsyncResult, ByRef intMasterLabelUID As Integer, ByRef strMasterLabel As String, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the RTI save reply and rethrows any fault it carried.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same index mapping as MasterLabelRTISave: 1 is the UID, 2 the label, 3 the message.
            intMasterLabelUID = CType(results(1),Integer)
            ' Index 2 is the label string.
            strMasterLabel = CType(results(2),String)
            ' Index 3 is the message.
            strMessage = CType(results(3),String)
            ' Index 0 is the result table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTISaveWithEPC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterLabelRTISaveWithEPC(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strEPC As String, ByVal strUsername As String, ByRef strMasterLabel As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Same as MasterLabelRTISave except that strEPC is inserted after strRTI. That shifts
            ' the position of every later argument in the request. It does not shift the reply
            ' indices, because the reply holds only the return value and the ByRef parameters.
            Dim results() As Object = Me.Invoke("MasterLabelRTISaveWithEPC", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strEPC, strUsername, strMasterLabel, strMessage, strModuleName, strPageName})
            ' Reply layout is unchanged by the extra input: index 1 is the UID, 2 the label, 3 the
            ' message.
            intMasterLabelUID = CType(results(1),Integer)
            ' Index 2 is the label.
            strMasterLabel = CType(results(2),String)
            ' Index 3 is the message.
            strMessage = CType(results(3),String)
            ' Index 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginMasterLabelRTISaveWithEPC(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal intMasterLabelUID As Integer, ByVal strRTI As String, ByVal strEPC As String, ByVal strUsername As String, ByVal strMasterLabel As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start carrying the EPC argument in the same position as the blocking
            ' form.
            Return Me.BeginInvoke("MasterLabelRTISaveWithEPC", New Object() {strAccessCode, lngLocationID, lngDeviceID, intMasterLabelUID, strRTI, strEPC, strUsername, strMasterLabel, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndMasterLabelRTISaveWithEPC(ByVal asyncResult As System.IAsyncResult, ByRef intMasterLabelUID As Integer, ByRef strMasterLabel As String, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the reply and rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the UID; a null element gives 0.
            intMasterLabelUID = CType(results(1),Integer)
            ' Index 2 is the label.
            strMasterLabel = CType(results(2),String)
            ' Index 3 is the message.
            strMessage = CType(results(3),String)
            ' Index 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterLabelRTIDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MasterLabelRTIDelete(ByVal strAccessCode As String, ByVal intMasterLabelRTIID As Integer, ByVal strUsername As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String)
            ' Deletes by intMasterLabelRTIID, a separate key from the master label UID used by
            ' MasterLabelDelete.
            Dim results() As Object = Me.Invoke("MasterLabelRTIDelete", New Object() {strAccessCode, intMasterLabelRTIID, strUsername, strMessage, strModuleName, strPageName})
            ' This is a Sub, so strMessage is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginMasterLabelRTIDelete(ByVal strAccessCode As String, ByVal intMasterLabelRTIID As Integer, ByVal strUsername As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the RTI delete.
            Return Me.BeginInvoke("MasterLabelRTIDelete", New Object() {strAccessCode, intMasterLabelRTIID, strUsername, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndMasterLabelRTIDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks for the reply and rethrows any fault raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocationRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLocationRoles(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only four arguments, with no location or page name. strMessage is second in the list
            ' and is sent in that position.
            Dim results() As Object = Me.Invoke("GetLocationRoles", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' Index 1 is strMessage, after the returned table.
            strMessage = CType(results(1),String)
            ' Index 0 is the roles table, or Nothing if none was sent.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetLocationRoles(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of the same four-argument request.
            Return Me.BeginInvoke("GetLocationRoles", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetLocationRoles(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the roles reply and rethrows any fault from the call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the message.
            strMessage = CType(results(1),String)
            ' Index 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCompanyLogo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCompanyLogo(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same four-argument shape as GetLocationRoles; only the operation name differs.
            ' Whatever the table holds comes straight from the service.
            Dim results() As Object = Me.Invoke("GetCompanyLogo", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' Index 1 is strMessage.
            strMessage = CType(results(1),String)
            ' Index 0 is the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginGetCompanyLogo(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start with the same four arguments.
            Return Me.BeginInvoke("GetCompanyLogo", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndGetCompanyLogo(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Collects the reply and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the message.
            strMessage = CType(results(1),String)
            ' Index 0 is the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OrdersHistoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OrdersHistoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_OrderNumber As String, ByVal filter_Quantity As String, ByVal filter_OrderDate As String, ByVal filter_ShipByDate As String, ByVal filter_CreatedBy As String, ByVal filter_SKU As String, ByVal filter_Description As String, ByVal filter_OrderStatus As String, ByVal filter_Address As String, ByVal filter_ShipFrom As String, ByVal filter_notes As String, ByVal filter_notes2 As String, ByVal filter_completed As String, ByVal filter_shipmentreceived As String, ByVal filter_altpackaging As String, ByVal filter_ltl As String, ByVal filter_tl1 As String, ByVal filter_tl2 As String, ByVal filter_rush As String, ByVal filter_orderlocation As String, ByVal filter_city As String, ByVal filter_state As String, ByVal filter_country As String, ByVal filter_zipcode As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirty-nine arguments go out in declared order, so adding or moving a filter here
            ' also requires the same change in the Begin form. Filters and dates are plain
            ' strings, and no parsing or date formatting happens on the client. intTotalRecCount,
            ' intTotalPageCount and strMessage are sent with the caller's current values.
            Dim results() As Object = Me.Invoke("OrdersHistoryGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_OrderNumber, filter_Quantity, filter_OrderDate, filter_ShipByDate, filter_CreatedBy, filter_SKU, filter_Description, filter_OrderStatus, filter_Address, filter_ShipFrom, filter_notes, filter_notes2, filter_completed, filter_shipmentreceived, filter_altpackaging, filter_ltl, filter_tl1, filter_tl2, filter_rush, filter_orderlocation, filter_city, filter_state, filter_country, filter_zipcode, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName})
            ' There are three ByRef parameters, so the reply is {table, record count, page count,
            ' message}; index 1 is the record count. A null element becomes 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 is the page count, as computed by the server; nothing here derives it from
            ' the record count.
            intTotalPageCount = CType(results(2),Integer)
            ' Index 3 is the message.
            strMessage = CType(results(3),String)
            ' Index 0 is the page of order rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginOrdersHistoryGridView(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strDisplay As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filter_OrderNumber As String, ByVal filter_Quantity As String, ByVal filter_OrderDate As String, ByVal filter_ShipByDate As String, ByVal filter_CreatedBy As String, ByVal filter_SKU As String, ByVal filter_Description As String, ByVal filter_OrderStatus As String, ByVal filter_Address As String, ByVal filter_ShipFrom As String, ByVal filter_notes As String, ByVal filter_notes2 As String, ByVal filter_completed As String, ByVal filter_shipmentreceived As String, ByVal filter_altpackaging As String, ByVal filter_ltl As String, ByVal filter_tl1 As String, ByVal filter_tl2 As String, ByVal filter_rush As String, ByVal filter_orderlocation As String, ByVal filter_city As String, ByVal filter_state As String, ByVal filter_country As String, ByVal filter_zipcode As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal daterangetype As Integer, ByVal startdate As String, ByVal enddate As String, ByVal intTotalRecCount As Integer, ByVal intTotalPageCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Must list the same 39 values in the same order as OrdersHistoryGridView. The two
            ' counts and strMessage are ByVal here and only seed the request.
            Return Me.BeginInvoke("OrdersHistoryGridView", New Object() {strAccessCode, lngLocationID, strDisplay, intStartRec, intEndRec, filter_OrderNumber, filter_Quantity, filter_OrderDate, filter_ShipByDate, filter_CreatedBy, filter_SKU, filter_Description, filter_OrderStatus, filter_Address, filter_ShipFrom, filter_notes, filter_notes2, filter_completed, filter_shipmentreceived, filter_altpackaging, filter_ltl, filter_tl1, filter_tl2, filter_rush, filter_orderlocation, filter_city, filter_state, filter_country, filter_zipcode, sortcolumn, sortdir, daterangetype, startdate, enddate, intTotalRecCount, intTotalPageCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndOrdersHistoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef intTotalPageCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until the order-history reply arrives and rethrows any fault.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total record count.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 is the total page count.
            intTotalPageCount = CType(results(2),Integer)
            ' Index 3 is the message.
            strMessage = CType(results(3),String)
            ' Index 0 is the result table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
