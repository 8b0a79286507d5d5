' Wraps a remote SOAP service as typed Visual Basic calls that return DataTables of lookup or
' summary rows, Booleans for account operations, or a string through a ByRef argument. Each remote
' operation has three forms: a blocking call that hands an argument array to the base class's
' Invoke, and a Begin/End pair that starts the same request with BeginInvoke and later collects
' the reply with EndInvoke. Every form packs its arguments into an object array in declared order
' and reads the reply array by position: slot 0 holds the return value and slot 1 the new value of
' the ByRef argument, except in the one Sub, where slot 0 holds the ByRef value. A Begin call
' yields no data until its IAsyncResult is passed to the End method of the same operation.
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
        ''' Document-literal, wrapped binding: the attribute supplies the SOAP action and wraps the
        ''' request and response under the operation name. The string given to Invoke must stay
        ''' equal to this method's name so the base class can find this metadata. The audit model
        ''' travels both ways: it is sent with the ID and then replaced by what the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SKUSubCategoryDimensions_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SKUSubCategoryDimensions_WithLog(ByVal lngSKUSubCategoryID As Long, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' The array order must match the declared parameter order, because each element is
            ' serialized as the parameter at the same position.
            Dim results() As Object = Me.Invoke("SKUSubCategoryDimensions_WithLog", New Object() {lngSKUSubCategoryID, objSystemAuditModel})
            ' Slot 1 holds the audit model from the reply. Assigning it to the ByRef argument
            ' gives the caller the service's object in place of the one it sent. If the slot is
            ' Nothing, CType passes Nothing through and the caller's variable becomes Nothing.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the reply is ready, and
        ''' asyncState comes back through the IAsyncResult. The audit model is ByVal here because
        ''' its returned copy is only available from EndSKUSubCategoryDimensions_WithLog.
        ''' </summary>
        Public Function BeginSKUSubCategoryDimensions_WithLog(ByVal lngSKUSubCategoryID As Long, ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SKUSubCategoryDimensions_WithLog", New Object() {lngSKUSubCategoryID, objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the matching Begin call. EndInvoke waits for the request to
        ''' finish if it has not, and raises any error the call produced. It then unpacks the same
        ''' two slots as the blocking form.
        ''' </summary>
        Public Function EndSKUSubCategoryDimensions_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The date range, row limit, module name and user name are forwarded unchanged with no
        ''' client-side checks. strMessage goes both ways: whatever the caller holds is sent in the
        ''' request and then overwritten from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCyclesSummaryData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCyclesSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is at index 4 here, matching its fifth place in the signature. Reordering
            ' either the array or the signature alone would send values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("GetCyclesSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, strMessage, strModuleName, strUserName})
            ' The reply array holds only the return value and the ByRef values. strMessage is
            ' therefore read from slot 1 even though it sat at index 4 in the request array.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' strMessage is ByVal in the Begin form because any reply text only becomes available when
        ''' EndGetCyclesSummaryData runs.
        ''' </summary>
        Public Function BeginGetCyclesSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCyclesSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this with the IAsyncResult from BeginGetCyclesSummaryData. The text returned by the
        ''' service reaches the caller here, not at Begin time.
        ''' </summary>
        Public Function EndGetCyclesSummaryData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Like the cycles summary, but it also sends a SKU ID and a location ID. This makes nine
        ''' request elements, with strMessage at index 6.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LostAndFoundTimeSeries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LostAndFoundTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' skuID and locationID sit between the date range and strMessage. Their array
            ' positions 4 and 5 must follow the signature, or the service would receive them as
            ' each other's values.
            Dim results() As Object = Me.Invoke("LostAndFoundTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName})
            ' Slot 1 is the returned strMessage, however many inputs precede it in the request.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same nine request elements as the blocking call, followed by the callback and state that
        ''' BeginInvoke itself consumes. Those two are not sent to the service.
        ''' </summary>
        Public Function BeginLostAndFoundTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LostAndFoundTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the same slots as LostAndFoundTimeSeries. A caller that needs the message must
        ''' keep a variable to pass ByRef here.
        ''' </summary>
        Public Function EndLostAndFoundTimeSeries(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Has the same parameter list and reply layout as LostAndFoundTimeSeries; only the
        ''' operation name and SOAP action differ. Changing one of these two methods does not change
        ''' the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleTimeSeries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CycleTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Nine elements in declared order, with strMessage at index 6, the same as the
            ' lost-and-found call.
            Dim results() As Object = Me.Invoke("CycleTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName})
            ' Slot 1 carries the service's strMessage back into the caller's variable. Slot 0
            ' carries the table.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of CycleTimeSeries. The strMessage sent is the caller's value at the
        ''' moment of this call.
        ''' </summary>
        Public Function BeginCycleTimeSeries(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal skuID As Integer, ByVal locationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CycleTimeSeries", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, skuID, locationID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a CycleTimeSeries request. Passing an IAsyncResult from a different operation's
        ''' Begin call would unpack that operation's reply under these casts.
        ''' </summary>
        Public Function EndCycleTimeSeries(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds a single RTIID filter after the date range, making eight request elements with
        ''' strMessage at index 5.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRTISummaryData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRTISummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal RTIID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' RTIID is at index 4. Because the parameter itself starts with a capital letter, any
            ' rename must keep the element name the service expects.
            Dim results() As Object = Me.Invoke("GetRTISummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, RTIID, strMessage, strModuleName, strUserName})
            ' The reply layout is unchanged: slot 0 is the table and slot 1 the message.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form with the same eight request elements. Its callback and state are handled
        ''' locally by BeginInvoke.
        ''' </summary>
        Public Function BeginGetRTISummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal RTIID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRTISummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, RTIID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetRTISummaryData and writes the returned message into the caller's ByRef
        ''' variable.
        ''' </summary>
        Public Function EndGetRTISummaryData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The widest request here, with ten elements: access code, row limit, two dates, SKU,
        ''' location and company IDs, then the message, module and user names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSKUSummaryData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSKUSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal CompanyID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' CompanyID is at index 6 and strMessage at index 7. Each value is matched by position
            ' to the signature, so adding a filter means editing the array, the signature and both
            ' async forms together.
            Dim results() As Object = Me.Invoke("GetSKUSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, SKUID, LocationID, CompanyID, strMessage, strModuleName, strUserName})
            ' Even with ten inputs, the message still comes back in slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Mirrors the ten-element request of GetSKUSummaryData, with strMessage sent ByVal.
        ''' </summary>
        Public Function BeginGetSKUSummaryData(ByVal strAccessCode As String, ByVal intTopValue As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal SKUID As Integer, ByVal LocationID As Integer, ByVal CompanyID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSKUSummaryData", New Object() {strAccessCode, intTopValue, dtStartDate, dtEndDate, SKUID, LocationID, CompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the SKU summary table and sets strMessage from the finished request.
        ''' </summary>
        Public Function EndGetSKUSummaryData(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The smallest request among the message-returning calls: four elements, with strMessage
        ''' at index 1 directly after the access code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetModules", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetModules(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is at index 1 in both the request and the reply. The match is a
            ' coincidence of this signature, not a rule shared by the other calls.
            Dim results() As Object = Me.Invoke("GetModules", New Object() {strAccessCode, strMessage, strModuleName, strUserName})
            ' The message the service returns replaces the value the caller sent.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of GetModules. It sends the caller's current strMessage along with the other
        ''' three values.
        ''' </summary>
        Public Function BeginGetModules(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetModules", New Object() {strAccessCode, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a GetModules request. Table and message are read from slots 0 and 1.
        ''' </summary>
        Public Function EndGetModules(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Adds strPageName between the module and user names. This five-element shape is shared by
        ''' the device category, country, location category and state lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoopTypesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoopTypesList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Five elements in declared order, with strMessage at index 1 and strPageName at index
            ' 3.
            Dim results() As Object = Me.Invoke("LoopTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Slot 1 is the returned message and is written back through the ByRef argument.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking LoopTypesList, using the same five request elements.
        ''' </summary>
        Public Function BeginLoopTypesList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoopTypesList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes LoopTypesList and delivers both the table and the message.
        ''' </summary>
        Public Function EndLoopTypesList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a Boolean instead of a table. Email, user name and password are sent as plain
        ''' string elements of the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterUser(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUsername As String, ByVal strPassword As String, ByRef strMessage As String, ByVal strModuleName As String) As Boolean
            ' Six elements, with strMessage at index 4 after the credential fields and before the
            ' module name.
            Dim results() As Object = Me.Invoke("RegisterUser", New Object() {strAccessCode, strEmail, strUsername, strPassword, strMessage, strModuleName})
            strMessage = CType(results(1),String)
            ' Slot 0 is converted with CType to Boolean, so a Nothing in that slot would yield
            ' False rather than an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts RegisterUser asynchronously. The same six values are sent, with strMessage passed
        ''' ByVal.
        ''' </summary>
        Public Function BeginRegisterUser(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strUsername As String, ByVal strPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegisterUser", New Object() {strAccessCode, strEmail, strUsername, strPassword, strMessage, strModuleName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gives back the Boolean and the message from a finished RegisterUser request.
        ''' </summary>
        Public Function EndRegisterUser(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Sends an email, a new password string and the usual module and user names, and returns a
        ''' Boolean with a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSecurityDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSecurityDetails(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strNewPassword As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As Boolean
            ' strMessage is at index 3 here, after strNewPassword. The reply still puts it at slot
            ' 1.
            Dim results() As Object = Me.Invoke("GetSecurityDetails", New Object() {strAccessCode, strEmail, strNewPassword, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            ' The Boolean follows the same CType rule as RegisterUser, so Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of GetSecurityDetails with the same six request elements.
        ''' </summary>
        Public Function BeginGetSecurityDetails(ByVal strAccessCode As String, ByVal strEmail As String, ByVal strNewPassword As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetSecurityDetails", New Object() {strAccessCode, strEmail, strNewPassword, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the outcome and message of a GetSecurityDetails request started earlier.
        ''' </summary>
        Public Function EndGetSecurityDetails(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A Sub, so the reply has no return value. The caller's current strConnectionString is
        ''' sent in the request and then replaced by the service's value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDBConnection", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GetDBConnection(ByVal strAccessCode As String, ByRef strConnectionString As String)
            ' Two request elements: the access code and the ByRef string's incoming value.
            Dim results() As Object = Me.Invoke("GetDBConnection", New Object() {strAccessCode, strConnectionString})
            ' With no return value in the reply, the ByRef value moves up to slot 0. Reading slot
            ' 1 here, as the other methods do, would fall outside the array.
            strConnectionString = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The Begin form returns an IAsyncResult even though the operation itself returns nothing.
        ''' </summary>
        Public Function BeginGetDBConnection(ByVal strAccessCode As String, ByVal strConnectionString As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDBConnection", New Object() {strAccessCode, strConnectionString}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The string is only available after this call. The same slot-0 rule as the blocking form
        ''' applies.
        ''' </summary>
        Public Sub EndGetDBConnection(ByVal asyncResult As System.IAsyncResult, ByRef strConnectionString As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strConnectionString = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same five-element request and reply shape as LoopTypesList; only the operation name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceCategories", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDeviceCategories(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strPageName is at index 3, between the module name and the user name.
            Dim results() As Object = Me.Invoke("GetDeviceCategories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message is read back from slot 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GetDeviceCategories.
        ''' </summary>
        Public Function BeginGetDeviceCategories(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetDeviceCategories", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetDeviceCategories with the table in slot 0 and the message in slot 1.
        ''' </summary>
        Public Function EndGetDeviceCategories(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same five-element shape as GetDeviceCategories. A separate variant,
        ''' GetCountries_WithLog, takes an audit model instead of these string inputs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCountries", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCountries(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Access code, message, module, page and user, in that order.
            Dim results() As Object = Me.Invoke("GetCountries", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' Writes the returned message into the caller's variable.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of GetCountries.
        ''' </summary>
        Public Function BeginGetCountries(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCountries", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a GetCountries request and unpacks slots 0 and 1.
        ''' </summary>
        Public Function EndGetCountries(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Takes only an audit model, sent and received by reference. Every other input of
        ''' GetCountries is absent from this request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCountries_WithLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCountries_WithLog(ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            ' A one-element request array holding the audit model.
            Dim results() As Object = Me.Invoke("GetCountries_WithLog", New Object() {objSystemAuditModel})
            ' Slot 1 replaces the caller's audit model with the service's returned copy.
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts GetCountries_WithLog. The model is ByVal because its returned copy arrives
        ''' through the End method.
        ''' </summary>
        Public Function BeginGetCountries_WithLog(ByVal objSystemAuditModel As SystemAuditModel, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCountries_WithLog", New Object() {objSystemAuditModel}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Delivers the countries table and the returned audit model from the finished request.
        ''' </summary>
        Public Function EndGetCountries_WithLog(ByVal asyncResult As System.IAsyncResult, ByRef objSystemAuditModel As SystemAuditModel) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            objSystemAuditModel = CType(results(1),SystemAuditModel)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Another five-element list request, with the same order and reply layout as
        ''' LoopTypesList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationCategoryList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Keep this order in step with the signature: access code, message, module, page,
            ' user.
            Dim results() As Object = Me.Invoke("LocationCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The message from slot 1 overwrites the value the caller sent.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of LocationCategoryList.
        ''' </summary>
        Public Function BeginLocationCategoryList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategoryList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a LocationCategoryList request.
        ''' </summary>
        Public Function EndLocationCategoryList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same five-element request and reply layout as the other list calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStates(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' strMessage is at index 1, as in the other five-element list requests.
            Dim results() As Object = Me.Invoke("GetStates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            ' The returned message is copied into the ByRef argument.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Begin form of GetStates. The callback and state stay local to BeginInvoke.
        ''' </summary>
        Public Function BeginGetStates(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetStates", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GetStates. Any failure during the request is raised here rather than at Begin.
        ''' </summary>
        Public Function EndGetStates(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
    End Class
    
End Namespace
