' Calls a remote SOAP web service for dock door records, their images and functions, and SKU
' deletion. Every operation comes in three forms: a blocking method that calls Invoke, and a
' Begin/End pair that calls BeginInvoke and EndInvoke for asynchronous use. Each method packs its
' arguments into an Object array in the web method's parameter order. It then reads the reply
' array, where the return value sits at index 0 and each ByRef output follows in declaration
' order. No state is shared between calls beyond what the SoapHttpClientProtocol base class holds,
' such as the endpoint and timeouts.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute sets the SOAP action and the request and response namespaces, and asks for
        ''' document/literal wrapped messages. Invoke finds this metadata by the method-name string
        ''' it is given, so renaming this method without updating that string breaks the synchronous
        ''' call and BeginDockDoorGridView together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The array order must match the service's parameter order exactly, because values are
            ' bound by position, not by name. intTotalRecCount and strMessage are ByRef, yet their
            ' current values are still sent as inputs, since the service treats them as in/out
            ' parameters.
            Dim results() As Object = Me.Invoke("DockDoorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply puts the DataTable at index 0, then the ByRef outputs in declaration
            ' order: intTotalRecCount at 1 and strMessage at 2. If the count element ever came
            ' back as Nothing, CType would turn it into 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The return value is read last, after both ByRef outputs have been written back to
            ' the caller.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are ByVal here, so their values are sent but nothing is
        ''' written back. The caller must pass the returned IAsyncResult to EndDockDoorGridView to
        ''' get the count and message.
        ''' </summary>
        Public Function BeginDockDoorGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the SOAP metadata of the synchronous DockDoorGridView by this
            ' name, so the string must stay in step with that method.
            Return Me.BeginInvoke("DockDoorGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This must receive the IAsyncResult from BeginDockDoorGridView, because the reply layout
        ''' it reads assumes that operation.
        ''' </summary>
        Public Function EndDockDoorGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply arrives if it has not yet completed, and raises any
            ' SOAP fault or transport error here rather than in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the synchronous call: index 1 holds the count and index 2 the
            ' message, with the table at index 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Declares the image-upload operation. It uses the same document/literal wrapped settings
        ''' as every other operation in the class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorsImageSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorsImageSave(ByVal strAccessCode As String, ByVal lngDockDoorsID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytImage() As Byte, ByVal strImageName As String, ByVal strImageExt As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' bytImage is sent whole in the request body, so the message grows with the image size
            ' plus the base64 overhead of about a third. For example, a 300,000-byte image becomes
            ' about 400,000 characters.
            Dim results() As Object = Me.Invoke("DockDoorsImageSave", New Object() {strAccessCode, lngDockDoorsID, bytImage, strImageName, strImageExt, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the only ByRef output, so it sits at index 1, right after the Boolean
            ' result at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The Begin form takes bytImage without the base64 attribute. Serialization still follows
        ''' the synchronous method's metadata, which BeginInvoke finds by the operation name.
        ''' </summary>
        Public Function BeginDockDoorsImageSave(ByVal strAccessCode As String, ByVal lngDockDoorsID As Long, ByVal bytImage() As Byte, ByVal strImageName As String, ByVal strImageExt As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorsImageSave", New Object() {strAccessCode, lngDockDoorsID, bytImage, strImageName, strImageExt, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean result of the upload comes back only through this End call. strMessage is
        ''' filled from the reply.
        ''' </summary>
        Public Function EndDockDoorsImageSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The parameter is named lngDockDoorID here, while the image save uses lngDockDoorsID.
        ''' Both are just positional values on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorsImageDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorsImageDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByRef strMessage As String) As System.Data.DataTable
            ' strMessage is the last parameter in this list, unlike most other operations, where
            ' it sits in the middle.
            Dim results() As Object = Me.Invoke("DockDoorsImageDetail", New Object() {strAccessCode, lngDockDoorID, strModuleName, strPageName, strUserName, strMessage})
            ' The message still sits at index 1 even though it is declared last, because the reply
            ' lists the return value first and then only the ByRef values.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The message value passed here is sent but never returned. Call EndDockDoorsImageDetail
        ''' to read the reply message.
        ''' </summary>
        Public Function BeginDockDoorsImageDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorsImageDetail", New Object() {strAccessCode, lngDockDoorID, strModuleName, strPageName, strUserName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same reply layout as DockDoorsImageDetail: DataTable at index 0 and message at index 1.
        ''' </summary>
        Public Function EndDockDoorsImageDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation has no return value, which changes where its ByRef output lands in the
        ''' reply array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DockDoorDelete(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The six values must follow the service's order, with strMessage third, between the
            ' door id and the module name.
            Dim results() As Object = Me.Invoke("DockDoorDelete", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the first ByRef output takes index 0. Reading index 1 here, as
            ' the function-style operations do, would go out of range.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Like the other Begin methods, this only starts the call. Success or failure shows up
        ''' when EndDockDoorDelete is called.
        ''' </summary>
        Public Function BeginDockDoorDelete(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorDelete", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the message from index 0 for the same reason as the synchronous Sub: there is no
        ''' return value ahead of it.
        ''' </summary>
        Public Sub EndDockDoorDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This operation returns a DataSet rather than a DataTable, so the reply may carry several
        ''' tables for one door.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The argument layout is the same as DockDoorDelete: access code, door id, message,
            ' module name, page name, user name.
            Dim results() As Object = Me.Invoke("DockDoorDetail", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' Casting to DataSet fails with an InvalidCastException if the reply element is
            ' deserialized as any other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Follows the same Begin pattern. The ByRef message becomes a plain input, and the results
        ''' are collected in EndDockDoorDetail.
        ''' </summary>
        Public Function BeginDockDoorDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorDetail", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from index 0 after copying the message from index 1.
        ''' </summary>
        Public Function EndDockDoorDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Lists doors for a location given as a Long. The ByLocation variants further down take an
        ''' Integer location instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The location id goes second, in the slot the door id takes in the detail and delete
            ' calls.
            Dim results() As Object = Me.Invoke("DockDoorList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message, and index 0 holds the table returned below.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The caller must keep the IAsyncResult to pass to EndDockDoorList. Without that call, the
        ''' reply and its message are never read.
        ''' </summary>
        Public Function BeginDockDoorList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply in the same way as the synchronous list call.
        ''' </summary>
        Public Function EndDockDoorList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same signature and reply shape as DockDoorList. Only the operation name differs, and
        ''' that name selects which server routine runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorOccupiedList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorOccupiedList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The operation-name string is what tells this call apart from DockDoorList, so the
            ' two must not be swapped.
            Dim results() As Object = Me.Invoke("DockDoorOccupiedList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the occupied-door query. The message value is sent, and the reply message comes
        ''' back only from the End call.
        ''' </summary>
        Public Function BeginDockDoorOccupiedList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorOccupiedList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at index 0 and message at index 1, as in the synchronous form.
        ''' </summary>
        Public Function EndDockDoorOccupiedList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The parameter order differs from DockDoorList: strUserName comes third and strMessage
        ''' fourth, and the location is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' The array keeps this operation's own order, so copying the argument list from
            ' DockDoorList would put the user name and message in the wrong slots.
            Dim results() As Object = Me.Invoke("DockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            ' strMessage is still the only ByRef output, so it is read from index 1 whatever its
            ' position in the argument list.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Matches the synchronous parameter order, with the user name before the message, followed
        ''' by the callback and the caller's state object.
        ''' </summary>
        Public Function BeginDockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same two reply elements as DockDoorListByLocation.
        ''' </summary>
        Public Function EndDockDoorListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Shares the ByLocation parameter order (access code, Integer location, user name,
        ''' message, module, page) and returns a DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveTrailersByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveTrailersByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Sent in the same positional order as the other ByLocation calls.
            Dim results() As Object = Me.Invoke("ReceiveTrailersByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            ' Message at index 1, and the trailer table at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the trailer query without blocking. The reply is read through
        ''' EndReceiveTrailersByLocation.
        ''' </summary>
        Public Function BeginReceiveTrailersByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReceiveTrailersByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the table and sets strMessage from the completed call.
        ''' </summary>
        Public Function EndReceiveTrailersByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Third operation with the ByLocation argument layout. Its result is read the same way as
        ''' the other two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AvailableDockDoorListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvailableDockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Only the operation name separates this call from DockDoorListByLocation on the wire.
            Dim results() As Object = Me.Invoke("AvailableDockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            ' The reply message comes back at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form for the available-door query. It takes the same arguments plus the callback
        ''' and state object.
        ''' </summary>
        Public Function BeginAvailableDockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AvailableDockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the available-door table from index 0 and sets the message from index 1.
        ''' </summary>
        Public Function EndAvailableDockDoorListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends every field of a door in one call, 21 values in all. dtDateInstalled is a Date
        ''' value type, so it always carries a value and cannot be left empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorSave(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strSerialNumber As String, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strUsername As String, ByVal intStatusID As Integer, ByVal strFirmwareVersion As String, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strIPAddress As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' This is the longest positional list in the class. Inserting or reordering a field
            ' here without the same change on the service silently shifts every later value into
            ' the wrong parameter.
            Dim results() As Object = Me.Invoke("DockDoorSave", New Object() {strAccessCode, lngDockDoorID, strSerialNumber, lngLocationID, strManufacturer, strModelNumber, strUsername, intStatusID, strFirmwareVersion, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strIPAddress, strMessage, strModuleName, strPageName})
            ' Despite the long input list, the reply has only two elements: the Boolean result at
            ' index 0 and the message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Must mirror the synchronous argument order exactly, with strMessage as the nineteenth
        ''' value, before the module and page names.
        ''' </summary>
        Public Function BeginDockDoorSave(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strSerialNumber As String, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strUsername As String, ByVal intStatusID As Integer, ByVal strFirmwareVersion As String, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strIPAddress As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorSave", New Object() {strAccessCode, lngDockDoorID, strSerialNumber, lngLocationID, strManufacturer, strModelNumber, strUsername, intStatusID, strFirmwareVersion, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strIPAddress, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the save result and message once the asynchronous save completes.
        ''' </summary>
        Public Function EndDockDoorSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Links a door to a function, ship location, outbound location and function status, all
        ''' passed as Long ids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorSaveFunction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorSaveFunction(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal lngFunctionID As Long, ByVal lngShipLocationID As Long, ByVal lngOutboundLocationID As Long, ByVal lngFunctionStatusID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Ten values are sent in order, with strMessage seventh, after the four Long ids and
            ' the door id.
            Dim results() As Object = Me.Invoke("DockDoorSaveFunction", New Object() {strAccessCode, lngDockDoorID, lngFunctionID, lngShipLocationID, lngOutboundLocationID, lngFunctionStatusID, strMessage, strModuleName, strPageName, strUserName})
            ' The message sits at index 1 and the Boolean result at index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The async form sends the same ten values. The result is available only from
        ''' EndDockDoorSaveFunction.
        ''' </summary>
        Public Function BeginDockDoorSaveFunction(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal lngFunctionID As Long, ByVal lngShipLocationID As Long, ByVal lngOutboundLocationID As Long, ByVal lngFunctionStatusID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DockDoorSaveFunction", New Object() {strAccessCode, lngDockDoorID, lngFunctionID, lngShipLocationID, lngOutboundLocationID, lngFunctionStatusID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the Boolean and the message as in the synchronous call.
        ''' </summary>
        Public Function EndDockDoorSaveFunction(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Like DockDoorDelete, this is a Sub, so its only output lands at the front of the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDelete(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The argument layout is the same as DockDoorDelete, with the SKU id in the second
            ' slot.
            Dim results() As Object = Me.Invoke("SKUDelete", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 0 because there is no return value ahead of it.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the SKU delete. Its outcome message is read by EndSKUDelete.
        ''' </summary>
        Public Function BeginSKUDelete(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUDelete", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Index 0 again holds the message, for the same reason as in SKUDelete.
        ''' </summary>
        Public Sub EndSKUDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends only the SKU id and a SystemAuditModel. The model takes the place of the separate
        ''' access code, message, module, page and user arguments used elsewhere.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDelete_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDelete_WithLog(ByVal lngSKUID As Long, ByRef objSystemAuditModel As SystemAuditModel)
            ' objSystemAuditModel is serialized into the request as a whole object, so all of its
            ' serializable members travel with the call.
            Dim results() As Object = Me.Invoke("SKUDelete_WithLog", New Object() {lngSKUID, objSystemAuditModel})
            ' The caller's variable is reassigned to the object read from the reply, not updated
            ' member by member. Any other reference to the original model keeps the values it had
            ' before the call.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
        ''' <summary>
        ''' The model is passed ByVal here, so the reply version is available only through
        ''' EndSKUDelete_WithLog.
        ''' </summary>
        Public Function BeginSKUDelete_WithLog(ByVal lngSKUID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUDelete_WithLog", New Object() {lngSKUID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Replaces the caller's model variable with the one from the reply, as the synchronous
        ''' form does.
        ''' </summary>
        Public Sub EndSKUDelete_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the model because this operation has no return value.
            objSystemAuditModel = CType(results(0),SystemAuditModel)
        End Sub
        
    End Class
    
End Namespace
