' Turns a set of remote SOAP operations on colors, pickup locations, location zones, contract
' templates and location snapshots into ordinary method calls that return a DataTable or DataSet.
' Each synchronous method packs its arguments into an object array and sends it through the
' inherited Invoke. It then copies elements of the returned array into the caller's ByRef
' parameters. Most operations also have a Begin/End pair that splits the same exchange between
' BeginInvoke and EndInvoke. End must receive the IAsyncResult that the matching Begin returned.
' In every returned array, a function's return value sits at index 0 and the ByRef values follow
' in declaration order, and that layout fixes every index used below.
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
        ''' The attribute's first argument becomes the SOAPAction header. With Wrapped and Literal,
        ''' the arguments travel as child elements of a request element named after the operation,
        ''' and those elements take the parameter names. Renaming a parameter therefore changes the
        ''' XML on the wire, not just the Visual Basic signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke finds this method's parameters by the operation name and matches them to the
            ' array by position, so the array order must follow the declaration exactly. The ByRef
            ' values intTotalRecCount and strMessage are sent with whatever the caller currently
            ' holds, because every element is serialized.
            Dim results() As Object = Me.Invoke("ColorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The response array is the table followed by the two ByRef values. For example,
            ' {table, 57, text} sets intTotalRecCount to 57 and strMessage to text. A missing
            ' element converts to 0 here, because CType of Nothing to Integer gives 0 rather than
            ' throwing.
            intTotalRecCount = CType(results(1),Integer)
            ' The ByRef values are assigned before the return, so the caller gets them even when
            ' the table at index 0 is Nothing. If Invoke throws instead, none of these lines run
            ' and the caller's variables keep their old values.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The values that are ByRef in the synchronous form are taken ByVal here, because they are
        ''' only sent now and their returned values arrive through EndColorGridView. callback and
        ''' asyncState go to BeginInvoke for the caller's own use and are not sent to the service.
        ''' </summary>
        Public Function BeginColorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes back only the two values that change on the way back. The IAsyncResult must come
        ''' from BeginColorGridView on this same instance.
        ''' </summary>
        Public Function EndColorGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke waits for the exchange if it has not finished, and raises any failure from
            ' the call here instead of in Begin. It returns the same array layout as Invoke, so
            ' the indices below match the synchronous method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same binding settings as the other operations. Only the action URI and request element
        ''' name differ, and each must match the operation name passed to Invoke below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorDetail(ByVal strAccessCode As String, ByVal lngColorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' lngColorID is sent as a Long. strMessage is the only ByRef value, so the response
            ' array has two elements: the table and the message.
            Dim results() As Object = Me.Invoke("ColorDetail", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername})
            ' Index 1 is strMessage because the returned table takes index 0 ahead of it.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is sent with its current value. Its returned value is read only in
        ''' EndColorDetail.
        ''' </summary>
        Public Function BeginColorDetail(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorDetail", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndColorDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Same two-element layout as the synchronous ColorDetail, so index 1 is the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only the access code, the message and the three name strings are sent. There is no
            ' paging, filter or id, so the service decides what the whole table contains.
            Dim results() As Object = Me.Invoke("ColorList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes back at index 1, after the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginColorList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as ColorList, and that order has to stay aligned with its
            ' declaration.
            Return Me.BeginInvoke("ColorList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndColorList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Pair this only with an IAsyncResult from BeginColorList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorList_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorList_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The whole request is one SystemAuditModel object, serialized as a single element
            ' instead of separate access, module, page and user strings.
            Dim results() As Object = Me.Invoke("ColorList_WithLog", New Object() {objSystemAuditModel})
            ' The caller's variable is reassigned to the model deserialized from the response at
            ' index 1. After the call it points at that returned object, not at the instance that
            ' was passed in.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The model is taken ByVal because it is only sent here. The updated model is delivered by
        ''' EndColorList_WithLog.
        ''' </summary>
        Public Function BeginColorList_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ColorList_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        Public Function EndColorList_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reassigns the caller's variable exactly as the synchronous form does, using index 1
            ' of the completed exchange.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PickupLocationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PickupLocationList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID is sent as a Long. strMessage sits between it and the name strings,
            ' and that position has to follow the declaration.
            Dim results() As Object = Me.Invoke("PickupLocationList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' One ByRef value, so the array is the table followed by the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginPickupLocationList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Argument order copies PickupLocationList exactly, so the positional match in
            ' BeginInvoke lines up with that method's parameters.
            Return Me.BeginInvoke("PickupLocationList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndPickupLocationList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 of the completed exchange, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ColorSave(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strColorName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngColorID and strColorName are the values saved. strMessage is sent before the
            ' three name strings, matching its declared position.
            Dim results() As Object = Me.Invoke("ColorSave", New Object() {strAccessCode, lngColorID, strColorName, strMessage, strModuleName, strPageName, strUsername})
            ' ColorSave is a Sub, so there is no return value in the array. Its only ByRef value,
            ' strMessage, is at index 0, not index 1 as in the functions. Turning this into a
            ' Function would shift the message to index 1.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginColorSave(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strColorName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as ColorSave. The returned message is read in EndColorSave.
            Return Me.BeginInvoke("ColorSave", New Object() {strAccessCode, lngColorID, strColorName, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndColorSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 again, because the completed exchange carries no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ColorDelete(ByVal strAccessCode As String, ByVal lngColorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The delete is identified only by lngColorID, sent as a Long.
            Dim results() As Object = Me.Invoke("ColorDelete", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername})
            ' As in ColorSave, this is a Sub, so the message is the first and only element of the
            ' response.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginColorDelete(ByVal strAccessCode As String, ByVal lngColorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keep this order in step with ColorDelete's parameter list.
            Return Me.BeginInvoke("ColorDelete", New Object() {strAccessCode, lngColorID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndColorDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message because there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ColorSKUsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ColorSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intColorID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging, filter and sort values travel as in ColorGridView. Here the color id is an
            ' Integer (intColorID), while ColorDetail, ColorSave and ColorDelete send it as a
            ' Long, so the element type differs between these operations.
            Dim results() As Object = Me.Invoke("ColorSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intColorID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same layout as the other grid calls: table, then total count, then message. For
            ' example, {table, 12, text} sets intTotalRecCount to 12.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginColorSKUsList(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intColorID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The count and message are sent ByVal here and come back only through
            ' EndColorSKUsList.
            Return Me.BeginInvoke("ColorSKUsList", New Object() {strAccessCode, intStartRec, intEndRec, intColorID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndColorSKUsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The indices match ColorSKUsList because EndInvoke returns the same array layout.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationZoneGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationZoneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intLocationID is an Integer here, while PickupLocationList and LocationSnapshot send
            ' their location id as a Long.
            Dim results() As Object = Me.Invoke("LocationZoneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The total count is at index 1 and the message at index 2, after the returned table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginLocationZoneGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intLocationID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order must mirror LocationZoneGridView so the positional match lines up.
            Return Me.BeginInvoke("LocationZoneGridView", New Object() {strAccessCode, intStartRec, intEndRec, intLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndLocationZoneGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same indices as the synchronous form: count at 1, message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateDetail(ByVal strAccessCode As String, ByVal lngTemplateId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataSet
            ' lngTemplateId is sent as a Long. The result is a DataSet rather than a DataTable, so
            ' callers work with its Tables collection.
            Dim results() As Object = Me.Invoke("ContractTemplateDetail", New Object() {strAccessCode, lngTemplateId, strMessage, strModuleName, strPageName, strUsername})
            ' One ByRef value, so the message follows the DataSet at index 1.
            strMessage = CType(results(1),String)
            ' The cast targets DataSet. Casting to DataTable here would fail at run time.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginContractTemplateDetail(ByVal strAccessCode As String, ByVal lngTemplateId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same arguments as ContractTemplateDetail. The DataSet arrives through
            ' EndContractTemplateDetail.
            Return Me.BeginInvoke("ContractTemplateDetail", New Object() {strAccessCode, lngTemplateId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Function EndContractTemplateDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 of the completed exchange, after the DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateSave(ByVal strAccessCode As String, ByRef lngTemplateId As Long, ByVal lngLocationCategoryID As Long, ByVal strTemplateName As String, ByVal intWarehouseID As Integer, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngTemplateId is ByRef, so it is both sent and overwritten from the response.
            Dim results() As Object = Me.Invoke("ContractTemplateSave", New Object() {strAccessCode, lngTemplateId, lngLocationCategoryID, strTemplateName, intWarehouseID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' This is a Sub with two ByRef values, so the array holds them in declaration order
            ' with nothing ahead: the template id at 0 and the message at 1. For example, a call
            ' with lngTemplateId = 0 that gets back {42, text} leaves lngTemplateId at 42.
            lngTemplateId = CType(results(0),Long)
            ' The message is second because lngTemplateId is declared before strMessage.
            strMessage = CType(results(1),String)
        End Sub
        
        Public Function BeginContractTemplateSave(ByVal strAccessCode As String, ByVal lngTemplateId As Long, ByVal lngLocationCategoryID As Long, ByVal strTemplateName As String, ByVal intWarehouseID As Integer, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The template id and message are sent ByVal here. Their returned values are delivered
            ' by EndContractTemplateSave.
            Return Me.BeginInvoke("ContractTemplateSave", New Object() {strAccessCode, lngTemplateId, lngLocationCategoryID, strTemplateName, intWarehouseID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndContractTemplateSave(ByVal asyncResult As System.IAsyncResult, ByRef lngTemplateId As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same order as the synchronous save: template id at index 0, message at index 1.
            lngTemplateId = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateDelete(ByVal strAccessCode As String, ByVal lngContractTemplateId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Only the id and the identity strings are sent. The id is named lngContractTemplateId
            ' here, not lngTemplateId, and that name is the element name on the wire.
            Dim results() As Object = Me.Invoke("ContractTemplateDelete", New Object() {strAccessCode, lngContractTemplateId, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub with one ByRef value, the message is the whole response at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        Public Function BeginContractTemplateDelete(ByVal strAccessCode As String, ByVal lngContractTemplateId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keep this order identical to ContractTemplateDelete's parameters.
            Return Me.BeginInvoke("ContractTemplateDelete", New Object() {strAccessCode, lngContractTemplateId, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndContractTemplateDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, because there is no return value in the completed exchange.
            strMessage = CType(results(0),String)
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This grid call has no id filter, so it takes eleven arguments. The ByRef count and
            ' message keep their place after the sort values.
            Dim results() As Object = Me.Invoke("ContractTemplateGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The indices match the other grid calls because the count and message are still the
            ' only ByRef values after the table.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        Public Function BeginContractTemplateGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Mirrors ContractTemplateGridView's order, including the absence of an id.
            Return Me.BeginInvoke("ContractTemplateGridView", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        Public Function EndContractTemplateGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Count at 1 and message at 2, as in the synchronous call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSnapshot", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSnapshot(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataSet
            ' strMessage is declared last here and there is no page name. The array must keep it
            ' last to match, even though most other calls place it before the module name.
            Dim results() As Object = Me.Invoke("LocationSnapshot", New Object() {strAccessCode, lngLocationID, lngStatusID, strModuleName, strUsername, strMessage})
            ' With one ByRef value, the message is at index 1 after the DataSet, whatever its
            ' position in the argument list.
            strMessage = CType(results(1),String)
            ' The snapshot comes back as a DataSet, so callers read it through its Tables
            ' collection, as with ContractTemplateDetail.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginLocationSnapshot(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strModuleName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as LocationSnapshot, with strMessage last.
            Return Me.BeginInvoke("LocationSnapshot", New Object() {strAccessCode, lngLocationID, lngStatusID, strModuleName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        Public Function EndLocationSnapshot(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1 of the completed exchange, after the DataSet.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSnapshotDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationSnapshotDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngStatusID As Long, ByVal strType As String, ByVal intSKUID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strType and intSKUID come after the two Long ids. strMessage precedes the module and
            ' user names, and there is no page name, so the order differs from LocationSnapshot.
            Dim results() As Object = Me.Invoke("LocationSnapshotDetail", New Object() {strAccessCode, lngLocationID, lngStatusID, strType, intSKUID, strMessage, strModuleName, strUserName})
            ' The single ByRef message follows the returned table at index 1.
            strMessage = CType(results(1),String)
            ' The return cast is to DataTable, unlike LocationSnapshot's DataSet, so the two
            ' snapshot calls give back different types.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
