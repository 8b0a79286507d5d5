' Wraps a set of remote SOAP operations, each answering with a DataTable, as methods of a client
' class built on SoapHttpClientProtocol. Each synchronous method packs its arguments into an
' object array in declaration order and passes it, with the operation name, to the inherited
' Invoke. It then unpacks the reply array: slot 0 holds the DataTable, and the next slots copy
' ByRef values back into the caller's variables. Begin methods hand the same array to BeginInvoke
' and return at once; each End method takes the IAsyncResult, calls EndInvoke and unpacks the
' reply the same way. Every request carries an access code plus module, page and user names beside
' its own filters, and every reply carries a message string.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardActivity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardActivity(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The string passed to Invoke must match this method's own name, because the base
            ' class uses that name to find the SoapDocumentMethodAttribute above and build the
            ' request. The array order must match the parameter order, since it becomes the
            ' element order inside the wrapped request. Because strMessage is ByRef, its current
            ' value is sent as well as read back. A SOAP fault is thrown as a SoapException and a
            ' transport failure as a WebException; neither is caught here.
            Dim results() As Object = Me.Invoke("DashboardActivity", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName})
            ' Invoke's reply array puts the return value first and then each ByRef parameter in
            ' declaration order, so index 1 is the message returned by the server.
            strMessage = CType(results(1),String)
            ' Index 0 holds the deserialized DataTable. A null element comes back as Nothing, and
            ' any other type makes the cast throw InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardActivity(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Here strMessage is ByVal, so its value is sent but the reply's message can only be
            ' read through EndDashboardActivity. If callback is not Nothing, it runs when the
            ' reply arrives, and asyncState can be read from the returned result's AsyncState.
            Return Me.BeginInvoke("DashboardActivity", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardActivity(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks until the call started by BeginDashboardActivity finishes, and it
            ' rethrows any fault or transport error raised in the meantime. The array it returns
            ' has the same layout as the one from Invoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is read before the table is returned, so the caller's variable is
            ' updated even if the table turns out to be Nothing.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardCompleteShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardCompleteShipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngFrequencyID As Long, ByVal strSKUID As String, ByVal strShipFromLocationID As String, ByVal strShipToLocationiD As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The pattern matches DashboardActivity, but this array carries lngFrequencyID in
            ' fifth place and separate ship-from and ship-to location IDs. Swapping two entries
            ' would still compile, because the array is typed Object. It would then send values
            ' under the wrong XML elements, or fail at serialization when the types differ.
            Dim results() As Object = Me.Invoke("DashboardCompleteShipments", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, lngFrequencyID, strSKUID, strShipFromLocationID, strShipToLocationiD, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the ninth argument, but it is the first ByRef one, so its reply value
            ' sits at index 1.
            strMessage = CType(results(1),String)
            ' The table returned here is whatever the server produced for the given dates and
            ' frequency; no rows are filtered or checked on this side.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardCompleteShipments(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal lngFrequencyID As Long, ByVal strSKUID As String, ByVal strShipFromLocationID As String, ByVal strShipToLocationiD As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order repeats the synchronous call exactly. The operation name string
            ' is what links this call to the attribute on DashboardCompleteShipments, so renaming
            ' that method without updating this string breaks the asynchronous path too.
            Return Me.BeginInvoke("DashboardCompleteShipments", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, lngFrequencyID, strSKUID, strShipFromLocationID, strShipToLocationiD, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardCompleteShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' If the operation is still running, this call blocks the calling thread until the
            ' reply or an error arrives.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The layout matches the synchronous reply: index 1 holds the message and index 0
            ' holds the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardActivityPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardActivityPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' It sends the same twelve arguments, in the same order, as DashboardActivity. Only
            ' the operation name differs, so the name alone decides which server operation
            ' answers.
            Dim results() As Object = Me.Invoke("DashboardActivityPercentage", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply layout matches DashboardActivity, so the message again comes from index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardActivityPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Apart from the operation name, this array is identical to the one in
            ' BeginDashboardActivity. Any change to one signature has to be matched in the Begin,
            ' End and synchronous forms of the same operation.
            Return Me.BeginInvoke("DashboardActivityPercentage", New Object() {strAccessCode, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardActivityPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' It unpacks the reply of a BeginDashboardActivityPercentage call in the same two
            ' steps as the synchronous form.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenShipments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenShipments(ByVal strAccessCode As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Only a location ID filters this request. strMessage is third in the array, yet its
            ' reply is still read from index 1, because reply slots count only the return value
            ' and ByRef parameters, not ByVal inputs.
            Dim results() As Object = Me.Invoke("DashboardOpenShipments", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' The cast to DataTable is the only check made on the reply; the columns are not
            ' inspected here.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardOpenShipments(ByVal strAccessCode As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Six values go out in the same order as the synchronous call; a caller wanting the
            ' message back must call EndDashboardOpenShipments with the result returned here.
            Return Me.BeginInvoke("DashboardOpenShipments", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardOpenShipments(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' The IAsyncResult passed in must be one returned by BeginDashboardOpenShipments on
            ' this same client instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenShipmentsPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenShipmentsPercentage(ByVal strAccessCode As String, ByVal strLocationID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' It takes the same parameters as DashboardOpenShipments and differs only in the
            ' operation name, which selects both the attribute and the server operation.
            Dim results() As Object = Me.Invoke("DashboardOpenShipmentsPercentage", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' With one ByRef parameter, the reply array has two elements, and index 1 is the
            ' message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardOpenShipmentsPercentage(ByVal strAccessCode As String, ByVal strLocationID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Like the other Begin methods, this one returns without waiting, so errors only show
            ' up when the matching End method is called.
            Return Me.BeginInvoke("DashboardOpenShipmentsPercentage", New Object() {strAccessCode, strLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardOpenShipmentsPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the synchronous method: index 1 is the message and index 0 is the
            ' table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupplierASN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupplierASN(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' A duration ID is the only filter here. It is sent as a Long, so it is serialized as
            ' a 64-bit integer element.
            Dim results() As Object = Me.Invoke("DashboardSupplierASN", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            ' Index 1 holds the message even though strMessage is the third argument, because the
            ' ByVal arguments before it take no reply slots.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardSupplierASN(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same six values as DashboardSupplierASN without waiting; the reply is
            ' collected by EndDashboardSupplierASN.
            Return Me.BeginInvoke("DashboardSupplierASN", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardSupplierASN(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' It blocks until the call started by BeginDashboardSupplierASN completes, then reads
            ' the shared two-slot reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupplierASNPercentage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupplierASNPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' It sends the same arguments as DashboardSupplierASN under a different operation
            ' name; the two methods share their whole signature and reply layout.
            Dim results() As Object = Me.Invoke("DashboardSupplierASNPercentage", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' A reply with no DataTable element comes back as Nothing, so callers have to check
            ' before reading its rows.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardSupplierASNPercentage(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order here has to stay in step with the synchronous signature above.
            Return Me.BeginInvoke("DashboardSupplierASNPercentage", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardSupplierASNPercentage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any fault raised while the asynchronous call ran is thrown from this EndInvoke call
            ' rather than from the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardActivityGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardActivityGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strName As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twenty arguments go out in declaration order, paging and sorting values first and
            ' then the same filters as DashboardActivity plus a name and category.
            ' intTotalRecCount is ByRef, so its current value is sent as well as read back.
            Dim results() As Object = Me.Invoke("DashboardActivityGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' This is the one layout with two ByRef parameters: intTotalRecCount comes first in
            ' declaration order, so it takes index 1 and pushes the message to index 2. For
            ' example, a reply of table, 250 and a message sets intTotalRecCount to 250, whatever
            ' span intStartRec to intEndRec asked for. A missing count converts to 0.
            intTotalRecCount = CType(results(1),Integer)
            ' Reading the message from index 1 here, as the other operations do, would fail or put
            ' the count into strMessage, because index 1 holds the record count in grid replies.
            strMessage = CType(results(2),String)
            ' The table holds whatever rows the server returned for the requested range; its row
            ' count is separate from intTotalRecCount.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardActivityGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngDurationID As Long, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strSKUID As String, ByVal strLocationID As String, ByVal strDeviceID As String, ByVal strUserID As String, ByVal strName As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRecCount and strMessage are both ByVal here, so their values go into the
            ' request, but the updated values come back only through EndDashboardActivityGrid's
            ' ByRef parameters.
            Return Me.BeginInvoke("DashboardActivityGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, lngDurationID, strStartDate, strEndDate, strSKUID, strLocationID, strDeviceID, strUserID, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardActivityGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' The reply array has three elements: the table, then the record count, then the
            ' message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same index order as the synchronous grid call applies here: the count at index 1
            ' and the message at index 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupplierASNGrid", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupplierASNGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strName As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen arguments go out. The paging and sorting values match
            ' DashboardActivityGrid, but the only filters are the name and category, with no dates
            ' or duration.
            Dim results() As Object = Me.Invoke("DashboardSupplierASNGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' As in DashboardActivityGrid, the count comes before the message among the ByRef
            ' parameters, so it is read from index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' The message is read from index 2 because the record count takes index 1.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardSupplierASNGrid(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strName As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The record count and message are sent as ByVal inputs here; their reply values come
            ' back through EndDashboardSupplierASNGrid.
            Return Me.BeginInvoke("DashboardSupplierASNGrid", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, strName, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardSupplierASNGrid(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' It uses the three-slot grid layout: the table at index 0, the count at index 1 and
            ' the message at index 2.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A null count element converts to 0, so a zero total can mean either no rows or no
            ' count in the reply.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardAlternatePackaging", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardAlternatePackaging(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' This request has no filters at all: just the access code, the message and the three
            ' caller-identifying names.
            Dim results() As Object = Me.Invoke("DashboardAlternatePackaging", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Even with no filters, the ByRef message still comes back at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardAlternatePackaging(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' It sends the same five values as the synchronous call and returns without waiting.
            Return Me.BeginInvoke("DashboardAlternatePackaging", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardAlternatePackaging(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' It waits for the call started by BeginDashboardAlternatePackaging and unpacks its
            ' reply with the usual two-slot layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardSupportTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardSupportTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' It takes the same argument shape as DashboardSupplierASN: the access code, a
            ' duration ID, the message and the three names.
            Dim results() As Object = Me.Invoke("DashboardSupportTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1 because strMessage is the only ByRef parameter.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardSupportTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The operation name string must stay "DashboardSupportTickets" so the base class
            ' finds the synchronous method's attribute.
            Return Me.BeginInvoke("DashboardSupportTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardSupportTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Any error from the asynchronous call is rethrown here instead of from
            ' BeginDashboardSupportTickets.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardRTINet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardRTINet(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The same argument shape as DashboardSupportTickets is sent under this operation's
            ' own name.
            Dim results() As Object = Me.Invoke("DashboardRTINet", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            ' A reply element that is not a DataTable makes this cast throw InvalidCastException.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardRTINet(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' It passes the duration ID and message in the same positions as the synchronous call,
            ' so the wrapped request is identical for both.
            Return Me.BeginInvoke("DashboardRTINet", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardRTINet(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' It blocks until the call started by BeginDashboardRTINet completes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardOpenSupportTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardOpenSupportTickets(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' There are no filters beyond the access code, the same shape as
            ' DashboardAlternatePackaging but sent to a different operation.
            Dim results() As Object = Me.Invoke("DashboardOpenSupportTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1 in the usual two-slot reply.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardOpenSupportTickets(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' It returns at once; the table and message arrive later through
            ' EndDashboardOpenSupportTickets.
            Return Me.BeginInvoke("DashboardOpenSupportTickets", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndDashboardOpenSupportTickets(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke gives back the same array layout Invoke would have produced for this
            ' operation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DashboardWaveTickets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DashboardWaveTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends the access code, a duration ID and the three names, with the message both sent
            ' and read back.
            Dim results() As Object = Me.Invoke("DashboardWaveTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read from index 1 and the table from index 0, as in the other
            ' single-ByRef operations.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginDashboardWaveTickets(ByVal strAccessCode As String, ByVal lngDurationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult stands for the pending DashboardWaveTickets reply. Passing
            ' it to the base class's EndInvoke yields an array with the DataTable at index 0 and
            ' the message at index 1.
            Return Me.BeginInvoke("DashboardWaveTickets", New Object() {strAccessCode, lngDurationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
