' Client-side SOAP proxy methods that send requests to a remote web service and unpack its
' replies, as one part of the partial ReusablesWS class built on SoapHttpClientProtocol. Each
' operation comes as a blocking method plus a Begin/End pair. The blocking form calls Invoke and
' waits for the reply. Begin starts the same request through BeginInvoke, and End collects it
' through EndInvoke using the IAsyncResult that Begin returned. Invoke and EndInvoke return an
' object array that holds the return value first, when the operation has one, followed by each
' ByRef value in declaration order, so the index read for strMessage moves between 0, 1 and 2.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request is one element named after the operation,
        ''' with each parameter written as a child element in the order of this signature, so
        ''' reordering or renaming parameters changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GenerateToteGroupingAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GenerateToteGroupingAlert(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' The array has to list the arguments in the same order as the parameter list, because
            ' the base class pairs them by position when building the SOAP body; strMessage is
            ' sent with whatever value the caller passed in.
            Dim results() As Object = Me.Invoke("GenerateToteGroupingAlert", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strUserName})
            ' A Sub has no return slot, so the only ByRef value, strMessage, is at index 0 of the
            ' one-element reply array and overwrites the caller's variable.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is ByVal here because Begin only sends it; the value the server sends back is
        ''' read by EndGenerateToteGroupingAlert.
        ''' </summary>
        Public Function BeginGenerateToteGroupingAlert(ByVal strAccessCode As String, ByVal strRTI As String, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns immediately. The callback fires when the reply arrives, and the IAsyncResult
            ' must later be handed to EndGenerateToteGroupingAlert to collect the reply and raise
            ' any fault.
            Return Me.BeginInvoke("GenerateToteGroupingAlert", New Object() {strAccessCode, strRTI, lngLocationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginGenerateToteGroupingAlert on this same proxy
        ''' instance. It blocks if the call has not finished yet.
        ''' </summary>
        Public Sub EndGenerateToteGroupingAlert(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' EndInvoke returns the same layout as Invoke would for this operation, so the index
            ' rules of the blocking method apply unchanged.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, there is no return value, so the message is at index 0.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations; only the action name and the
        ''' parameters differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractRevenueServiceApplicationTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractRevenueServiceApplicationTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is the second entry here, but that position only affects the request; the
            ' reply layout is set by return value and ByRef order, not by parameter position.
            Dim results() As Object = Me.Invoke("ContractRevenueServiceApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The function's return value takes index 0 of the reply, which pushes the single
            ' ByRef value, strMessage, to index 1.
            strMessage = CType(results(1),String)
            ' The DataTable is rebuilt from the XML in the reply. The cast fails if the reply
            ' carries a different type in the first slot.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' No matching End method reads the message in a different order: the End counterpart
        ''' mirrors the blocking form, with the table at index 0 and the message at index 1.
        ''' </summary>
        Public Function BeginContractRevenueServiceApplicationTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractRevenueServiceApplicationTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataTable and fills strMessage from the reply started by
        ''' BeginContractRevenueServiceApplicationTypesList.
        ''' </summary>
        Public Function EndContractRevenueServiceApplicationTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Index 1 for the same reason as the blocking form: slot 0 holds the returned table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation takes Integer ids while LocationsLocationRoleSave takes Long ids, so
        ''' callers holding Long values must keep them within Integer range before calling Delete.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationRoleDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Seven arguments, in signature order; strUsername and strPageName come after
            ' strModuleName here, unlike some other operations in this class, so argument order
            ' has to be checked per method.
            Dim results() As Object = Me.Invoke("LocationsLocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, intLocationID, strMessage, strModuleName, strUsername, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin variant of the delete; strMessage is an input only here.
        ''' </summary>
        Public Function BeginLocationsLocationRoleDelete(ByVal strAccessCode As String, ByVal intLocationRoleID As Integer, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsLocationRoleDelete", New Object() {strAccessCode, intLocationRoleID, intLocationID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The delete has no return value, so EndInvoke yields just the message at index 0.
        ''' </summary>
        Public Sub EndLocationsLocationRoleDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Save takes Long ids, so the full 64-bit range can be sent, unlike the Integer ids of the
        ''' delete operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationsLocationRoleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationsLocationRoleSave(ByVal strAccessCode As String, ByVal lngLocationRoleID As Long, ByVal lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String)
            ' Request body: the access code, the role id, the location id, the current message,
            ' then module, user and page names, in that order.
            Dim results() As Object = Me.Invoke("LocationsLocationRoleSave", New Object() {strAccessCode, lngLocationRoleID, lngLocationID, strMessage, strModuleName, strUsername, strPageName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts the save without waiting; pair it with EndLocationsLocationRoleSave to obtain the
        ''' server's message.
        ''' </summary>
        Public Function BeginLocationsLocationRoleSave(ByVal strAccessCode As String, ByVal lngLocationRoleID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationsLocationRoleSave", New Object() {strAccessCode, lngLocationRoleID, lngLocationID, strMessage, strModuleName, strUsername, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads back only strMessage, since the save operation returns nothing else.
        ''' </summary>
        Public Sub EndLocationsLocationRoleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Paged, filtered and sorted query. intStartRec and intEndRec select a window of rows, and
        ''' intTotalRecCount comes back with a count that callers can use for paging.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TrailerShipmentRTIs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TrailerShipmentRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intTrailerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with its current value as well as received, because the
            ' proxy passes every parameter, ByRef or not, in the request.
            Dim results() As Object = Me.Invoke("TrailerShipmentRTIs", New Object() {strAccessCode, intStartRec, intEndRec, intTrailerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout with two ByRef values: index 0 holds the table, index 1 holds
            ' intTotalRecCount and index 2 holds strMessage. For example, a three-element reply
            ' fills the count from slot 1 before the message from slot 2.
            intTotalRecCount = CType(results(1),Integer)
            ' The message follows the count because ByRef values are returned in declaration
            ' order, and intTotalRecCount is declared before strMessage.
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Both ByRef values of the blocking form become ByVal inputs here. Their returned values
        ''' are delivered by EndTrailerShipmentRTIs.
        ''' </summary>
        Public Function BeginTrailerShipmentRTIs(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intTrailerID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TrailerShipmentRTIs", New Object() {strAccessCode, intStartRec, intEndRec, intTrailerID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes both former ByRef values as ByRef parameters so the reply can fill them in the
        ''' same order as the blocking call.
        ''' </summary>
        Public Function EndTrailerShipmentRTIs(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same three-slot layout as the blocking form: table, count, then message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sub with one ByRef value; strFile is sent as a string element in the request body,
        ''' placed after the two Long ids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuditFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AuditFile(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFile As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Eight arguments in signature order; the Long ids for location and device precede
            ' strFile.
            Dim results() As Object = Me.Invoke("AuditFile", New Object() {strAccessCode, lngLocationID, lngDeviceID, strFile, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous start of AuditFile; the caller's strMessage is sent but not updated by this
        ''' method.
        ''' </summary>
        Public Function BeginAuditFile(ByVal strAccessCode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strFile As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AuditFile", New Object() {strAccessCode, lngLocationID, lngDeviceID, strFile, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes AuditFile and copies the reply message into strMessage.
        ''' </summary>
        Public Sub EndAuditFile(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Nineteen parameters. Dimensions and percent-full travel as strings, while the quantity,
        ''' ids and weight are numeric, so their XML text is produced by the serializer and not by
        ''' the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComplianceRTI", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ComplianceRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal strPercentFull As String, ByVal strPONumber As String, ByVal lngSKUID As Long, ByVal strComments As String, ByVal strLength As String, ByVal strWidth As String, ByVal strHeight As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngIssueID As Long, ByVal dblWeight As Double, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The order of this long array must follow the signature exactly. Swapping two values
            ' of the same type, such as strLength and strWidth, would compile but send the values
            ' under the wrong elements.
            Dim results() As Object = Me.Invoke("ComplianceRTI", New Object() {strAccessCode, strBarcode, strPartNumber, lngQuantity, strPercentFull, strPONumber, lngSKUID, strComments, strLength, strWidth, strHeight, lngLocationID, lngDeviceID, lngIssueID, dblWeight, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Begin form of ComplianceRTI, with the same nineteen values followed by the callback and
        ''' state object.
        ''' </summary>
        Public Function BeginComplianceRTI(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal strPartNumber As String, ByVal lngQuantity As Long, ByVal strPercentFull As String, ByVal strPONumber As String, ByVal lngSKUID As Long, ByVal strComments As String, ByVal strLength As String, ByVal strWidth As String, ByVal strHeight As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal lngIssueID As Long, ByVal dblWeight As Double, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ComplianceRTI", New Object() {strAccessCode, strBarcode, strPartNumber, lngQuantity, strPercentFull, strPONumber, lngSKUID, strComments, strLength, strWidth, strHeight, lngLocationID, lngDeviceID, lngIssueID, dblWeight, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Only strMessage comes back for this operation, at index 0.
        ''' </summary>
        Public Sub EndComplianceRTI(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' This operation places strPageName before strUsername and strModuleName, in that order,
        ''' which differs from most other operations in the class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ComplianceIssueList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ComplianceIssueList(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intDeviceID As Integer, ByRef strMessage As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strModuleName As String) As System.Data.DataTable
            ' Integer location and device ids are sent here, whereas AuditFile and ComplianceRTI
            ' take Long ids for the same kinds of values.
            Dim results() As Object = Me.Invoke("ComplianceIssueList", New Object() {strAccessCode, intLocationID, intDeviceID, strMessage, strPageName, strUsername, strModuleName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts ComplianceIssueList; the list and message are read by EndComplianceIssueList.
        ''' </summary>
        Public Function BeginComplianceIssueList(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal intDeviceID As Integer, ByVal strMessage As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ComplianceIssueList", New Object() {strAccessCode, intLocationID, intDeviceID, strMessage, strPageName, strUsername, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the reply as table at index 0 and message at index 1.
        ''' </summary>
        Public Function EndComplianceIssueList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Here strMessage is the last parameter, but it is still read from index 1, because reply
        ''' slots depend only on the return value followed by the ByRef values, not on parameter
        ''' position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUIsOfSpecificCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUIsOfSpecificCategory(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strSKUCategory As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As Boolean
            ' strMessage is placed last in the request array to match its place in the signature.
            Dim results() As Object = Me.Invoke("SKUIsOfSpecificCategory", New Object() {strAccessCode, intSKUID, strSKUCategory, strModuleName, strPageName, strUsername, strMessage})
            strMessage = CType(results(1),String)
            ' The Boolean answer is in slot 0. CType throws if that slot does not hold a value
            ' convertible to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin variant; strMessage is the final input before the callback and state arguments.
        ''' </summary>
        Public Function BeginSKUIsOfSpecificCategory(ByVal strAccessCode As String, ByVal intSKUID As Integer, ByVal strSKUCategory As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUIsOfSpecificCategory", New Object() {strAccessCode, intSKUID, strSKUCategory, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from slot 0 and the message from slot 1, as in the blocking form.
        ''' </summary>
        Public Function EndSKUIsOfSpecificCategory(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes a numeric user id along with the username string; both are sent as separate
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentsUserAllowedSKUs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentsUserAllowedSKUs(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByRef strMessage As String) As System.Data.DataTable
            ' As with SKUIsOfSpecificCategory, strMessage is last in the request but second in the
            ' reply.
            Dim results() As Object = Me.Invoke("ShipmentsUserAllowedSKUs", New Object() {strAccessCode, intUserID, strModuleName, strPageName, strUsername, strMessage})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the lookup of SKUs allowed for the given user id.
        ''' </summary>
        Public Function BeginShipmentsUserAllowedSKUs(ByVal strAccessCode As String, ByVal intUserID As Integer, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal strMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentsUserAllowedSKUs", New Object() {strAccessCode, intUserID, strModuleName, strPageName, strUsername, strMessage}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at index 0, message at index 1.
        ''' </summary>
        Public Function EndShipmentsUserAllowedSKUs(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataTable for a single Long shipment id, with no paging parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ScannerShipmentExceptionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScannerShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Request order: access code, shipment id, message, then module, page and user names.
            Dim results() As Object = Me.Invoke("ScannerShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of ScannerShipmentExceptionsList.
        ''' </summary>
        Public Function BeginScannerShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ScannerShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes ScannerShipmentExceptionsList and reads the table and message from slots 0 and
        ''' 1.
        ''' </summary>
        Public Function EndScannerShipmentExceptionsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged version of the shipment exception query, scoped to lngShipmentID, with the same
        ''' start/end window, filter and sort inputs as TrailerShipmentRTIs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentExceptionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The shipment id comes before the paging window here, while TrailerShipmentRTIs puts
            ' the trailer id after it, so the two arrays are not interchangeable.
            Dim results() As Object = Me.Invoke("ShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Count from slot 1, because the table takes slot 0 and intTotalRecCount is the first
            ' ByRef parameter.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends intTotalRecCount and strMessage as plain inputs; EndShipmentExceptionsList returns
        ''' their new values.
        ''' </summary>
        Public Function BeginShipmentExceptionsList(ByVal strAccessCode As String, ByVal lngShipmentID As Long, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentExceptionsList", New Object() {strAccessCode, lngShipmentID, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the count from slot 1 and the message from slot 2, then returns the table in slot
        ''' 0.
        ''' </summary>
        Public Function EndShipmentExceptionsList(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Lists rows for one shipment exception id, so it can follow a ShipmentExceptionsList call
        ''' that produced that id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShipmentExceptionRTIList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShipmentExceptionRTIList(ByVal strAccessCode As String, ByVal lngShipmentExceptionID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six arguments; the message is sent third, before the module, page and user names.
            Dim results() As Object = Me.Invoke("ShipmentExceptionRTIList", New Object() {strAccessCode, lngShipmentExceptionID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of ShipmentExceptionRTIList.
        ''' </summary>
        Public Function BeginShipmentExceptionRTIList(ByVal strAccessCode As String, ByVal lngShipmentExceptionID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ShipmentExceptionRTIList", New Object() {strAccessCode, lngShipmentExceptionID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Table at index 0, message at index 1.
        ''' </summary>
        Public Function EndShipmentExceptionRTIList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged grid query whose extra filter is the Integer intStatusFilterID, placed where the
        ''' other paged operations put their entity id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserRoleGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Same twelve-slot request shape as the other paged queries, with the status filter
            ' third after the paging window.
            Dim results() As Object = Me.Invoke("UserRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Same reply layout as the other paged queries: table, total count, then message.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of the paged user role query. intTotalRecCount and strMessage are inputs only
        ''' here.
        ''' </summary>
        Public Function BeginUserRoleGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult is the handle needed to collect the reply through
            ' EndInvoke on this proxy.
            Return Me.BeginInvoke("UserRoleGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
