' Client-side SOAP proxy methods that forward each call to a remote web service operation and
' unpack its reply into the caller's variables. Each operation has a Begin/End pair built on
' BeginInvoke and EndInvoke, and most also have a blocking method built on Invoke; a caller that
' starts with a Begin method must later pass the returned IAsyncResult to the End method of the
' same operation. Arguments travel as an object array whose order must match the service's
' parameters. Replies come back as an object array holding the return value first, if there is
' one, and then the ByRef values in declaration order. Every operation has a strMessage value that
' is sent as input and replaced by the service's reply, and several also return a row count
' alongside a DataTable or DataSet.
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
        Public Function BeginTrailerMovementSaveFuelOrLunch(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByVal dtRecordDate As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without waiting. dtRecordDate and strMessage are passed by value
            ' here, so their current values are only sent, and the values the service returns
            ' reach the caller only through EndTrailerMovementSaveFuelOrLunch. The callback, if
            ' given, runs when the reply arrives, and asyncState is handed back through the
            ' IAsyncResult.
            Return Me.BeginInvoke("TrailerMovementSaveFuelOrLunch", New Object() {strAccessCode, intTrailerID, strActivity, intInOut, dtRecordDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerMovementSaveFuelOrLunch(ByVal asyncResult As System.IAsyncResult, ByRef dtRecordDate As Date, ByRef strMessage As String)
            ' EndInvoke waits if the reply has not yet arrived and rethrows any error the call
            ' raised, such as a SOAP fault, so the assignments below run only after a successful
            ' reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This operation returns no value, so the reply array starts directly with the ByRef
            ' values: index 0 is the record date and index 1 is the message. CType turns a Nothing
            ' entry into the default Date value instead of failing.
            dtRecordDate = CType(results(0),Date)
            ' The message comes second because it is declared after dtRecordDate, and ByRef values
            ' come back in declaration order.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementAddIntervalToArrivalDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementAddIntervalToArrivalDate(ByVal strAccessCode As String, ByVal intYardManagementID As Integer, ByVal intUpDown As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The Sub form has no return value, so the reply array holds only the ByRef message,
            ' at index 0. The request values are matched by position against this method's
            ' parameters, so their order in the array must not change.
            Dim results() As Object = Me.Invoke("TrailerMovementAddIntervalToArrivalDate", New Object() {strAccessCode, intYardManagementID, intUpDown, strMessage, strModuleName, strPageName, strUserName})
            ' The caller's incoming strMessage was sent with the request, and here it is replaced
            ' by whatever message the service returns.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerMovementAddIntervalToArrivalDate(ByVal strAccessCode As String, ByVal intYardManagementID As Integer, ByVal intUpDown As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same values in the same order as the blocking version. The string passed
            ' to BeginInvoke must equal the name of the attributed method above, because the SOAP
            ' action and namespaces are read from that method.
            Return Me.BeginInvoke("TrailerMovementAddIntervalToArrivalDate", New Object() {strAccessCode, intYardManagementID, intUpDown, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerMovementAddIntervalToArrivalDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Index 0 holds the message because the operation returns nothing else. The
            ' asyncResult passed in must be the one returned by
            ' BeginTrailerMovementAddIntervalToArrivalDate.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelpContentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelpContentList(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' For a Function, the reply array puts the return value at index 0 and moves the ByRef
            ' message to index 1. For example, a reply of {table, msg} returns the table and sets
            ' strMessage to msg.
            Dim results() As Object = Me.Invoke("HelpContentList", New Object() {strAccessCode, intModuleID, strMessage, strModuleName, strPageName, strUserName})
            ' The message is assigned before the return, so the caller receives it even though the
            ' function exits on the next line.
            strMessage = CType(results(1),String)
            ' CType throws InvalidCastException if the returned object is not a DataTable. A
            ' Nothing entry is returned to the caller as Nothing.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginHelpContentList(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument order as HelpContentList, with intModuleID second. The
            ' DataTable and the returned message come back only through EndHelpContentList.
            Return Me.BeginInvoke("HelpContentList", New Object() {strAccessCode, intModuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndHelpContentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the same layout as HelpContentList: the table at index 0 and the message at
            ' index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelpMenuList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelpMenuList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends only the access code and the message, module, page and user strings. The reply
            ' holds the table at index 0 and the message at index 1.
            Dim results() As Object = Me.Invoke("HelpMenuList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginHelpMenuList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of HelpMenuList. The current message value is sent, and the service's
            ' replacement is read in EndHelpMenuList.
            Return Me.BeginInvoke("HelpMenuList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndHelpMenuList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Same two-slot reply layout as HelpMenuList; it must be given the IAsyncResult from
            ' BeginHelpMenuList.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateKitSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateKitSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strCartListID As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The three kit values are all sent as strings. This method spells its last parameter
            ' strUsername, and that value still sits last in the request array, after the module
            ' and page names.
            Dim results() As Object = Me.Invoke("AssociateKitSave", New Object() {strAccessCode, strHumanReadable, strCartListID, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            ' As a Sub, the only reply value is the message, at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateKitSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strCartListID As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of AssociateKitSave, sending the same eight values in the same positional
            ' order.
            Return Me.BeginInvoke("AssociateKitSave", New Object() {strAccessCode, strHumanReadable, strCartListID, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAssociateKitSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Reads the message from index 0, matching the layout of the blocking
            ' AssociateKitSave.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterTransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterTransactions(ByVal strAccessCode As String, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filter_barcode As String, ByVal filter_quantity As String, ByVal filter_region As String, ByVal filter_location As String, ByVal filter_toregion As String, ByVal filter_tolocationcategory As String, ByVal filter_tolocation As String, ByVal filter_sku As String, ByVal filter_whereisit As String, ByVal filter_available As String, ByVal filter_activity As String, ByVal filter_device As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' The request array has twenty-three values in declared order. Unlike most operations
            ' here, strUserName comes before strMessage, and the module and page names follow it;
            ' reordering these parameters would send values to the wrong service fields. Every
            ' filter, including the start and end dates, is passed as a string.
            Dim results() As Object = Me.Invoke("ReportCenterTransactions", New Object() {strAccessCode, startrec, endrec, filter_barcode, filter_quantity, filter_region, filter_location, filter_toregion, filter_tolocationcategory, filter_tolocation, filter_sku, filter_whereisit, filter_available, filter_activity, filter_device, sortcolumn, sortdir, filter_startdate, filter_enddate, strUserName, strMessage, strModuleName, strPageName})
            ' strMessage is the only ByRef parameter, so it lands at index 1, right after the
            ' DataSet, even though it is the twenty-first request value.
            strMessage = CType(results(1),String)
            ' This operation returns a DataSet rather than a DataTable; a reply holding any other
            ' type makes CType throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginReportCenterTransactions(ByVal strAccessCode As String, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filter_barcode As String, ByVal filter_quantity As String, ByVal filter_region As String, ByVal filter_location As String, ByVal filter_toregion As String, ByVal filter_tolocationcategory As String, ByVal filter_tolocation As String, ByVal filter_sku As String, ByVal filter_whereisit As String, ByVal filter_available As String, ByVal filter_activity As String, ByVal filter_device As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The callback and asyncState are appended after the twenty-three service values as
            ' separate BeginInvoke arguments. They are not part of the request array.
            Return Me.BeginInvoke("ReportCenterTransactions", New Object() {strAccessCode, startrec, endrec, filter_barcode, filter_quantity, filter_region, filter_location, filter_toregion, filter_tolocationcategory, filter_tolocation, filter_sku, filter_whereisit, filter_available, filter_activity, filter_device, sortcolumn, sortdir, filter_startdate, filter_enddate, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReportCenterTransactions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Reads the same layout as ReportCenterTransactions: the DataSet at index 0 and the
            ' message at index 1.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentShipRTIExceptionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentShipRTIExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' lngShipmentID is sent as a 64-bit Long. The reply holds the table at index 0 and the
            ' message at index 1.
            Dim results() As Object = Me.Invoke("ShipmentShipRTIExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentShipRTIExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of ShipmentShipRTIExceptionsList. The shipment ID keeps its Long type in
            ' the request array.
            Return Me.BeginInvoke("ShipmentShipRTIExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentShipRTIExceptionsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Same two-slot layout as the blocking call: the table, then the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketRemoveAssignLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketRemoveAssignLocation(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' As a Sub, only the message comes back, at index 0. ticketid and strTicketType are
            ' sent in that order, between the access code and the message.
            Dim results() As Object = Me.Invoke("TicketRemoveAssignLocation", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketRemoveAssignLocation(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of TicketRemoveAssignLocation; the reply is read by
            ' EndTicketRemoveAssignLocation.
            Return Me.BeginInvoke("TicketRemoveAssignLocation", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketRemoveAssignLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 0, as in the blocking version.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUGridViewNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUGridViewNew(ByVal strAccessCode As String, ByVal intPageNumber As Integer, ByVal intPageSize As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRows is ByRef, so its current value is sent along with the paging and sort
            ' values, and the service's count replaces it afterwards.
            Dim results() As Object = Me.Invoke("SKUGridViewNew", New Object() {strAccessCode, intPageNumber, intPageSize, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' With a return value and two ByRef parameters, the reply array is {table, total rows,
            ' message}, so the count is at index 1. For instance, a reply of {table, 250, msg}
            ' sets intTotalRows to 250. A Nothing entry converts to 0.
            intTotalRows = CType(results(1),Integer)
            ' The message follows the count because intTotalRows is declared before strMessage.
            strMessage = CType(results(2),String)
            ' Both ByRef outputs are set before the table is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUGridViewNew(ByVal strAccessCode As String, ByVal intPageNumber As Integer, ByVal intPageSize As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRows is ByVal here, so the count is only sent. The updated count is read
            ' back in EndSKUGridViewNew.
            Return Me.BeginInvoke("SKUGridViewNew", New Object() {strAccessCode, intPageNumber, intPageSize, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUGridViewNew(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Unpacks the same three-slot layout as SKUGridViewNew, so the two ByRef arguments
            ' must be given in count-then-message order.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRows = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSKUIDs As String, ByVal strLocationIds As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Sends thirteen values. intTotalRecCount and strMessage go out with their current
            ' values and come back in that order, at indexes 1 and 2, after the DataSet.
            Dim results() As Object = Me.Invoke("InventoryReport", New Object() {strAccessCode, intStartRec, intEndRec, strSKUIDs, strLocationIds, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginInventoryReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSKUIDs As String, ByVal strLocationIds As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of InventoryReport. The count and message are sent by value and their new
            ' values are read in EndInventoryReport.
            Return Me.BeginInvoke("InventoryReport", New Object() {strAccessCode, intStartRec, intEndRec, strSKUIDs, strLocationIds, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInventoryReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' Same layout as InventoryReport: DataSet, then count, then message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryOnHandRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryOnHandRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Here the ByRef count sits between the sort values and the two Long IDs in the
            ' request, yet in the reply it is still at index 1. Reply positions depend only on the
            ' order of the ByRef parameters: count at 1, message at 2.
            Dim results() As Object = Me.Invoke("InventoryOnHandRTIs", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, lngSKUID, lngLocationID, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginInventoryOnHandRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal lngSKUID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of InventoryOnHandRTIs, keeping the count before the two Long IDs in the
            ' request array.
            Return Me.BeginInvoke("InventoryOnHandRTIs", New Object() {strAccessCode, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, lngSKUID, lngLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInventoryOnHandRTIs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Reads the table, count and message at indexes 0, 1 and 2, as in InventoryOnHandRTIs.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationChangeCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationChangeCompany(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' As a Sub, the only reply value is the message, at index 0. The location and company
            ' IDs are sent in that order.
            Dim results() As Object = Me.Invoke("LocationChangeCompany", New Object() {strAccessCode, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginLocationChangeCompany(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intCompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of LocationChangeCompany with the same seven request values.
            Return Me.BeginInvoke("LocationChangeCompany", New Object() {strAccessCode, intLocationID, intCompanyID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndLocationChangeCompany(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Message at index 0, matching the blocking call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterRun", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterRun(ByVal strAccessCode As String, ByVal intReportCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal intFilterID As Integer, ByRef intTotalRecCount As Integer, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' Sends nineteen values. The two ByRef values, intTotalRecCount and strMessage, are
            ' separated by strUserName in the request but arrive next to each other in the reply,
            ' at indexes 1 and 2. All three date values are sent as strings.
            Dim results() As Object = Me.Invoke("ReportCenterRun", New Object() {strAccessCode, intReportCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, intLocationID, intSKUID, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, intFilterID, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginReportCenterRun(ByVal strAccessCode As String, ByVal intReportCenterID As Integer, ByVal intPreferredLocationID As Integer, ByVal strLocationIds As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal strDate As String, ByVal intLocationID As Integer, ByVal intSKUID As Integer, ByVal strSKUIds As String, ByVal strOwnerID As String, ByVal strSubOwnerID As String, ByVal intSKUCategoryID As Integer, ByVal intFilterID As Integer, ByVal intTotalRecCount As Integer, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of ReportCenterRun. The callback and asyncState follow the nineteen
            ' request values.
            Return Me.BeginInvoke("ReportCenterRun", New Object() {strAccessCode, intReportCenterID, intPreferredLocationID, strLocationIds, strStartDate, strEndDate, strDate, intLocationID, intSKUID, strSKUIds, strOwnerID, strSubOwnerID, intSKUCategoryID, intFilterID, intTotalRecCount, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReportCenterRun(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' Unpacks the DataSet, count and message at indexes 0, 1 and 2, as in ReportCenterRun.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
