' Wraps a set of remote SOAP operations as client calls for companies, flag types, location
' categories and received locations, each reached through the base proxy's Invoke, BeginInvoke and
' EndInvoke. Every operation is sent by name with its arguments packed into an object array in the
' exact order of the method signature, and ByRef values are sent as inputs too. The reply comes
' back as an object array holding the return value first, if there is one, then each ByRef value
' in signature order. The Begin and End pairs split that round trip so the caller can run other
' work between them, and each End must receive the IAsyncResult its matching Begin returned.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DRASADEX_DEV
    
    Partial Public Class ReusablesWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the ReceiveLocations operation without blocking; the eight business arguments go
        ''' into the array in signature order, and callback and asyncState are passed on to
        ''' BeginInvoke rather than serialized.
        ''' </summary>
        Public Function BeginReceiveLocations(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngFromLocationID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' strMessage rides along as an input value here even though the reply also hands a
            ' message back through EndReceiveLocations.
            Return Me.BeginInvoke("ReceiveLocations", New Object() {strAccessCode, strBarcode, lngFromLocationID, lngLocationID, lngDeviceID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a ReceiveLocations call started by BeginReceiveLocations; it blocks until the
        ''' reply arrives, and any fault raised during the call surfaces from EndInvoke here.
        ''' </summary>
        Public Sub EndReceiveLocations(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' The reply array for this operation carries no return value, so its single slot is
            ' the returned message.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Only results(0) is read, so the message is the one piece of data this operation
            ' hands back.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Fetches one page of company rows for a grid by blocking on the remote call; the start
        ''' and end record numbers, status filter, filter text, sort column, sort direction and
        ''' category all go to the service unchanged, and it returns the rows plus the total record
        ''' count and a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount and strMessage are sent with whatever values the caller holds,
            ' because ByRef parameters are serialized as inputs as well as read back afterward.
            Dim results() As Object = Me.Invoke("CompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' Reply layout is table, count, message: for example a reply of {table, 250, ""} sets
            ' intTotalRecCount to 250 and strMessage to an empty string before the table is
            ' returned.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' The DataTable in slot 0 is returned last, after both ByRef values have been
            ' assigned, so the caller sees the count and message even when it ignores the table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CompanyGridView without waiting; the count and message are taken ByVal here
        ''' because nothing can be written back until EndCompanyGridView runs.
        ''' </summary>
        Public Function BeginCompanyGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal strCategory As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must match the synchronous CompanyGridView exactly, since the
            ' service matches values by position in this array.
            Return Me.BeginInvoke("CompanyGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, strCategory, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a CompanyGridView call begun by BeginCompanyGridView and unpacks the same
        ''' three-slot reply as the synchronous version.
        ''' </summary>
        Public Function EndCompanyGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            ' EndInvoke blocks if the reply has not yet arrived, and rethrows any error from the
            ' remote call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' Slot 0 holds the page of rows; slots 1 and 2 were already copied into
            ' intTotalRecCount and strMessage.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads one company by its ID and returns its data as a DataSet, which can carry several
        ''' tables, unlike the DataTable returned by the grid and list calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyDetail(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Five values are sent: the access code, the company ID, the current message, the
            ' module name and the user name, in that order.
            Dim results() As Object = Me.Invoke("CompanyDetail", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            ' The returned message sits in slot 1, right after the DataSet in slot 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts CompanyDetail without blocking; strMessage is only an input at this point.
        ''' </summary>
        Public Function BeginCompanyDetail(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyDetail", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a CompanyDetail call and writes the returned message into strMessage before
        ''' returning the DataSet.
        ''' </summary>
        Public Function EndCompanyDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Creates or updates a company with its name, codes, address, state, country, coordinates
        ''' and category; when isCreateLocation is set, a location category ID goes along too. The
        ''' company ID, location ID and message are written back to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CompanySave(ByVal strAccessCode As String, ByRef lngCompanyID As Long, ByVal strCompanyName As String, ByVal strCompanyShortName As String, ByVal strCompanyCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strCategory As String, ByVal isCreateLocation As Boolean, ByVal lngLocationCategoryID As Long, ByRef lngLocationID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String)
            ' All twenty parameters are sent in signature order, including the ByRef lngCompanyID,
            ' lngLocationID and strMessage, so the service receives their current values as
            ' inputs.
            Dim results() As Object = Me.Invoke("CompanySave", New Object() {strAccessCode, lngCompanyID, strCompanyName, strCompanyShortName, strCompanyCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strXCoordinate, strYCoordinate, strCategory, isCreateLocation, lngLocationCategoryID, lngLocationID, strMessage, strModuleName, strUsername})
            ' The operation has no return value, so the reply starts directly with the ByRef
            ' values: slot 0 is the company ID.
            lngCompanyID = CType(results(0),Long)
            ' Slot 1 is the location ID; the caller's variable is overwritten with whatever the
            ' service sends, whether or not a location was requested.
            lngLocationID = CType(results(1),Long)
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' Starts CompanySave without blocking; the three values that the synchronous version
        ''' writes back are passed ByVal here and are returned through EndCompanySave.
        ''' </summary>
        Public Function BeginCompanySave(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strCompanyName As String, ByVal strCompanyShortName As String, ByVal strCompanyCode As String, ByVal strAddressLine1 As String, ByVal strAddressLine2 As String, ByVal strCity As String, ByVal lngStateID As Long, ByVal strZipCode As String, ByVal lngCountryID As Long, ByVal strXCoordinate As String, ByVal strYCoordinate As String, ByVal strCategory As String, ByVal isCreateLocation As Boolean, ByVal lngLocationCategoryID As Long, ByVal lngLocationID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanySave", New Object() {strAccessCode, lngCompanyID, strCompanyName, strCompanyShortName, strCompanyCode, strAddressLine1, strAddressLine2, strCity, lngStateID, strZipCode, lngCountryID, strXCoordinate, strYCoordinate, strCategory, isCreateLocation, lngLocationCategoryID, lngLocationID, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a CompanySave call and assigns the three reply slots, in order, to company ID,
        ''' location ID and message.
        ''' </summary>
        Public Sub EndCompanySave(ByVal asyncResult As System.IAsyncResult, ByRef lngCompanyID As Long, ByRef lngLocationID As Long, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            lngCompanyID = CType(results(0),Long)
            lngLocationID = CType(results(1),Long)
            strMessage = CType(results(2),String)
        End Sub
        
        ''' <summary>
        ''' Asks the service to delete the company with the given ID; the only result is the message
        ''' written back to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CompanyDelete(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String)
            ' The reply from a delete holds no return value, so its first slot is the message.
            Dim results() As Object = Me.Invoke("CompanyDelete", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts CompanyDelete without blocking; pair it with EndCompanyDelete using the returned
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginCompanyDelete(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyDelete", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a CompanyDelete call; the only output is the message read from slot 0.
        ''' </summary>
        Public Sub EndCompanyDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Lists the locations linked to one company as a DataTable, plus a message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyLocationsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyLocationsList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The company ID is the second element of the array because the service reads values
            ' by position, right after the access code.
            Dim results() As Object = Me.Invoke("CompanyLocationsList", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CompanyLocationsList without blocking, with the same argument order as the
        ''' synchronous call.
        ''' </summary>
        Public Function BeginCompanyLocationsList(ByVal strAccessCode As String, ByVal lngCompanyID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyLocationsList", New Object() {strAccessCode, lngCompanyID, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a CompanyLocationsList call; the table is in slot 0 and the message in slot 1.
        ''' </summary>
        Public Function EndCompanyLocationsList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a company list that takes no ID, filter or paging arguments, only the access
        ''' code, message, module name and user name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CompanyListNonSystem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompanyListNonSystem(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUsername As String) As System.Data.DataTable
            ' Four values make up the request; it is the shortest argument list among the company
            ' operations.
            Dim results() As Object = Me.Invoke("CompanyListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts CompanyListNonSystem without blocking.
        ''' </summary>
        Public Function BeginCompanyListNonSystem(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CompanyListNonSystem", New Object() {strAccessCode, strMessage, strModuleName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a CompanyListNonSystem call and unpacks the table and message in the same
        ''' layout as the synchronous version.
        ''' </summary>
        Public Function EndCompanyListNonSystem(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one page of flag type rows for a grid; it matches CompanyGridView except that
        ''' there is no category argument, so every later value shifts one place earlier in the
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FlagTypeGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Twelve values are sent here, against thirteen for the company grid; reordering them
            ' would make the service read the wrong value in each slot.
            Dim results() As Object = Me.Invoke("FlagTypeGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts FlagTypeGridView without blocking; the count and message are input-only until
        ''' EndFlagTypeGridView reads the reply.
        ''' </summary>
        Public Function BeginFlagTypeGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a FlagTypeGridView call: slot 1 becomes intTotalRecCount, slot 2 becomes
        ''' strMessage and slot 0 is returned as the table.
        ''' </summary>
        Public Function EndFlagTypeGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads one flag type by its integer ID; unlike the company calls, it also sends a page
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FlagTypeDetail(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The ID here is an Integer, where company and location category IDs are Long, so
            ' callers must stay within the Integer range.
            Dim results() As Object = Me.Invoke("FlagTypeDetail", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts FlagTypeDetail without blocking.
        ''' </summary>
        Public Function BeginFlagTypeDetail(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeDetail", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a FlagTypeDetail call; the message comes from slot 1 after the table in slot
        ''' 0.
        ''' </summary>
        Public Function EndFlagTypeDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a flag type's name and availability flag under the given ID; unlike CompanySave,
        ''' the ID is ByVal, so no new ID comes back to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeSave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagTypeSave(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strFlagType As String, ByVal bolIsAvailable As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' bolIsAvailable is sent as a Boolean in the fourth position, after the ID and the
            ' flag type name.
            Dim results() As Object = Me.Invoke("FlagTypeSave", New Object() {strAccessCode, intFlagTypeID, strFlagType, bolIsAvailable, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts FlagTypeSave without blocking, with arguments in the same order as the
        ''' synchronous call.
        ''' </summary>
        Public Function BeginFlagTypeSave(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strFlagType As String, ByVal bolIsAvailable As Boolean, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeSave", New Object() {strAccessCode, intFlagTypeID, strFlagType, bolIsAvailable, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a FlagTypeSave call; the message in slot 0 is the only value in the reply.
        ''' </summary>
        Public Sub EndFlagTypeSave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Deletes the flag type with the given ID; the outcome comes back only through strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagTypeDelete(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' With no return value, the reply's first and only slot read here is the message.
            Dim results() As Object = Me.Invoke("FlagTypeDelete", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts FlagTypeDelete without blocking.
        ''' </summary>
        Public Function BeginFlagTypeDelete(ByVal strAccessCode As String, ByVal intFlagTypeID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeDelete", New Object() {strAccessCode, intFlagTypeID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a FlagTypeDelete call and copies the reply's single value into strMessage.
        ''' </summary>
        Public Sub EndFlagTypeDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns all flag types as a single table, with no paging or filter arguments, unlike
        ''' FlagTypeGridView.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FlagTypeList(ByVal strAccessCode As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The table arrives in slot 0 and the message in slot 1, the same layout as the other
            ' list calls.
            Dim results() As Object = Me.Invoke("FlagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts FlagTypeList without blocking.
        ''' </summary>
        Public Function BeginFlagTypeList(ByVal strAccessCode As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagTypeList", New Object() {strAccessCode, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a FlagTypeList call and returns its table after setting strMessage.
        ''' </summary>
        Public Function EndFlagTypeList(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Fetches one page of location category rows; the argument list and the three-slot reply
        ''' match FlagTypeGridView, so the same index layout applies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Paging and sorting values are passed through unchanged in positions two through
            ' seven; all checking of them is left to the service.
            Dim results() As Object = Me.Invoke("LocationCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LocationCategoryGridView without blocking; the count and message are passed ByVal
        ''' as inputs only.
        ''' </summary>
        Public Function BeginLocationCategoryGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategoryGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a LocationCategoryGridView call, reading the count from slot 1 and the message
        ''' from slot 2.
        ''' </summary>
        Public Function EndLocationCategoryGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Loads one location category by its Long ID and returns it as a DataTable along with a
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategoryDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationCategoryDetail(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String) As System.Data.DataTable
            ' The page name is sent between the module name and the user name, matching the order
            ' used by the flag type calls.
            Dim results() As Object = Me.Invoke("LocationCategoryDetail", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts LocationCategoryDetail without blocking.
        ''' </summary>
        Public Function BeginLocationCategoryDetail(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationCategoryDetail", New Object() {strAccessCode, lngLocationCategoryID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a LocationCategoryDetail call; the table is in slot 0 and the message in slot
        ''' 1.
        ''' </summary>
        Public Function EndLocationCategoryDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Saves a location category's name under the given ID; bolCheckUniqueNames is passed to
        ''' the service as is, and only the message is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationCategorySave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LocationCategorySave(ByVal strAccessCode As String, ByVal lngLocationCategoryID As Long, ByVal strLocationCategory As String, ByVal bolCheckUniqueNames As Boolean, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The ID is ByVal, so a service-assigned ID for a new category is not handed back;
            ' only the message is.
            Dim results() As Object = Me.Invoke("LocationCategorySave", New Object() {strAccessCode, lngLocationCategoryID, strLocationCategory, bolCheckUniqueNames, strMessage, strModuleName, strPageName, strUsername})
            ' This operation has no return value, so slot 0 is the message.
            strMessage = CType(results(0),String)
        End Sub
        
    End Class
    
End Namespace
