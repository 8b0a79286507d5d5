' Client-side proxy for a SOAP web service that passes contracts, contract files, contract
' locations and user lists between the caller and the server. Each operation is a synchronous
' method that packs its arguments into an object array, in declaration order, and hands it to the
' base class Invoke. Invoke serializes that array as a wrapped literal request and returns an
' array whose slot 0 holds the return value, followed by each ByRef argument in order. Most
' operations also have a Begin/End pair built on BeginInvoke and EndInvoke. The Begin method
' starts the call and returns an IAsyncResult, which the caller must later pass to the matching
' End method to get the return value and the ByRef results.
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
        ''' The SOAP action, namespaces, literal use and wrapped style set here also apply to
        ''' BeginGetUsersList and EndGetUsersList, because BeginInvoke looks up this method by the
        ''' name "GetUsersList" to find how to serialize the call. Renaming this method without
        ''' changing those strings would break all three.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUsersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUsersList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' strMessage is ByRef, so its current value is sent to the server as well as read back
            ' from the reply. If the server returns a SOAP fault, Invoke throws, and strMessage
            ' keeps whatever value the caller passed in.
            Dim results() As Object = Me.Invoke("GetUsersList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername})
            ' Slot 0 is the returned table, so the only ByRef argument, strMessage, comes back in
            ' slot 1. For example, a reply of {table, "OK"} sets strMessage to "OK".
            strMessage = CType(results(1),String)
            ' Under Option Strict Off, CType still converts explicitly here; an entry that does
            ' not hold a DataTable makes the cast throw an InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal here because the asynchronous call cannot write back into the
        ''' caller's variable. Its value is only sent, and the reply's message is delivered by
        ''' EndGetUsersList.
        ''' </summary>
        Public Function BeginGetUsersList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the arguments in the same order and with the same count as the
            ' synchronous GetUsersList signature. The request is serialized from that method's
            ' parameter metadata by position, so a reordered array sends values under the wrong
            ' element names.
            Return Me.BeginInvoke("GetUsersList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this method once, with the IAsyncResult returned by BeginGetUsersList. EndInvoke
        ''' blocks until the reply arrives and rethrows any fault or transport error raised during
        ''' the call.
        ''' </summary>
        Public Function EndGetUsersList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The results array has the same layout as in the synchronous method: the table in
            ' slot 0 and strMessage in slot 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' ContractSave is a Sub, so the reply has no return value, and its results array holds
        ''' only the ByRef arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractSave(ByVal strAccessCode As String, ByRef lngContractID As Long, ByVal strFromDate As String, ByVal strToDate As String, ByVal intCompanyID As Integer, ByVal intLocationID As Integer, ByVal intWarehouseID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngContractID and strMessage are both ByRef, so both are sent in the request and
            ' both are replaced by the values in the reply.
            Dim results() As Object = Me.Invoke("ContractSave", New Object() {strAccessCode, lngContractID, strFromDate, strToDate, intCompanyID, intLocationID, intWarehouseID, strContactName, strContactPhone, strContactEmail, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' With no return value, slot 0 holds the first ByRef argument, lngContractID, and slot
            ' 1 holds strMessage. For example, a reply of {42, ""} leaves lngContractID at 42.
            ' Under CType, a Nothing entry would become 0.
            lngContractID = CType(results(0),Long)
            ' strMessage is assigned only after lngContractID. If the cast on slot 0 throws,
            ' neither ByRef variable changes.
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' lngContractID and strMessage are ByVal here, so they are only sent. The values the
        ''' server writes back come out through EndContractSave.
        ''' </summary>
        Public Function BeginContractSave(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strFromDate As String, ByVal strToDate As String, ByVal intCompanyID As Integer, ByVal intLocationID As Integer, ByVal intWarehouseID As Integer, ByVal strContactName As String, ByVal strContactPhone As String, ByVal strContactEmail As String, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractSave", New Object() {strAccessCode, lngContractID, strFromDate, strToDate, intCompanyID, intLocationID, intWarehouseID, strContactName, strContactPhone, strContactEmail, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef arguments of this method mirror the two ByRef arguments of ContractSave in the
        ''' same order, matching slots 0 and 1 of the results array.
        ''' </summary>
        Public Sub EndContractSave(ByVal asyncResult As System.IAsyncResult, ByRef lngContractID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout is the same as in ContractSave: the contract ID in slot 0 and the
            ' message in slot 1.
            lngContractID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' FileData is marked base64Binary, so the byte array travels as base64 text inside its XML
        ''' element and grows to about four thirds of its raw size on the wire. For example, 3,000
        ''' bytes become 4,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFileSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractFileSave(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strFileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' The whole FileData array is placed in the request in one message; nothing here
            ' splits or streams a large file.
            Dim results() As Object = Me.Invoke("ContractFileSave", New Object() {strAccessCode, intContractID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName})
            ' The Boolean return value is in slot 0, so the only ByRef argument, strMessage, is in
            ' slot 1.
            strMessage = CType(results(1),String)
            ' Under CType, a Nothing entry converts to False, which the caller cannot tell apart
            ' from a False sent by the server.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The base64Binary attribute is not repeated here, because BeginInvoke serializes the call
        ''' using the metadata of ContractFileSave, which is found by its name.
        ''' </summary>
        Public Function BeginContractFileSave(ByVal strAccessCode As String, ByVal intContractID As Integer, ByVal strFileName As String, ByVal FileData() As Byte, ByVal strUserName As String, ByVal strS3FilePath As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractFileSave", New Object() {strAccessCode, intContractID, strFileName, FileData, strUserName, strS3FilePath, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginContractFileSave. The reply is unpacked the same way as
        ''' in ContractFileSave: the Boolean in slot 0 and the message in slot 1.
        ''' </summary>
        Public Function EndContractFileSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Like ContractSave, this operation is a Sub, so the results array starts directly with
        ''' the ByRef arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractFileDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractFileDelete(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is the only ByRef argument here and is sent in the request along with the
            ' file ID.
            Dim results() As Object = Me.Invoke("ContractFileDelete", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, strMessage is in slot 0 rather than slot 1. Copying the slot 1
            ' pattern from the other methods would go past the end of the one-entry array and
            ' throw.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is only sent from here. The reply's message arrives through
        ''' EndContractFileDelete.
        ''' </summary>
        Public Function BeginContractFileDelete(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractFileDelete", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results array carries one entry, the message, in slot 0, as in ContractFileDelete.
        ''' </summary>
        Public Sub EndContractFileDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' EndInvoke has already waited for the reply and rethrown any fault before this
            ' assignment runs.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The result is a DataTable, not a byte array. Any file content comes back as table data
        ''' rather than through a base64Binary parameter like the one used in ContractFileSave.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContractFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetContractFile(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The arguments are ordered to match the signature exactly: the access code, then the
            ' file ID, then the ByRef message, then the module, page and user names.
            Dim results() As Object = Me.Invoke("GetContractFile", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName})
            ' The table is in slot 0 and the message in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The values are placed in the same order as in GetContractFile, because BeginInvoke
        ''' serializes them by that method's parameter positions.
        ''' </summary>
        Public Function BeginGetContractFile(ByVal strAccessCode As String, ByVal lngContractFileID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetContractFile", New Object() {strAccessCode, lngContractFileID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from BeginGetContractFile; passing one from a different Begin
        ''' method makes EndInvoke fail.
        ''' </summary>
        Public Function EndGetContractFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' ContractDetail returns a whole DataSet, so one call can bring back several related
        ''' tables, unlike the single DataTable of the other fetch methods.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractDetail(ByVal strAccessCode As String, ByVal lngContractID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The message is sent and read back because it is ByRef, following the same in-and-out
            ' pattern as the other operations.
            Dim results() As Object = Me.Invoke("ContractDetail", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The cast is to DataSet. Casting slot 0 to DataTable, as the neighbouring methods do,
            ' would throw here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' BeginContractDetail takes the same values as ContractDetail, except that strMessage is
        ''' ByVal, and it adds the callback and state that BeginInvoke passes on.
        ''' </summary>
        Public Function BeginContractDetail(ByVal strAccessCode As String, ByVal lngContractID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractDetail", New Object() {strAccessCode, lngContractID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This method unpacks the reply like ContractDetail: a DataSet in slot 0 and the message
        ''' in slot 1.
        ''' </summary>
        Public Function EndContractDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' arrRuleIDs is an Integer array serialized as a repeated XML element. intTotalRecCount
        ''' and strMessage are ByRef, so the page of rows comes back as the return value and the
        ''' total count comes back separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal SystemFilterValues As String, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal arrRuleIDs() As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with whatever value the caller holds and is then
            ' overwritten with the count from the reply.
            Dim results() As Object = Me.Invoke("ContractGridView", New Object() {strAccessCode, intStartRec, intEndRec, SystemFilterValues, intStatusFilterID, filterDynamic, sortcolumn, sortdir, arrRuleIDs, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' ByRef results follow the declaration order after the return value, so the count is
            ' in slot 1 and the message in slot 2. For example, a reply of {table, 250, ""} sets
            ' intTotalRecCount to 250, however many rows are in the table.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is in slot 2 here, not slot 1, because intTotalRecCount comes before it
            ' in the signature.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal in this method and are only sent. The count
        ''' and message from the reply are read by EndContractGridView.
        ''' </summary>
        Public Function BeginContractGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal SystemFilterValues As String, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal arrRuleIDs() As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractGridView", New Object() {strAccessCode, intStartRec, intEndRec, SystemFilterValues, intStatusFilterID, filterDynamic, sortcolumn, sortdir, arrRuleIDs, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The two ByRef arguments appear in the same order as their slots: the count from slot 1,
        ''' then the message from slot 2.
        ''' </summary>
        Public Function EndContractGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The slot layout matches ContractGridView: the table in slot 0, the total in slot 1
            ' and the message in slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The paging, filter and sort arguments are sent unchanged to the server, which applies
        ''' them. No check is made here that intStartRec is at most intEndRec.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractIncomeListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument order differs from ContractGridView: the contract ID comes fourth, and
            ' there are no system filter, status or rule ID arguments.
            Dim results() As Object = Me.Invoke("ContractIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in the other paged fetches, the total count is in slot 1 and the message in slot
            ' 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The ByRef count and message are sent by value here, and their results come back through
        ''' EndContractIncomeListFetch.
        ''' </summary>
        Public Function BeginContractIncomeListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractIncomeListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is unpacked in the same layout as ContractIncomeListFetch: the table, then the
        ''' count, then the message.
        ''' </summary>
        Public Function EndContractIncomeListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The signature and result layout match ContractIncomeListFetch exactly; only the
        ''' operation name and SOAP action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractExpenseListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation name string must equal this method's name, because Invoke looks up the
            ' serialization metadata by that name.
            Dim results() As Object = Me.Invoke("ContractExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The arguments match ContractExpenseListFetch, with the count and message passed ByVal.
        ''' </summary>
        Public Function BeginContractExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The count is read from slot 1 and the message from slot 2, as in the synchronous call.
        ''' </summary>
        Public Function EndContractExpenseListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The layout follows the other per-contract paged fetches: the page of rows returned, and
        ''' the total count and message passed back ByRef.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRuleListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The argument array has twelve entries in signature order, and the server reads them
            ' by position from the wrapped request.
            Dim results() As Object = Me.Invoke("ContractRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' BeginContractRuleListFetch mirrors ContractRuleListFetch, with its ByRef arguments made
        ''' ByVal.
        ''' </summary>
        Public Function BeginContractRuleListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRuleListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is unpacked as the table in slot 0, the count in slot 1 and the message in
        ''' slot 2.
        ''' </summary>
        Public Function EndContractRuleListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This method takes paging, filter and sort arguments but has no ByRef total count, so its
        ''' reply holds only the table and the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' With no intTotalRecCount in the array, strMessage sits directly after sortdir.
            Dim results() As Object = Me.Invoke("ContractLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName})
            ' Without a count, the message is in slot 1, not slot 2 as in the other paged fetches.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The only ByRef argument, strMessage, is passed ByVal here.
        ''' </summary>
        Public Function BeginContractLocationListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngContractID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLocationListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngContractID, filterDynamic, sortcolumn, sortdir, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply is unpacked as the table in slot 0 and the message in slot 1, matching
        ''' ContractLocationListFetch.
        ''' </summary>
        Public Function EndContractLocationListFetch(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' A single contract location is fetched by its Long ID, and the reply is returned as one
        ''' DataTable together with the ByRef message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The ID is sent as the second element, after the access code, following the signature
            ' order.
            Dim results() As Object = Me.Invoke("ContractLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The arguments match ContractLocationDetail, with strMessage passed ByVal.
        ''' </summary>
        Public Function BeginContractLocationDetail(ByVal strAccessCode As String, ByVal lngContractLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractLocationDetail", New Object() {strAccessCode, lngContractLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is read from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndContractLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The three Nullable(Of Integer) arguments are marked IsNullable, so a value of Nothing is
        ''' still sent as an element flagged nil rather than left out. The seven Boolean flags are
        ''' always sent as true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractLocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractLocationSave(ByVal strAccessCode As String, ByVal intContractLocationID As Integer, ByVal intContractID As Integer, ByVal intLocationID As Integer, ByVal intContractLocationActionID As Integer, ByVal intApplicationTypeID As Integer, ByVal intLocationGroupID As Integer, ByVal bolAutoReceive As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveDays As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intAutoReceiveHours As System.Nullable(Of Integer), ByVal bolShipSun As Boolean, ByVal bolShipMon As Boolean, ByVal bolShipTue As Boolean, ByVal bolShipWed As Boolean, ByVal bolShipThu As Boolean, ByVal bolShipFri As Boolean, ByVal bolShipSat As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intCarrierOverrideID As System.Nullable(Of Integer), ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strGridLocation As String) As Boolean
            ' The array holds all twenty-four arguments in signature order. Inserting a new
            ' argument needs the same change in both the signature and this array, or every later
            ' value shifts to the wrong element.
            Dim results() As Object = Me.Invoke("ContractLocationSave", New Object() {strAccessCode, intContractLocationID, intContractID, intLocationID, intContractLocationActionID, intApplicationTypeID, intLocationGroupID, bolAutoReceive, intAutoReceiveDays, intAutoReceiveHours, bolShipSun, bolShipMon, bolShipTue, bolShipWed, bolShipThu, bolShipFri, bolShipSat, intCarrierOverrideID, strNotes, strMessage, strModuleName, strPageName, strUserName, strGridLocation})
            ' The Boolean result is in slot 0 and the message in slot 1. If Invoke throws,
            ' strMessage keeps the value the caller passed in.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
