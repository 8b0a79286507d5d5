' Wraps SOAP calls to a remote web service for dock doors and SKUs, and defines an
' XML-serializable audit record. Each remote operation has a blocking method that calls Invoke,
' plus a Begin/End pair that calls BeginInvoke and EndInvoke. The operation name string ties both
' forms to the same SOAP action and parameter layout, so a Begin call must be finished by the End
' method of that same operation, using the IAsyncResult it returned. Arguments travel as an object
' array in declared order. Replies come back as an object array with the return value first and
' each ByRef value after it, and the wrappers cast these back and copy the message into
' strMessage. SystemAuditModel is a plain property bag whose public read/write properties
' XmlSerializer maps to elements in the service namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the DockDoorsImageDetail operation without blocking the caller. The SOAP layout
        ''' is taken from the client method registered under that name, so the six values must stay
        ''' in that method's parameter order.
        ''' </summary>
        Public Function BeginDockDoorsImageDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Unlike every other operation in this class, strMessage is sent as the last value,
            ' after the user name. The callback runs once the reply arrives, and asyncState is
            ' handed back untouched as IAsyncResult.AsyncState so the caller can match replies to
            ' requests.
            Return Me.BeginInvoke("DockDoorsImageDetail", New Object() {strAccessCode, lngDockDoorID, strModuleName, strPageName, strUserName, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginDockDoorsImageDetail. Passing one from a
        ''' different operation would cast the reply with the wrong layout.
        ''' </summary>
        Public Function EndDockDoorsImageDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the reply is in if it has not arrived yet. It also rethrows
            ' here, not in the Begin call, any SOAP fault or transport error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' In a function's reply the return value sits at index 0 and the ByRef message at
            ' index 1. If the reply carries no message, the element is Nothing and CType passes
            ' Nothing through to the caller.
            strMessage = CType(results(1),String)
            ' An empty result comes back as Nothing rather than an empty table. A reply of another
            ' type makes the cast throw InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DockDoorDelete(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Blocking call. strMessage goes out as an input element as well as being read back,
            ' so whatever text the caller holds in it is sent to the server.
            Dim results() As Object = Me.Invoke("DockDoorDelete", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 0 holds the message only because this Sub has no return value. The functions
            ' in this class read their message at index 1 instead.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginDockDoorDelete(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The asynchronous form takes strMessage ByVal because a Begin call cannot return
            ' values. The updated message is delivered only by EndDockDoorDelete.
            Return Me.BeginInvoke("DockDoorDelete", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndDockDoorDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Rethrows any fault raised by the delete request, so a failed delete surfaces at this
            ' point rather than at BeginDockDoorDelete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the reply has no return value, so the message is the first
            ' and only element.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Sends the door id as a Long, which maps to a 64-bit XML integer, followed by the
            ' caller's current message and the module, page and user names in declared order.
            Dim results() As Object = Me.Invoke("DockDoorDetail", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName})
            ' The message comes second because a return value occupies index 0.
            strMessage = CType(results(1),String)
            ' This operation returns a DataSet rather than a DataTable, so the reply may hold
            ' several related tables. The cast type must match what the service serializes, or the
            ' call throws after the data has already been fetched.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorDetail(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form passes the same six values in the same order as DockDoorDetail.
            ' Keeping the two arrays identical keeps the blocking and asynchronous calls
            ' interchangeable.
            Return Me.BeginInvoke("DockDoorDetail", New Object() {strAccessCode, lngDockDoorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Returns the DataSet and message from the call started by BeginDockDoorDetail, with
            ' the same index layout as the blocking form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Lists doors for one location. The location id is a Long here, whereas the ByLocation
            ' operations below send an Integer, so the two kinds of call do not share a signature.
            Dim results() As Object = Me.Invoke("DockDoorList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read back even on success, so callers can inspect it after any call,
            ' not only after a failure.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as DockDoorList. Reordering either array would send values under
            ' the wrong element names.
            Return Me.BeginInvoke("DockDoorList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Blocks until DockDoorList finishes and rethrows its fault if there was one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorOccupiedList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorOccupiedList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same request shape as DockDoorList, sending a Long location id, the message and the
            ' three names, but it targets the DockDoorOccupiedList SOAP action.
            Dim results() As Object = Me.Invoke("DockDoorOccupiedList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorOccupiedList(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async form of DockDoorOccupiedList with an identical argument array.
            Return Me.BeginInvoke("DockDoorOccupiedList", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorOccupiedList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Finishes the occupied-door call, returning the table at index 0 and the message at
            ' index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Here strUserName comes third, before strMessage, unlike the Long-keyed calls above
            ' where the user name is last. With the wrapped literal style, elements are written in
            ' this order, so the array must mirror the declared parameters exactly. For example, a
            ' location id of 5 is sent as a 32-bit int.
            Dim results() As Object = Me.Invoke("DockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            ' The reply still places the message at index 1, regardless of where strMessage
            ' appears in the request.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of DockDoorListByLocation; the user name stays third to match the
            ' blocking method.
            Return Me.BeginInvoke("DockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the ByLocation reply exactly as the blocking form does.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReceiveTrailersByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReceiveTrailersByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Same Integer-keyed layout as DockDoorListByLocation, with the user name third, but
            ' bound to the ReceiveTrailersByLocation action.
            Dim results() As Object = Me.Invoke("ReceiveTrailersByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            ' The message is taken from index 1, after the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginReceiveTrailersByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async request with the same six values and order as ReceiveTrailersByLocation.
            Return Me.BeginInvoke("ReceiveTrailersByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReceiveTrailersByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Finishes a ReceiveTrailersByLocation call; faults from the server surface here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AvailableDockDoorListByLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvailableDockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataTable
            ' Same Integer-keyed layout again, for the AvailableDockDoorListByLocation action.
            Dim results() As Object = Me.Invoke("AvailableDockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginAvailableDockDoorListByLocation(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Async request mirroring AvailableDockDoorListByLocation.
            Return Me.BeginInvoke("AvailableDockDoorListByLocation", New Object() {strAccessCode, intLocationID, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndAvailableDockDoorListByLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Returns the available-door table and message from the completed call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorSave(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strSerialNumber As String, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strUsername As String, ByVal intStatusID As Integer, ByVal strFirmwareVersion As String, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strIPAddress As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Sends 21 values in declared order. The date goes as an XML dateTime, the ids as
            ' 64-bit or 32-bit integers, and every other field as a string. No value is checked on
            ' this side before sending.
            Dim results() As Object = Me.Invoke("DockDoorSave", New Object() {strAccessCode, lngDockDoorID, strSerialNumber, lngLocationID, strManufacturer, strModelNumber, strUsername, intStatusID, strFirmwareVersion, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strIPAddress, strMessage, strModuleName, strPageName})
            ' Although 21 values go out, the reply holds only two: the Boolean at index 0 and the
            ' message at index 1.
            strMessage = CType(results(1),String)
            ' If the reply carries no value, CType turns Nothing into False, so a missing result
            ' reads the same as an explicit failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorSave(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal strSerialNumber As String, ByVal lngLocationID As Long, ByVal strManufacturer As String, ByVal strModelNumber As String, ByVal strUsername As String, ByVal intStatusID As Integer, ByVal strFirmwareVersion As String, ByVal strName As String, ByVal strMac As String, ByVal dtDateInstalled As Date, ByVal strPrimaryEmail As String, ByVal strSecondaryEmail As String, ByVal strNotes As String, ByVal strXCord As String, ByVal strYCord As String, ByVal strIPAddress As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form must list the same 21 values in the same order as DockDoorSave. A
            ' single swap between adjacent strings would silently store data in the wrong field.
            Return Me.BeginInvoke("DockDoorSave", New Object() {strAccessCode, lngDockDoorID, strSerialNumber, lngLocationID, strManufacturer, strModelNumber, strUsername, intStatusID, strFirmwareVersion, strName, strMac, dtDateInstalled, strPrimaryEmail, strSecondaryEmail, strNotes, strXCord, strYCord, strIPAddress, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Completes the save and rethrows any SOAP fault from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' As in the blocking form, a missing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DockDoorSaveFunction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DockDoorSaveFunction(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal lngFunctionID As Long, ByVal lngShipLocationID As Long, ByVal lngOutboundLocationID As Long, ByVal lngFunctionStatusID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As Boolean
            ' Sends ten values: four Long ids after the door id, then the message, then the
            ' module, page and user names. strMessage is the seventh value, so the array positions
            ' must follow the declared parameters.
            Dim results() As Object = Me.Invoke("DockDoorSaveFunction", New Object() {strAccessCode, lngDockDoorID, lngFunctionID, lngShipLocationID, lngOutboundLocationID, lngFunctionStatusID, strMessage, strModuleName, strPageName, strUserName})
            ' The Boolean result is at index 0 and the message at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function BeginDockDoorSaveFunction(ByVal strAccessCode As String, ByVal lngDockDoorID As Long, ByVal lngFunctionID As Long, ByVal lngShipLocationID As Long, ByVal lngOutboundLocationID As Long, ByVal lngFunctionStatusID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same ten values as DockDoorSaveFunction, in the same order.
            Return Me.BeginInvoke("DockDoorSaveFunction", New Object() {strAccessCode, lngDockDoorID, lngFunctionID, lngShipLocationID, lngOutboundLocationID, lngFunctionStatusID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDockDoorSaveFunction(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            ' Finishes the async save of a door function.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' Nothing from the reply converts to False here as well.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub SKUDelete(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Same shape as DockDoorDelete, but keyed by a SKU id.
            Dim results() As Object = Me.Invoke("SKUDelete", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, the message is the first element of the reply.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginSKUDelete(ByVal strAccessCode As String, ByVal lngSKUID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of SKUDelete; strMessage is sent ByVal as an input only.
            Return Me.BeginInvoke("SKUDelete", New Object() {strAccessCode, lngSKUID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndSKUDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Rethrows any fault from the SKU delete request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply has no return value, so the message is read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class SystemAuditModel
        
        ''' <summary>
        ''' The fields only back the properties. Nothing validates them, so any value assigned
        ''' through a property is serialized as it stands.
        ''' </summary>
        Private systemMonitorIdField As Integer
        
        ''' <summary>
        ''' A Guid is a value type, so this element is always written, even when never set.
        ''' </summary>
        Private pageSessionIdField As System.Guid
        
        ''' <summary>
        ''' The string fields start as Nothing. XmlSerializer omits null string elements, so an
        ''' unset property is left out of the message rather than sent empty.
        ''' </summary>
        Private accessCodeField As String
        
        Private moduleNameField As String
        
        Private pageNameField As String
        
        Private userNameField As String
        
        ''' <summary>
        ''' This field has no link to the strMessage values returned by the service calls above; it
        ''' is filled only through its property.
        ''' </summary>
        Private errorMessageField As String
        
        Private actionField As String
        
        ''' <summary>
        ''' Serialized by enum member name, not by numeric value, so the receiver must know the same
        ''' member names.
        ''' </summary>
        Private actionCodeField As SystemActionCode
        
        Private descriptionField As String
        
        ''' <summary>
        ''' An unset count is serialized as 0, so a zero cannot be told apart from a count that was
        ''' never assigned.
        ''' </summary>
        Private totalRecordField As Integer
        
        '''<remarks/>
        Public Property SystemMonitorId() As Integer
            Get
                ' Each accessor reads or writes its backing field directly, with no conversion or
                ' side effects.
                Return Me.systemMonitorIdField
            End Get
            Set
                Me.systemMonitorIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PageSessionId() As System.Guid
            Get
                Return Me.pageSessionIdField
            End Get
            Set
                Me.pageSessionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccessCode() As String
            Get
                Return Me.accessCodeField
            End Get
            Set
                Me.accessCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModuleName() As String
            Get
                Return Me.moduleNameField
            End Get
            Set
                Me.moduleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PageName() As String
            Get
                Return Me.pageNameField
            End Get
            Set
                Me.pageNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Action() As String
            Get
                Return Me.actionField
            End Get
            Set
                Me.actionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ActionCode() As SystemActionCode
            Get
                Return Me.actionCodeField
            End Get
            Set
                Me.actionCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TotalRecord() As Integer
            Get
                Return Me.totalRecordField
            End Get
            Set
                Me.totalRecordField = value
            End Set
        End Property
    End Class
    
End Namespace
