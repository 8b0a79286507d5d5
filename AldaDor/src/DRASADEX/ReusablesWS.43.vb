' Proxy methods call a SOAP web service over HTTP, and each remote operation is offered as a
' blocking call, a Begin/End pair for asynchronous use, or both. Each blocking and Begin method
' puts its arguments, in declared order, into an object array for the SoapHttpClientProtocol base.
' Invoke or BeginInvoke then serializes that array using the SOAP attribute of the method named by
' the string argument. The reply is an object array with the return value first, when there is
' one, followed by each ByRef value in declared order, and the method unpacks it by index. Begin
' methods take the would-be ByRef values by value, and the matching End method, given the
' IAsyncResult from Begin, delivers the outputs.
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
        Public Function BeginTrailerMovementByTrailers(ByVal strAccessCode As String, ByVal lngTrailerID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intFirstTIme As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strMessage As String, ByVal intTotalRecCount As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BeginInvoke looks up SOAP metadata by this operation name on the proxy class, so the
            ' string must match exactly the name of a method carrying the attribute. strMessage
            ' and intTotalRecCount are only request values here; their replies come back through
            ' EndTrailerMovementByTrailers.
            Return Me.BeginInvoke("TrailerMovementByTrailers", New Object() {strAccessCode, lngTrailerID, dtStartDate, dtEndDate, intStartRec, intEndRec, intFirstTIme, filterDynamic, sortcolumn, sortdir, strMessage, intTotalRecCount, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndTrailerMovementByTrailers(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            ' EndInvoke waits for the reply if the call is still running, and rethrows any SOAP
            ' fault or transport error raised by the request, so none of the outputs below are
            ' touched on failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The reply array is {DataTable, strMessage, intTotalRecCount}: the return value
            ' occupies index 0, so the first ByRef output sits at 1, not 0.
            strMessage = CType(results(1),String)
            ' A Nothing in this slot converts to 0 through CType; if this cast throws, strMessage
            ' has already been overwritten by the line above.
            intTotalRecCount = CType(results(2),Integer)
            ' The return value is read last, after both ByRef outputs are assigned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSavePickupOrDeliveryDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSavePickupOrDeliveryDate(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivityDate As String, ByVal strActivity As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' strMessage is ByRef, so its current value is sent in the request and then replaced
            ' by whatever the service sends back.
            Dim results() As Object = Me.Invoke("TrailerSavePickupOrDeliveryDate", New Object() {strAccessCode, intTrailerID, strActivityDate, strActivity, strMessage, strModuleName, strPageName, strUserName})
            ' Being a Sub, the reply array has no return slot, so the only output, strMessage, is
            ' at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerSavePickupOrDeliveryDate(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivityDate As String, ByVal strActivity As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The strMessage taken ByVal here is only the outgoing value; the service's reply text
            ' is read in EndTrailerSavePickupOrDeliveryDate.
            Return Me.BeginInvoke("TrailerSavePickupOrDeliveryDate", New Object() {strAccessCode, intTrailerID, strActivityDate, strActivity, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerSavePickupOrDeliveryDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pass the IAsyncResult returned by BeginTrailerSavePickupOrDeliveryDate; a result
            ' from another operation would give an array of a different shape and the casts below
            ' could fail.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0, as in the blocking form, since this Sub has no return value ahead of its
            ' outputs.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKURTITransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKURTITransactions(ByVal intSKUID As Integer, ByVal intRTIID As Integer, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' Unlike most operations here, no access code or module, page or user names are sent;
            ' the SystemAuditModel instance is serialized into the request along with the paging
            ' and sort values.
            Dim results() As Object = Me.Invoke("SKURTITransactions", New Object() {intSKUID, intRTIID, startrec, endrec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel})
            ' The reply array is {DataSet, objSystemAuditModel}; the caller's variable is
            ' reassigned to the object built from the reply, so any other reference to the object
            ' passed in keeps its pre-call values.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' The DataSet return value comes from slot 0, ahead of the audit model.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginSKURTITransactions(ByVal intSKUID As Integer, ByVal intRTIID As Integer, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' startrec, endrec and the sort values go out without any check on this side; the
            ' audit model is sent as it stands and its returned form is read in
            ' EndSKURTITransactions.
            Return Me.BeginInvoke("SKURTITransactions", New Object() {intSKUID, intRTIID, startrec, endrec, filterDynamic, sortcolumn, sortdir, objSystemAuditModel}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKURTITransactions(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataSet
            ' Must receive the IAsyncResult from BeginSKURTITransactions so the array has the
            ' {DataSet, SystemAuditModel} shape expected below.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot layout as the blocking call: audit model at 1, DataSet at 0.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            ' A Nothing in slot 0 is returned as Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerSaveMoveToConfirmStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerSaveMoveToConfirmStage(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The trailer ID is sent as an Integer; strMessage is both sent and received because
            ' it is ByRef.
            Dim results() As Object = Me.Invoke("TrailerSaveMoveToConfirmStage", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName})
            ' Only one output and no return value, so strMessage is read from index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerSaveMoveToConfirmStage(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent by value here; the reply text is recovered through
            ' EndTrailerSaveMoveToConfirmStage.
            Return Me.BeginInvoke("TrailerSaveMoveToConfirmStage", New Object() {strAccessCode, intTrailerID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerSaveMoveToConfirmStage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Waits for completion and rethrows any fault from the asynchronous request before
            ' strMessage is touched.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 holds the message because this operation returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementSaveFuelOrLunch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementSaveFuelOrLunch(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByRef dtRecordDate As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' dtRecordDate is ByRef, so its current value is sent and then overwritten by the date
            ' in the reply; callers read the recorded date from their own variable after the call.
            Dim results() As Object = Me.Invoke("TrailerMovementSaveFuelOrLunch", New Object() {strAccessCode, intTrailerID, strActivity, intInOut, dtRecordDate, strMessage, strModuleName, strPageName, strUserName})
            ' With two outputs and no return value the array is {dtRecordDate, strMessage}; a
            ' Nothing in this slot would become the default Date value through CType.
            dtRecordDate = CType(results(0),Date)
            ' The message follows the date at index 1, matching the declared order of the two
            ' ByRef parameters.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerMovementSaveFuelOrLunch(ByVal strAccessCode As String, ByVal intTrailerID As Integer, ByVal strActivity As String, ByVal intInOut As Integer, ByVal dtRecordDate As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Both dtRecordDate and strMessage travel as plain inputs; their returned values come
            ' back from EndTrailerMovementSaveFuelOrLunch.
            Return Me.BeginInvoke("TrailerMovementSaveFuelOrLunch", New Object() {strAccessCode, intTrailerID, strActivity, intInOut, dtRecordDate, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerMovementSaveFuelOrLunch(ByVal asyncResult As System.IAsyncResult, ByRef dtRecordDate As Date, ByRef strMessage As String)
            ' Pair this only with the IAsyncResult from BeginTrailerMovementSaveFuelOrLunch,
            ' otherwise the two-slot layout below does not hold.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The date is read first and the message second, as in the blocking call; if the date
            ' cast fails, strMessage keeps its previous value.
            dtRecordDate = CType(results(0),Date)
            ' Index 1 holds the message returned by the service.
            strMessage = CType(results(1),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerMovementAddIntervalToArrivalDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TrailerMovementAddIntervalToArrivalDate(ByVal strAccessCode As String, ByVal intYardManagementID As Integer, ByVal intUpDown As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Sends the yard management ID and the intUpDown value as they are; no output reports
            ' the resulting date, only strMessage comes back.
            Dim results() As Object = Me.Invoke("TrailerMovementAddIntervalToArrivalDate", New Object() {strAccessCode, intYardManagementID, intUpDown, strMessage, strModuleName, strPageName, strUserName})
            ' strMessage is the single output of this Sub, so it is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTrailerMovementAddIntervalToArrivalDate(ByVal strAccessCode As String, ByVal intYardManagementID As Integer, ByVal intUpDown As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The ByVal strMessage is only the request value; read the reply through
            ' EndTrailerMovementAddIntervalToArrivalDate.
            Return Me.BeginInvoke("TrailerMovementAddIntervalToArrivalDate", New Object() {strAccessCode, intYardManagementID, intUpDown, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTrailerMovementAddIntervalToArrivalDate(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Blocks until the asynchronous call ends and rethrows any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 carries the returned message, as in the blocking form.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelpContentList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelpContentList(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Sends the module ID with the usual access code and audit names; the reply carries a
            ' DataTable and the message.
            Dim results() As Object = Me.Invoke("HelpContentList", New Object() {strAccessCode, intModuleID, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable takes slot 0, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' A Nothing from the service is returned as Nothing, not an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginHelpContentList(ByVal strAccessCode As String, ByVal intModuleID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is sent by value; the reply text and the table come back through
            ' EndHelpContentList.
            Return Me.BeginInvoke("HelpContentList", New Object() {strAccessCode, intModuleID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndHelpContentList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Must be given the IAsyncResult from BeginHelpContentList so that slots 0 and 1 hold
            ' the table and the message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is assigned before the table is returned, as in the blocking call.
            strMessage = CType(results(1),String)
            ' The table from slot 0 is the function result.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelpMenuList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelpMenuList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Takes no ID at all, only the access code and audit names, plus the ByRef message.
            Dim results() As Object = Me.Invoke("HelpMenuList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array is {DataTable, strMessage}, so the message is at index 1.
            strMessage = CType(results(1),String)
            ' The table is returned as deserialized from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginHelpMenuList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is only an input here; use EndHelpMenuList for the reply.
            Return Me.BeginInvoke("HelpMenuList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndHelpMenuList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any SOAP fault from the asynchronous request before either output is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 again, since the return value sits ahead of the message.
            strMessage = CType(results(1),String)
            ' Slot 0 holds the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateKitSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateKitSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strCartListID As String, ByVal strSequenceID As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' All three identifying values are sent as strings, passed through unchanged; the
            ' parameter is spelled strUsername here but only its position in the array matters to
            ' Invoke.
            Dim results() As Object = Me.Invoke("AssociateKitSave", New Object() {strAccessCode, strHumanReadable, strCartListID, strSequenceID, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub with one output, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginAssociateKitSave(ByVal strAccessCode As String, ByVal strHumanReadable As String, ByVal strCartListID As String, ByVal strSequenceID As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message is sent by value; EndAssociateKitSave recovers the reply text.
            Return Me.BeginInvoke("AssociateKitSave", New Object() {strAccessCode, strHumanReadable, strCartListID, strSequenceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndAssociateKitSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pass the IAsyncResult from BeginAssociateKitSave; EndInvoke waits for and checks
            ' that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 carries the message because this operation returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportCenterTransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportCenterTransactions(ByVal strAccessCode As String, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filter_barcode As String, ByVal filter_quantity As String, ByVal filter_region As String, ByVal filter_location As String, ByVal filter_toregion As String, ByVal filter_tolocationcategory As String, ByVal filter_tolocation As String, ByVal filter_sku As String, ByVal filter_whereisit As String, ByVal filter_available As String, ByVal filter_activity As String, ByVal filter_device As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As System.Data.DataSet
            ' The twenty-three values must stay in the same order as the parameters, because
            ' Invoke maps array positions to request elements by position; reordering the
            ' signature or the array alone would send values under the wrong elements. Dates and
            ' every filter travel as strings, with no format check on this side.
            Dim results() As Object = Me.Invoke("ReportCenterTransactions", New Object() {strAccessCode, startrec, endrec, filter_barcode, filter_quantity, filter_region, filter_location, filter_toregion, filter_tolocationcategory, filter_tolocation, filter_sku, filter_whereisit, filter_available, filter_activity, filter_device, sortcolumn, sortdir, filter_startdate, filter_enddate, strUserName, strMessage, strModuleName, strPageName})
            ' Although strMessage is the twenty-first parameter, it is the only ByRef one, so it
            ' lands at index 1, right after the DataSet.
            strMessage = CType(results(1),String)
            ' The DataSet from slot 0 is the function result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginReportCenterTransactions(ByVal strAccessCode As String, ByVal startrec As Integer, ByVal endrec As Integer, ByVal filter_barcode As String, ByVal filter_quantity As String, ByVal filter_region As String, ByVal filter_location As String, ByVal filter_toregion As String, ByVal filter_tolocationcategory As String, ByVal filter_tolocation As String, ByVal filter_sku As String, ByVal filter_whereisit As String, ByVal filter_available As String, ByVal filter_activity As String, ByVal filter_device As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filter_startdate As String, ByVal filter_enddate As String, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same order rule as the blocking call: the array must list the values exactly as the
            ' parameters are declared, with strMessage sent by value.
            Return Me.BeginInvoke("ReportCenterTransactions", New Object() {strAccessCode, startrec, endrec, filter_barcode, filter_quantity, filter_region, filter_location, filter_toregion, filter_tolocationcategory, filter_tolocation, filter_sku, filter_whereisit, filter_available, filter_activity, filter_device, sortcolumn, sortdir, filter_startdate, filter_enddate, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndReportCenterTransactions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            ' Must receive the IAsyncResult from BeginReportCenterTransactions so the array has
            ' the {DataSet, strMessage} shape.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Message at index 1, after the return value.
            strMessage = CType(results(1),String)
            ' Returns the DataSet from slot 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentShipRTIExceptionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentShipRTIExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The shipment ID is a Long, so values beyond the Integer range can be sent here.
            Dim results() As Object = Me.Invoke("ShipmentShipRTIExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            ' The reply array is {DataTable, strMessage}; the message is read from index 1.
            strMessage = CType(results(1),String)
            ' Slot 0 holds the returned table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginShipmentShipRTIExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage is an input only; EndShipmentShipRTIExceptionsList supplies the returned
            ' text and table.
            Return Me.BeginInvoke("ShipmentShipRTIExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndShipmentShipRTIExceptionsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            ' Rethrows any fault from the asynchronous call before the outputs are assigned.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 holds the message, as in the blocking form.
            strMessage = CType(results(1),String)
            ' The table from slot 0 is returned.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TicketRemoveAssignLocation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TicketRemoveAssignLocation(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The ticket ID and ticket type are sent as given; only a message comes back.
            Dim results() As Object = Me.Invoke("TicketRemoveAssignLocation", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName})
            ' With no return value, strMessage is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        Public Function BeginTicketRemoveAssignLocation(ByVal strAccessCode As String, ByVal ticketid As Integer, ByVal strTicketType As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The message travels as a plain input; read the reply through
            ' EndTicketRemoveAssignLocation.
            Return Me.BeginInvoke("TicketRemoveAssignLocation", New Object() {strAccessCode, ticketid, strTicketType, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Sub EndTicketRemoveAssignLocation(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Pair only with the IAsyncResult from BeginTicketRemoveAssignLocation.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 0 carries the message.
            strMessage = CType(results(0),String)
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUGridViewNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUGridViewNew(ByVal strAccessCode As String, ByVal intPageNumber As Integer, ByVal intPageSize As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRows As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging here uses a page number and page size rather than start and end records;
            ' intTotalRows is sent with its current value and replaced by the service's count.
            Dim results() As Object = Me.Invoke("SKUGridViewNew", New Object() {strAccessCode, intPageNumber, intPageSize, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {DataTable, intTotalRows, strMessage}, so the total row count is at 1;
            ' a Nothing would become 0.
            intTotalRows = CType(results(1),Integer)
            ' The message comes after the count, at index 2, following the declared order of the
            ' ByRef parameters.
            strMessage = CType(results(2),String)
            ' The page of rows is in slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        Public Function BeginSKUGridViewNew(ByVal strAccessCode As String, ByVal intPageNumber As Integer, ByVal intPageSize As Integer, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRows As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' intTotalRows and strMessage go out by value; their returned values come from
            ' EndSKUGridViewNew.
            Return Me.BeginInvoke("SKUGridViewNew", New Object() {strAccessCode, intPageNumber, intPageSize, sortcolumn, sortdir, intTotalRows, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndSKUGridViewNew(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRows As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' Needs the IAsyncResult from BeginSKUGridViewNew so the three-slot layout below
            ' holds.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Total row count at index 1; if the message cast below throws, this count has already
            ' been assigned.
            intTotalRows = CType(results(1),Integer)
            ' Message at index 2.
            strMessage = CType(results(2),String)
            ' Returns the page of rows from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InventoryReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InventoryReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSKUIDs As String, ByVal strLocationIds As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' The SKU and location selections are sent as single strings, passed through unparsed;
            ' intTotalRecCount goes out with its current value and is replaced by the service's
            ' count.
            Dim results() As Object = Me.Invoke("InventoryReport", New Object() {strAccessCode, intStartRec, intEndRec, strSKUIDs, strLocationIds, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply is {DataSet, intTotalRecCount, strMessage}, giving the count at index 1.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 holds the message, the second ByRef parameter.
            strMessage = CType(results(2),String)
            ' The DataSet in slot 0 is the function result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function BeginInventoryReport(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strSKUIDs As String, ByVal strLocationIds As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal filterDynamic As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same argument order as the blocking call; the count and message are sent by value
            ' and come back through EndInventoryReport.
            Return Me.BeginInvoke("InventoryReport", New Object() {strAccessCode, intStartRec, intEndRec, strSKUIDs, strLocationIds, sortcolumn, sortdir, filterDynamic, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function EndInventoryReport(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataSet
            ' Must receive the IAsyncResult from BeginInventoryReport; EndInvoke waits for that
            ' call and rethrows any fault it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is read from index 1 and becomes 0 if that slot is Nothing.
            intTotalRecCount = CType(results(1),Integer)
            ' Index 2 holds the returned message.
            strMessage = CType(results(2),String)
            ' Returns the DataSet from slot 0 after both outputs are assigned.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
