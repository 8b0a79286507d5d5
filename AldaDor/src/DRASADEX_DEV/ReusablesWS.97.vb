' Extends a SOAP client proxy with calls for location categories and locations: saving and
' deleting, paged grid, parent and detail lookups, a non-system list, and per-location lists of
' users, inventory, shipments, audits and contracts. Each operation has a blocking method that
' sends the request and waits, and a Begin method that starts the same request without waiting;
' most also have an End method that collects the reply. Every method packs its arguments into an
' object array in the order the remote operation expects and hands it to the base class. It then
' reads the reply array by position: the return value first, then each ByRef argument in
' declaration order. An End call needs the IAsyncResult returned by its matching Begin call.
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
        Public Function BeginLocationCategorySave(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strLocationCategory As String, ByVal bolCheckUniqueNames As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up the operation's SOAP metadata by this name, so the string must
            ' match a synchronous method of the class exactly. The array must follow that method's
            ' parameter order. The call returns at once; callback, if given, runs when the reply
            ' arrives, and asyncState is carried through to it unchanged.
            Return Me.BeginInvoke("LocationCategorySave", New Object() {strAccessCode, lngLocationCategoryID, strLocationCategory, bolCheckUniqueNames, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationCategorySave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke waits until the reply for this asyncResult is in and raises any error from
            ' the remote call. A server fault therefore surfaces here, not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation has no return value, so the reply array starts with the ByRef message;
            ' index 0 holds strMessage, not a result.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationCategoryDelete(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef, so it travels both ways: the caller's current text is sent in
            ' the request, and the reply value replaces it on the next line.
            Dim results() As Object = Me.Invoke("LocationCategoryDelete", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUserName})
            ' If the service returns a SOAP fault, Invoke throws before this assignment, so the
            ' caller's strMessage keeps whatever it held before the call.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationCategoryDelete(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin variants take the blocking call's ByRef parameters ByVal because here they are
            ' only sent; their updated values come back through EndLocationCategoryDelete.
            Return Me.BeginInvoke("LocationCategoryDelete", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationCategoryDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Must be given the IAsyncResult from BeginLocationCategoryDelete, because the
            ' unpacking below assumes that operation's reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply layout matches the blocking delete: a single element, the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByVal intLocationRoleId As Integer, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The fifteen values go out in declaration order, including the ByRef intTotalRecCount
            ' and strMessage, whose incoming values are sent too. The record range, status filter,
            ' filter strings and sort settings are forwarded as given; nothing on this side checks
            ' them, for example that intStartRec does not exceed intEndRec.
            Dim results() As Object = Me.Invoke("LocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, strCategory, intLocationRoleId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is laid out as {DataTable, total count, message}: the return value sits at
            ' 0 and the ByRef values follow in declaration order. For example, a reply of {table,
            ' 240, Nothing} sets intTotalRecCount to 240 and strMessage to Nothing. A missing
            ' count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' CType turns a missing message element into Nothing for a String, so callers should
            ' allow for Nothing here as well as for text.
            strMessage = CType(results(2),String)
            ' A reply without a table yields Nothing, so callers must check the result before
            ' reading its rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal SystemFilterValues As String, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByVal intLocationRoleId As Integer, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are ByVal here, unlike in the blocking call: their
            ' values are sent, and the new ones arrive only through EndLocationGridView.
            Return Me.BeginInvoke("LocationGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, SystemFilterValues, filterDynamic, sortcolumn, sortdir, strCategory, intLocationRoleId, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits if the reply has not yet arrived and raises any error from the remote call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index layout as LocationGridView. A change to the operation's outputs
            ' has to be made in both methods, or the values land in the wrong variables.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is read only after both ByRef values are set, so the caller gets all three
            ' outputs from a single reply.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Six values are sent. The location is picked by lngLocationID, and no record range or
            ' sort is involved.
            Dim results() As Object = Me.Invoke("LocationDetail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef output, the message sits at index 1, right after the DataSet at 0.
            strMessage = CType(results(1),String)
            ' The result is a DataSet, not a DataTable, so it can hold more than one table.
            ' Readers have to pick tables from it rather than treat it as one grid.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationDetail(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request array matches LocationDetail's order, with strMessage sent by value.
            Return Me.BeginInvoke("LocationDetail", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' The reply belongs to the LocationDetail operation, so the IAsyncResult must come
            ' from BeginLocationDetail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message for the same reason as in the blocking call: one output
            ' after the DataSet.
            strMessage = CType(results(1),String)
            ' A missing DataSet element comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ParentLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ParentLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values are sent. Compared with LocationGridView there is no status filter,
            ' system filter, category or role; lngLocationID follows the record range instead, and
            ' the page name is still included.
            Dim results() As Object = Me.Invoke("ParentLocation", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same three-part reply as the grid: table at 0, count at 1, message at 2.
            intTotalRecCount = CType(results(1),Integer)
            ' The message overwrites the caller's value even when the call succeeds, so any text
            ' passed in is lost.
            strMessage = CType(results(2),String)
            ' The returned table is whatever the service sent for the requested range; no rows are
            ' filtered or trimmed here.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginParentLocation(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same twelve values as ParentLocation, with the two output parameters
            ' passed by value.
            Return Me.BeginInvoke("ParentLocation", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndParentLocation(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Raises here any fault that the asynchronous ParentLocation call produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the total count, read before the message, as in the blocking call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returned last, after both outputs are stored.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationSave(ByVal strAccessCode As String, ByRef lngLocationID As Long, ByVal lngCompanyID As Long, ByVal strLocationName As String, ByVal strLocationShortName As String, ByVal strLocationCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strPhoneNumber As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal lngRegionID As Long, ByVal strEmail As String, ByVal strNotes As String, ByVal strPrivateNotes As String, ByVal strColorCode As String, ByVal bolIsActive As Boolean, ByVal lngBillLocationId As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' Twenty-five values go out in parameter order. Swapping two of the same type, such as
            ' the address lines or lngStateID and lngCountryID, would still compile and send, but
            ' the data would land in the wrong fields. The coordinates travel as strings, not
            ' numbers. The ByRef lngLocationID is sent with its current value.
            Dim results() As Object = Me.Invoke("LocationSave", New Object() {strAccessCode, lngLocationID, lngCompanyID, strLocationName, strLocationShortName, strLocationCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strPhoneNumber, strXCoordinate, strYCoordinate, lngRegionID, strEmail, strNotes, strPrivateNotes, strColorCode, bolIsActive, lngBillLocationId, strMessage, strModuleName, strUsername})
            ' As a Sub, the reply has no return slot: index 0 is lngLocationID and index 1 is
            ' strMessage. The ID is overwritten with whatever the service returns; for example, a
            ' reply of {512, Nothing} leaves lngLocationID at 512. A missing value converts to 0.
            lngLocationID = CType(results(0),Long)
            ' The message is read after the ID, matching the order of the two ByRef parameters.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationSave(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngCompanyID As Long, ByVal strLocationName As String, ByVal strLocationShortName As String, ByVal strLocationCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strPhoneNumber As String, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal lngRegionID As Long, ByVal strEmail As String, ByVal strNotes As String, ByVal strPrivateNotes As String, ByVal strColorCode As String, ByVal bolIsActive As Boolean, ByVal lngBillLocationId As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' lngLocationID and strMessage are ByVal here; the ID the service assigns can only be
            ' read through EndLocationSave.
            Return Me.BeginInvoke("LocationSave", New Object() {strAccessCode, lngLocationID, lngCompanyID, strLocationName, strLocationShortName, strLocationCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strPhoneNumber, strXCoordinate, strYCoordinate, lngRegionID, strEmail, strNotes, strPrivateNotes, strColorCode, bolIsActive, lngBillLocationId, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationSave(ByVal asyncResult As System.IAsyncResult, ByRef lngLocationID As Long, ByRef strMessage As String)
            ' EndLocationSave has no return value; its results come back only through the two
            ' ByRef arguments.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same layout as the blocking save: the ID at 0 and the message at 1.
            lngLocationID = CType(results(0),Long)
            ' strMessage is set only if EndInvoke succeeds; a fault leaves both ByRef arguments as
            ' the caller passed them.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationDelete(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' Five values are sent. Unlike LocationCategoryDelete, no page name is included, so
            ' the order differs between the two delete calls.
            Dim results() As Object = Me.Invoke("LocationDelete", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName})
            ' With no return value, index 0 is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationDelete(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same five values as LocationDelete, with strMessage passed by value.
            Return Me.BeginInvoke("LocationDelete", New Object() {strAccessCode, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Needs the IAsyncResult from BeginLocationDelete.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The only output is the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationListNonSystem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationListNonSystem(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Only four values are sent, with no record range, filter or sort, so the result is
            ' not limited to a range on this side.
            Dim results() As Object = Me.Invoke("LocationListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            ' The message follows the table at index 1, as in any single-output call that returns
            ' a value.
            strMessage = CType(results(1),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationListNonSystem(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same four values as LocationListNonSystem, starting the call without
            ' waiting for the reply.
            Return Me.BeginInvoke("LocationListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationListNonSystem(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Waits for the reply from BeginLocationListNonSystem and raises any error from the
            ' call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 is the message, as in the blocking call.
            strMessage = CType(results(1),String)
            ' The table is taken from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationUsers(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Eleven values are sent. LocationVirtualInventory, LocationShipments, LocationAudits
            ' and LocationContracts use the same parameter order; only the operation name differs,
            ' and unlike ParentLocation no page name is sent.
            Dim results() As Object = Me.Invoke("LocationUsers", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The count arrives at index 1 and the message at 2, after the table at 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Any text the caller put in strMessage was sent with the request and is now replaced.
            strMessage = CType(results(2),String)
            ' Callers should check for Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationUsers(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two outputs go out ByVal; their updated values come back through
            ' EndLocationUsers.
            Return Me.BeginInvoke("LocationUsers", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationUsers(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Waits if the reply is not yet in and raises any fault from the remote call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Reads the total count from index 1, following the blocking call's layout.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned after both outputs are stored.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationVirtualInventory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationVirtualInventory(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same eleven-value order as LocationUsers, sent under the LocationVirtualInventory
            ' operation name.
            Dim results() As Object = Me.Invoke("LocationVirtualInventory", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The reply layout matches the other paged calls: table, count, message.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is overwritten even when the caller passed text in.
            strMessage = CType(results(2),String)
            ' A missing table element yields Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationVirtualInventory(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByRef outputs of the blocking call are only sent here; their new values come
            ' back through EndLocationVirtualInventory.
            Return Me.BeginInvoke("LocationVirtualInventory", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationVirtualInventory(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult must come from BeginLocationVirtualInventory so that this reply
            ' layout applies.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A missing count converts to 0, which looks the same as an empty result.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Read last, from index 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same request shape as the other per-location lists, under the LocationShipments
            ' name.
            Dim results() As Object = Me.Invoke("LocationShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The count at index 1 is the total the service reports, not the number of rows in the
            ' returned table.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2.
            strMessage = CType(results(2),String)
            ' Callers should check the table for Nothing before reading rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationShipments(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once; the shipment table, count and message come back through
            ' EndLocationShipments.
            Return Me.BeginInvoke("LocationShipments", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationShipments(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Raises here any error that the asynchronous shipments call produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count and message indices are the same as in the blocking LocationShipments.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned after both outputs are set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationAudits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationAudits(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same eleven values in the same order, under the LocationAudits operation name.
            Dim results() As Object = Me.Invoke("LocationAudits", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The total count comes from index 1 of the reply.
            intTotalRecCount = CType(results(1),Integer)
            ' The message replaces whatever the caller passed in.
            strMessage = CType(results(2),String)
            ' A missing table comes back as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationAudits(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The two outputs are sent ByVal; the EndLocationAudits call delivers their new
            ' values.
            Return Me.BeginInvoke("LocationAudits", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndLocationAudits(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Needs the IAsyncResult from BeginLocationAudits.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same index layout as the blocking audits call.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Read from index 0, after the outputs are stored.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationContracts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationContracts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same request order as the other per-location lists, under the LocationContracts
            ' name.
            Dim results() As Object = Me.Invoke("LocationContracts", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The count at index 1 follows the table at index 0.
            intTotalRecCount = CType(results(1),Integer)
            ' The message at index 2 replaces the caller's value.
            strMessage = CType(results(2),String)
            ' Callers should check the table for Nothing before use.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginLocationContracts(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts LocationContracts without waiting. The reply has the same three-part layout
            ' as the blocking call: table, count, message.
            Return Me.BeginInvoke("LocationContracts", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
