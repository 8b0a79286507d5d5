' Client-side SOAP proxy members that call remote operations for flag types, location categories
' and locations, each as a blocking call, a Begin/End pair for asynchronous use, or both. Each
' call packs its arguments into an object array in the order the service operation declares them.
' It then passes the array, with the operation name, to the inherited Invoke or BeginInvoke. The
' reply array is unpacked by position: slot 0 is the return value when there is one, and the ByRef
' values follow in the order they are declared. A Begin call must be finished by its matching End
' call with the same IAsyncResult, and all members share this instance's endpoint and connection
' settings.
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
        ''' Starts FlagTypeDetail without blocking. The operation name must match the method on this
        ''' class whose SOAP attribute describes FlagTypeDetail, because BeginInvoke looks up the
        ''' message format by that name.
        ''' </summary>
        Public Function BeginFlagTypeDetail(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is passed ByVal here because an asynchronous start cannot write back to
            ' the caller. Its current value is still sent as input, and the reply value comes back
            ' only through EndFlagTypeDetail.
            Return Me.BeginInvoke("FlagTypeDetail", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginFlagTypeDetail. Any SOAP fault or transport
        ''' error raised during the call is thrown from this method, and in that case strMessage is
        ''' left unchanged.
        ''' </summary>
        Public Function EndFlagTypeDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply arrives if the call has not finished yet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message because slot 0 is taken by the DataTable return value. For
            ' example, a reply of {table, "text"} returns table and sets strMessage to "text".
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document/literal wrapped binding: the arguments travel as child elements of one request
        ''' element named FlagTypeSave in the given namespace. The first string becomes the
        ''' SOAPAction header and must match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagTypeSave(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strFlagType As String, ByVal bolIsAvailable As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The array order must match the parameter order of the signature, because values are
            ' serialized by position. Moving strMessage or bolIsAvailable would pair values with
            ' the wrong elements.
            Dim results() As Object = Me.Invoke("FlagTypeSave", New Object() {strAccessCode, intFlagTypeID, strFlagType, bolIsAvailable, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub has no return value, so the first reply slot is the only ByRef value,
            ' strMessage. If the call throws, this line does not run and the caller keeps its
            ' original message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of FlagTypeSave. strMessage is sent as an input value only, and its
        ''' reply value is read back in EndFlagTypeSave.
        ''' </summary>
        Public Function BeginFlagTypeSave(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strFlagType As String, ByVal bolIsAvailable As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeSave", New Object() {strAccessCode, intFlagTypeID, strFlagType, bolIsAvailable, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads slot 0 as the message because FlagTypeSave returns nothing. This must be called
        ''' exactly once per Begin call to collect the result and any error.
        ''' </summary>
        Public Sub EndFlagTypeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same wrapped document/literal binding, under the FlagTypeDelete action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagTypeDelete(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The order is access code, ID, message, module, page and user. It must stay aligned
            ' with the service's declared parameters.
            Dim results() As Object = Me.Invoke("FlagTypeDelete", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            ' There is no return value, so slot 0 is the echoed strMessage, which the server may
            ' have replaced.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts FlagTypeDelete asynchronously. The ByRef message of the blocking form becomes a
        ''' plain input here.
        ''' </summary>
        Public Function BeginFlagTypeDelete(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeDelete", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a BeginFlagTypeDelete call. A failure raised by the call is thrown here instead
        ''' of being reported through strMessage.
        ''' </summary>
        Public Sub EndFlagTypeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Wrapped literal binding for FlagTypeList. Unlike the other list and detail calls here,
        ''' it takes no ID or paging arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FlagTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five arguments in the declared order. strMessage goes out with its current value and
            ' comes back replaced.
            Dim results() As Object = Me.Invoke("FlagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for FlagTypeList. The result table and message are only available
        ''' from EndFlagTypeList.
        ''' </summary>
        Public Function BeginFlagTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot 0 is the returned DataTable and slot 1 the message. If the reply carries no table,
        ''' CType yields Nothing rather than an empty table.
        ''' </summary>
        Public Function EndFlagTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted query. The two ByRef values (total count and message) come
        ''' back after the table in the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are sent with their current values as well as
            ' returned. Callers usually pass 0 and an empty string, but the proxy does not enforce
            ' that.
            Dim results() As Object = Me.Invoke("LocationCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply order is table, count, message. For example, {table, 42, ""} sets
            ' intTotalRecCount to 42. If the count slot is Nothing, CType turns it into 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The async start takes every ByRef value of the blocking form as a plain input. Both
        ''' values are returned only by EndLocationCategoryGridView.
        ''' </summary>
        Public Function BeginLocationCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same three positions as the blocking call: table at 0, count at 1 and message
        ''' at 2. Changing this order would mix up the count and the message.
        ''' </summary>
        Public Function EndLocationCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The category key is a Long here, while flag types use an Integer ID. The element type
        ''' sent on the wire follows the declared .NET type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationCategoryDetail(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Six arguments in the declared order, with the Long ID in the second position.
            Dim results() As Object = Me.Invoke("LocationCategoryDetail", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationCategoryDetail. Its outputs come only from
        ''' EndLocationCategoryDetail.
        ''' </summary>
        Public Function BeginLocationCategoryDetail(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategoryDetail", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is at slot 0 and the message at slot 1, mirroring the blocking call.
        ''' </summary>
        Public Function EndLocationCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Save operation with an extra Boolean flag sent in the fourth position. The only ByRef
        ''' value is the message, so no new ID is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationCategorySave(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strLocationCategory As String, ByVal bolCheckUniqueNames As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The argument order must match the service signature exactly. bolCheckUniqueNames
            ' sits between the category text and strMessage.
            Dim results() As Object = Me.Invoke("LocationCategorySave", New Object() {strAccessCode, lngLocationCategoryID, strLocationCategory, bolCheckUniqueNames, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start for LocationCategorySave. Collect the message with
        ''' EndLocationCategorySave.
        ''' </summary>
        Public Function BeginLocationCategorySave(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strLocationCategory As String, ByVal bolCheckUniqueNames As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategorySave", New Object() {strAccessCode, lngLocationCategoryID, strLocationCategory, bolCheckUniqueNames, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' There is no return value, so the single reply slot is the message.
        ''' </summary>
        Public Sub EndLocationCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Delete by Long category ID under the LocationCategoryDelete action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationCategoryDelete(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strUserName is last. The shape matches the flag type delete call except for the Long
            ' key.
            Dim results() As Object = Me.Invoke("LocationCategoryDelete", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of LocationCategoryDelete. The message is an input only here.
        ''' </summary>
        Public Function BeginLocationCategoryDelete(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategoryDelete", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the delete and copies the reply message from slot 0. Faults are rethrown from
        ''' this method.
        ''' </summary>
        Public Sub EndLocationCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The largest paged query, with fifteen inputs including SystemFilterValues, a category
        ''' string and a role ID. It still has only two ByRef outputs, the total count and the
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByVal intLocationRoleId As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Fifteen values in a fixed order. Inserting a new argument anywhere other than its
            ' declared position would shift every later element.
            Dim results() As Object = Me.Invoke("LocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, strCategory, intLocationRoleId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout is the same as the other grid calls: table at 0, count at 1,
            ' message at 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous start passes the same fifteen values, with the count and message as
        ''' plain inputs.
        ''' </summary>
        Public Function BeginLocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByVal intLocationRoleId As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, strCategory, intLocationRoleId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The caller must pass variables for the count and the message. Both are overwritten from
        ''' reply slots 1 and 2.
        ''' </summary>
        Public Function EndLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Unlike the other detail calls, this one returns a whole DataSet, which can hold several
        ''' tables for one location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Six arguments. The location key is a Long, sent in the second position.
            Dim results() As Object = Me.Invoke("LocationDetail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The cast must be to DataSet to match the declared return type. Casting slot 0 to
            ' DataTable would fail at run time.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous form of LocationDetail. The DataSet is returned by EndLocationDetail.
        ''' </summary>
        Public Function BeginLocationDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationDetail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the DataSet from slot 0 and the message from slot 1.
        ''' </summary>
        Public Function EndLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Paged query keyed by a location ID, with the same count and message outputs as the grid
        ''' calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ParentLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ParentLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngLocationID takes the fourth position, where the grid calls put a status filter.
            ' The count and message follow sortdir.
            Dim results() As Object = Me.Invoke("ParentLocation", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for ParentLocation. The total count and message are returned only by
        ''' EndParentLocation.
        ''' </summary>
        Public Function BeginParentLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ParentLocation", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The table is at slot 0, the count at 1 and the message at 2.
        ''' </summary>
        Public Function EndParentLocation(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' lngLocationID is ByRef, so the caller's ID is replaced by the value the service sends
        ''' back. This save takes no page name, unlike the category calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationSave(ByVal strAccessCode As String, ByRef lngLocationID As Long, ByVal lngCompanyID As Long, ByVal strLocationName As String, ByVal strLocationShortName As String, ByVal strLocationCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strPhoneNumber As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal lngRegionID As Long, ByVal strEmail As String, ByVal strNotes As String, ByVal strPrivateNotes As String, ByVal strColorCode As String, ByVal bolIsActive As Boolean, ByVal lngBillLocationId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Twenty-five values in declared order. lngLocationID and strMessage are sent as
            ' inputs and also read back.
            Dim results() As Object = Me.Invoke("LocationSave", New Object() {strAccessCode, lngLocationID, lngCompanyID, strLocationName, strLocationShortName, strLocationCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strPhoneNumber, strXCoordinate, strYCoordinate, lngRegionID, strEmail, strNotes, strPrivateNotes, strColorCode, bolIsActive, lngBillLocationId, strMessage, strModuleName, strUsername})
            ' There is no return value, so ByRef values fill the reply in signature order: the ID
            ' at 0 and the message at 1. For example, {17, ""} sets lngLocationID to 17.
            lngLocationID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' The asynchronous start sends the ID and the message as plain inputs. The values from the
        ''' server arrive only through EndLocationSave.
        ''' </summary>
        Public Function BeginLocationSave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngCompanyID As Long, ByVal strLocationName As String, ByVal strLocationShortName As String, ByVal strLocationCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strPhoneNumber As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal lngRegionID As Long, ByVal strEmail As String, ByVal strNotes As String, ByVal strPrivateNotes As String, ByVal strColorCode As String, ByVal bolIsActive As Boolean, ByVal lngBillLocationId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationSave", New Object() {strAccessCode, lngLocationID, lngCompanyID, strLocationName, strLocationShortName, strLocationCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strPhoneNumber, strXCoordinate, strYCoordinate, lngRegionID, strEmail, strNotes, strPrivateNotes, strColorCode, bolIsActive, lngBillLocationId, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The same two-slot layout as the blocking save: the ID from slot 0 and the message from
        ''' slot 1.
        ''' </summary>
        Public Sub EndLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef lngLocationID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngLocationID = CType(results(0),Long)
            strMessage = CType(results(1),String)
        End Sub
        
        ''' <summary>
        ''' Delete by Long location ID. Like LocationSave, it has no page name parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationDelete(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            Dim results() As Object = Me.Invoke("LocationDelete", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of LocationDelete. The message is collected in EndLocationDelete.
        ''' </summary>
        Public Function BeginLocationDelete(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationDelete", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the delete and copies the message from the only reply slot.
        ''' </summary>
        Public Sub EndLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' List call with only an access code, message, module and user. No page name or filters
        ''' are passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationListNonSystem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationListNonSystem(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Four arguments in declared order. The message is sent and then overwritten.
            Dim results() As Object = Me.Invoke("LocationListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for LocationListNonSystem.
        ''' </summary>
        Public Function BeginLocationListNonSystem(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table from slot 0 and sets the message from slot 1. Any fault is thrown
        ''' here.
        ''' </summary>
        Public Function EndLocationListNonSystem(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
    End Class
    
End Namespace
