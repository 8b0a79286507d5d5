' Continues the ReusablesWS SOAP client proxy with operations for company settings, shuttle part
' associations, billing updates, ship schedules and contract template expenses. Each operation has
' up to three forms: a synchronous method that calls Invoke and blocks until the response arrives,
' a Begin method that starts the same call through BeginInvoke and returns at once, and an End
' method that takes the IAsyncResult from that Begin call and unpacks the reply. Invoke and
' EndInvoke both return an object array that holds the operation's return value first, if it has
' one, followed by the in/out values in declaration order. Every form copies the array items back
' into its ByRef parameters. No state is kept between calls other than what the inherited
' SoapHttpClientProtocol holds, such as its URL and credentials.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts CompanySettingsDetail without blocking. The five strings are serialized in this
        ''' order, and the callback fires when the reply arrives; asyncState is passed through
        ''' untouched and can be read back from the IAsyncResult.
        ''' </summary>
        Public Function BeginCompanySettingsDetail(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanySettingsDetail", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginCompanySettingsDetail. EndInvoke blocks
        ''' if the call has not finished yet, and it raises the SOAP fault or transport error that
        ''' the call produced.
        ''' </summary>
        Public Function EndCompanySettingsDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The operation returns a table, so that table occupies slot 0 and the message moves
            ' to slot 1. For example, a reply of {table, "OK"} gives strMessage = "OK".
            strMessage = CType(results(1),String)
            ' The reply is cast straight to DataTable; a nil return comes back as Nothing rather
            ' than an empty table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Document/literal, wrapped binding: the request body is one element named after the
        ''' operation in the given namespace, with each argument as a child element named after its
        ''' parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanySettingsSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CompanySettingsSave(ByVal strAccessCode As String, ByVal bolHasHelpIcon As Boolean, ByVal bolHasOrderCart As Boolean, ByVal bolHasRightSidePanel As Boolean, ByVal bolHasBulkLocations As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intBarcodeLength As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intRushOrderDays As System.Nullable(Of Integer), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intShortNameLength As System.Nullable(Of Integer), ByVal strShortNamePrefix As String, ByVal bolContracts1to1WithLocations As Boolean, ByVal strContractExpirationDate As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal intPOServiceID As System.Nullable(Of Integer), ByVal bolHideHumanReadable As Boolean, ByVal bolUseSKURulesForOrdering As Boolean, ByVal strSupplyPlanning As String, ByVal strS3BucketName As String, ByVal strS3BucketPrivateKey As String, ByVal strS3BucketRegion As String, ByVal bolShowSKUAssociatedLoop As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The array order must match the parameter order the service expects, because Invoke
            ' maps each value to a parameter by its position. The four Nullable integers carry
            ' XmlElement IsNullable:=True, so a Nothing value is still sent as a nil element
            ' rather than left out. strMessage is sent in the request as well, because it is an
            ' in/out parameter.
            Dim results() As Object = Me.Invoke("CompanySettingsSave", New Object() {strAccessCode, bolHasHelpIcon, bolHasOrderCart, bolHasRightSidePanel, bolHasBulkLocations, intBarcodeLength, intRushOrderDays, intShortNameLength, strShortNamePrefix, bolContracts1to1WithLocations, strContractExpirationDate, intPOServiceID, bolHideHumanReadable, bolUseSKURulesForOrdering, strSupplyPlanning, strS3BucketName, strS3BucketPrivateKey, strS3BucketRegion, bolShowSKUAssociatedLoop, strMessage, strModuleName, strPageName, strUserName})
            ' The operation has no return value, so slot 0 holds the first, and only, in/out
            ' value: the returned message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes the same values as CompanySettingsSave, but strMessage is ByVal here. Its value is
        ''' only sent; the returned message can only be read through EndCompanySettingsSave.
        ''' </summary>
        Public Function BeginCompanySettingsSave(ByVal strAccessCode As String, ByVal bolHasHelpIcon As Boolean, ByVal bolHasOrderCart As Boolean, ByVal bolHasRightSidePanel As Boolean, ByVal bolHasBulkLocations As Boolean, ByVal intBarcodeLength As System.Nullable(Of Integer), ByVal intRushOrderDays As System.Nullable(Of Integer), ByVal intShortNameLength As System.Nullable(Of Integer), ByVal strShortNamePrefix As String, ByVal bolContracts1to1WithLocations As Boolean, ByVal strContractExpirationDate As String, ByVal intPOServiceID As System.Nullable(Of Integer), ByVal bolHideHumanReadable As Boolean, ByVal bolUseSKURulesForOrdering As Boolean, ByVal strSupplyPlanning As String, ByVal strS3BucketName As String, ByVal strS3BucketPrivateKey As String, ByVal strS3BucketRegion As String, ByVal bolShowSKUAssociatedLoop As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument list must stay in step with the synchronous call's list. Adding or
            ' reordering a field in one place without the other would shift every later value.
            Return Me.BeginInvoke("CompanySettingsSave", New Object() {strAccessCode, bolHasHelpIcon, bolHasOrderCart, bolHasRightSidePanel, bolHasBulkLocations, intBarcodeLength, intRushOrderDays, intShortNameLength, strShortNamePrefix, bolContracts1to1WithLocations, strContractExpirationDate, intPOServiceID, bolHideHumanReadable, bolUseSKURulesForOrdering, strSupplyPlanning, strS3BucketName, strS3BucketPrivateKey, strS3BucketRegion, bolShowSKUAssociatedLoop, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once per BeginCompanySettingsSave result. If the save failed on the server
        ''' side, the exception surfaces here rather than in the Begin call.
        ''' </summary>
        Public Sub EndCompanySettingsSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The save has no return value, so the message sits in slot 0, just as in the
            ' synchronous form.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the wrapper element both use the operation name, so the name string
        ''' in Invoke must match this attribute exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateHotShuttleSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateHotShuttleSave(ByVal strAccessCode As String, ByVal strShuttle As String, ByVal strPartNumber As String, ByVal intQuantity As Integer, ByVal strDepartment As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' intQuantity is a non-nullable Integer, so it is always sent, and a quantity of 0
            ' goes over the wire as 0 rather than being left out. The strings may be Nothing.
            Dim results() As Object = Me.Invoke("AssociateHotShuttleSave", New Object() {strAccessCode, strShuttle, strPartNumber, intQuantity, strDepartment, strMessage, strModuleName, strPageName, strUsername})
            ' Only the returned message is read back. The caller learns the outcome solely through
            ' strMessage, or through an exception if the call faults.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async form of AssociateHotShuttleSave. It packs the nine request values in the same
        ''' order, followed by callback and state.
        ''' </summary>
        Public Function BeginAssociateHotShuttleSave(ByVal strAccessCode As String, ByVal strShuttle As String, ByVal strPartNumber As String, ByVal intQuantity As Integer, ByVal strDepartment As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssociateHotShuttleSave", New Object() {strAccessCode, strShuttle, strPartNumber, intQuantity, strDepartment, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call that BeginAssociateHotShuttleSave started. Passing an IAsyncResult from
        ''' a different operation's Begin call is not valid for EndInvoke.
        ''' </summary>
        Public Sub EndAssociateHotShuttleSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the message, because this operation has no return value.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes only the access code and a part number plus the usual message and audit strings.
        ''' The part number is the only business value in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateHotShuttleComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateHotShuttleComplete(ByVal strAccessCode As String, ByVal strPartNumber As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The six values go out in declaration order, including the incoming strMessage.
            Dim results() As Object = Me.Invoke("AssociateHotShuttleComplete", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername})
            ' The message the server returns replaces whatever the caller passed in.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking start of AssociateHotShuttleComplete. The message parameter is input only
        ''' here.
        ''' </summary>
        Public Function BeginAssociateHotShuttleComplete(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssociateHotShuttleComplete", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call completes, then copies the server's message into strMessage.
        ''' </summary>
        Public Sub EndAssociateHotShuttleComplete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 again, since the operation returns nothing else.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same parameter shape as AssociateHotShuttleComplete but a different operation name and
        ''' SOAP action. Only the name string decides which operation the server runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateHotShuttleRemovePartNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AssociateHotShuttleRemovePartNumber(ByVal strAccessCode As String, ByVal strPartNumber As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The arguments are positional; swapping strPartNumber and strMessage here would send
            ' each value under the wrong element name.
            Dim results() As Object = Me.Invoke("AssociateHotShuttleRemovePartNumber", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername})
            ' The message reply is the only output.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for AssociateHotShuttleRemovePartNumber, with callback and state appended
        ''' after the request values.
        ''' </summary>
        Public Function BeginAssociateHotShuttleRemovePartNumber(ByVal strAccessCode As String, ByVal strPartNumber As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AssociateHotShuttleRemovePartNumber", New Object() {strAccessCode, strPartNumber, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the removal call and rethrows any fault it produced.
        ''' </summary>
        Public Sub EndAssociateHotShuttleRemovePartNumber(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The row is identified by intID, which is declared Long, so values above the Integer
        ''' range are carried intact. dtLAST_MEMO_DATE is a non-nullable Date and is always
        ''' serialized; an unset Date goes out as its default value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ECrateUpdateBilling", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ECrateUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The thirteen values must stay in this exact order; the nine business values come
            ' before strMessage and the three audit strings.
            Dim results() As Object = Me.Invoke("ECrateUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername})
            ' A Sub with one in/out parameter, so the message is results(0).
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async start for ECrateUpdateBilling. Its parameter list matches the synchronous method
        ''' except that strMessage is ByVal.
        ''' </summary>
        Public Function BeginECrateUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ECrateUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the server message for a finished ECrateUpdateBilling call.
        ''' </summary>
        Public Sub EndECrateUpdateBilling(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 carries the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Identical in parameters to ECrateUpdateBilling. Only the operation name differs, so a
        ''' caller chooses between them solely by which method it calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/TiresUpdateBilling", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub TiresUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Same ordering rules as the ECrate call; the Date and Long values are serialized as
            ' their XML schema types.
            Dim results() As Object = Me.Invoke("TiresUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername})
            ' The message is the single output.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Async form of TiresUpdateBilling; the argument order mirrors the synchronous call.
        ''' </summary>
        Public Function BeginTiresUpdateBilling(ByVal strAccessCode As String, ByVal intID As Long, ByVal strDEALER_ACCT_NUMBER As String, ByVal strCURRENT_STATUS As String, ByVal dtLAST_MEMO_DATE As Date, ByVal strLAST_MEMO_STATUS As String, ByVal strINVOICE_NUMBER As String, ByVal strPALLET_DISPOSITION As String, ByVal strSYSTEM_TYPE As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("TiresUpdateBilling", New Object() {strAccessCode, intID, strDEALER_ACCT_NUMBER, strCURRENT_STATUS, dtLAST_MEMO_DATE, strLAST_MEMO_STATUS, strINVOICE_NUMBER, strPALLET_DISPOSITION, strSYSTEM_TYPE, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes TiresUpdateBilling and surfaces any fault.
        ''' </summary>
        Public Sub EndTiresUpdateBilling(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 holds the message.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns a DataTable together with two in/out values: a total record count and a message.
        ''' The start and end record numbers, filter text, sort column and direction are sent
        ''' exactly as given, with no checks made in the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MasterShipSchedule", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MasterShipSchedule(ByVal strAccessCode As String, ByVal strFromLocationIDs As String, ByVal strToLocationIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent in the request even though the caller's value is replaced
            ' by the reply.
            Dim results() As Object = Me.Invoke("MasterShipSchedule", New Object() {strAccessCode, strFromLocationIDs, strToLocationIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The table takes slot 0, so the count is slot 1 and the message is slot 2. With a
            ' reply of {table, 240, "OK"}, intTotalRecCount becomes 240 and strMessage becomes
            ' "OK". If slot 1 were Nothing, CType would give 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned last, after both ByRef outputs have been filled in.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start; intTotalRecCount and strMessage are plain input values here.
        ''' </summary>
        Public Function BeginMasterShipSchedule(ByVal strAccessCode As String, ByVal strFromLocationIDs As String, ByVal strToLocationIDs As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("MasterShipSchedule", New Object() {strAccessCode, strFromLocationIDs, strToLocationIDs, intStartRec, intEndRec, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the same three-slot reply as the synchronous form and uses the same indexes.
        ''' </summary>
        Public Function EndMasterShipSchedule(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the total count, because the table occupies slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returns the table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Paged, filtered and sorted fetch for one template. In the argument array lngTemplateID
        ''' comes after the two record bounds, which differs from MasterShipSchedule's ordering.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseListFetch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The position of each value follows this method's own parameter order, not the order
            ' used by other list fetches.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout: table, count, message. For example, {table, 12, ""} sets the count to
            ' 12 and the message to an empty string.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The table is returned after both ByRef values are set.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start for the expense list fetch.
        ''' </summary>
        Public Function BeginContractTemplateExpenseListFetch(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngTemplateID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateExpenseListFetch", New Object() {strAccessCode, intStartRec, intEndRec, lngTemplateID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the count and message back at slots 1 and 2 and returns the table.
        ''' </summary>
        Public Function EndContractTemplateExpenseListFetch(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The count is in slot 1 here as well, because the table takes slot 0.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Returns the fetched table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Looks up a single record by its 64-bit ID and returns it as a DataTable, together with a
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The six values are sent positionally.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' The return value takes slot 0, which pushes the message to slot 1.
            strMessage = CType(results(1),String)
            ' Returns the table from slot 0.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Async start for the detail lookup.
        ''' </summary>
        Public Function BeginContractTemplateExpenseDetail(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateExpenseDetail", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot indexes match the synchronous form: table at 0, message at 1.
        ''' </summary>
        Public Function EndContractTemplateExpenseDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The message is at index 1.
            strMessage = CType(results(1),String)
            ' Returns the detail table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean together with a message. Unlike the other calls, strUserName comes
        ''' before strMessage, and strModuleName and strPageName come last. dcPricingModelValue is a
        ''' Decimal, so the value is sent without floating-point rounding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ContractTemplateExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String) As Boolean
            ' Twenty-seven values in declaration order. Because of the unusual ordering, a change
            ' that copies another method's pattern could easily misplace strUserName.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName})
            ' With a Boolean in slot 0, the message is in slot 1. A reply of {False, "text"}
            ' returns False and sets strMessage to "text".
            strMessage = CType(results(1),String)
            ' CType on a Nothing slot would give False, so a missing result reads the same as a
            ' failed save.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Async start; it keeps the same strUserName-before-strMessage ordering as the synchronous
        ''' call.
        ''' </summary>
        Public Function BeginContractTemplateExpenseSave(ByVal strAccessCode As String, ByVal lngContractExpenseID As Long, ByVal lngTemplateID As Long, ByVal lngServiceID As Long, ByVal lngSKUID As Long, ByVal lngEAUQuantity As Long, ByVal lngContractPriceTimeID As Long, ByVal lngPricingModelID As Long, ByVal lngPurchaseOrderModelID As Long, ByVal lngLanePricingModelID As Long, ByVal dcPricingModelValue As Decimal, ByVal lngOriginLocationID As Long, ByVal lngDestinationLocationID As Long, ByVal strOriginCity As String, ByVal strDestinationCity As String, ByVal lngOriginStateID As Long, ByVal lngDestinationStateID As Long, ByVal strOriginZipCode As String, ByVal strDestinationZipCode As String, ByVal lngOriginCountryID As Long, ByVal lngDestinationCountryID As Long, ByVal lngLaneTypeID As Long, ByVal lngDaysInTransit As Long, ByVal strUserName As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ContractTemplateExpenseSave", New Object() {strAccessCode, lngContractExpenseID, lngTemplateID, lngServiceID, lngSKUID, lngEAUQuantity, lngContractPriceTimeID, lngPricingModelID, lngPurchaseOrderModelID, lngLanePricingModelID, dcPricingModelValue, lngOriginLocationID, lngDestinationLocationID, strOriginCity, strDestinationCity, lngOriginStateID, lngDestinationStateID, strOriginZipCode, strDestinationZipCode, lngOriginCountryID, lngDestinationCountryID, lngLaneTypeID, lngDaysInTransit, strUserName, strMessage, strModuleName, strPageName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the save and returns the same Boolean and message as the synchronous form.
        ''' </summary>
        Public Function EndContractTemplateExpenseSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 1 holds the message.
            strMessage = CType(results(1),String)
            ' Slot 0 holds the Boolean result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Deletes by the same 64-bit ID that ContractTemplateExpenseDetail accepts. Only the
        ''' message comes back to report the outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ContractTemplateExpenseDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ContractTemplateExpenseDelete(ByVal strAccessCode As String, ByVal lngContractPaidServiceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' The values are sent in declaration order, and the incoming strMessage goes out with
            ' them.
            Dim results() As Object = Me.Invoke("ContractTemplateExpenseDelete", New Object() {strAccessCode, lngContractPaidServiceID, strMessage, strModuleName, strPageName, strUserName})
            ' A Sub, so the message is back at slot 0.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
