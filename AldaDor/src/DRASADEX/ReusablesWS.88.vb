' Acts as a SOAP client for a remote web service, turning each call into a document/literal
' request through the inherited SoapHttpClientProtocol. Each operation has up to three forms: a
' blocking method that calls Invoke, a Begin method that starts the same request with BeginInvoke
' and returns an IAsyncResult, and an End method that passes that IAsyncResult to EndInvoke and
' unpacks the reply. Arguments travel as an object array in the exact order of the blocking
' method's parameters. Replies come back as an object array whose first slot holds the return
' value, if any, followed by the ByRef values in declaration order. The paged queries yield a
' DataTable, a record count and a message, while the flag operations yield only a message.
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
        
        ''' <summary>
        ''' Completes an asynchronous LocationLoops request by reading the reply array. Unlike the
        ''' other paged End methods in this class, it reads the message from slot 1 and the count
        ''' from slot 2, so the slot order must follow this operation's own out-parameter order
        ''' rather than the pattern used elsewhere.
        ''' </summary>
        Public Overloads Function EndLocationLoops(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String, ByRef intTotalRecCount As Integer) As System.Data.DataTable
            ' EndInvoke blocks until the reply arrives if the request is still running, and raises
            ' any SOAP fault or transport error here rather than at the Begin call. The
            ' asyncResult must come from a Begin call on this same proxy instance.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            ' CType of a missing (Nothing) slot to Integer yields 0, so a reply without a count
            ' reads as zero records rather than failing.
            intTotalRecCount = CType(results(2),Integer)
            ' Slot 0 is the operation's return value, so the table is cast last only for
            ' readability; the order of these three reads does not matter because each indexes a
            ' fixed slot.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Literal use with Wrapped style puts every parameter as a child element of a wrapper
        ''' element named after the operation, in the request namespace. The element names come from
        ''' the parameter names, so renaming a parameter changes the XML sent and must match the
        ''' server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Invoke looks up this method by the name string to find its SOAP attribute and
            ' parameter list, then maps the object array to it by position. The ByRef count and
            ' message are also sent as inputs, so whatever the caller holds in them is transmitted
            ' before being overwritten.
            Dim results() As Object = Me.Invoke("LocationOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            ' The reply array holds the DataTable in slot 0, then the ByRef values in declaration
            ' order: the count (declared before the message) in slot 1 and the message in slot 2.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Starts the same LocationOrders request without blocking. The count and message are ByVal
        ''' here because nothing can be written back when this returns; their values arrive through
        ''' EndLocationOrders. The callback, if given, runs when the reply is ready and should call
        ''' EndLocationOrders with the passed IAsyncResult.
        ''' </summary>
        Public Function BeginLocationOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name string passed to BeginInvoke selects the blocking LocationOrders method's
            ' metadata, so its attribute and parameter list govern this request too; renaming that
            ' method breaks this call as well.
            Return Me.BeginInvoke("LocationOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must mirror the blocking method's unpacking: count from slot 1, message from slot 2,
        ''' table from slot 0. For a reply with a table of 20 rows, a count of 150 and an empty
        ''' message, the caller receives 150 in intTotalRecCount, the empty message and the 20-row
        ''' table.
        ''' </summary>
        Public Overloads Function EndLocationOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Same document/literal wrapped binding as the other operations, with its own SOAP action
        ''' and wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LocationPurchaseOrders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LocationPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strUserName As String) As System.Data.DataTable
            ' The start and end record numbers, filter text and sort column and direction are
            ' passed through unchanged; this class does no range or value checking, so any
            ' validation happens on the server.
            Dim results() As Object = Me.Invoke("LocationPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName})
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of LocationPurchaseOrders; pair each call with
        ''' EndLocationPurchaseOrders on the same instance to obtain the table, count and message.
        ''' </summary>
        Public Function BeginLocationPurchaseOrders(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal lngLocationID As Long, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LocationPurchaseOrders", New Object() {strAccessCode, intStartRec, intEndRec, lngLocationID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Slot layout matches the blocking method: table in 0, count in 1, message in 2.
        ''' </summary>
        Public Overloads Function EndLocationPurchaseOrders(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' This operation adds a status filter, a preferred location and a page name to the paged
        ''' request, so its argument array is longer than the other paged queries'.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PurchaseOrderGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Thirteen values in declaration order. The status filter sits fourth and the
            ' preferred location eighth, just before the two ByRef values; moving any entry shifts
            ' every later value into the wrong element.
            Dim results() As Object = Me.Invoke("PurchaseOrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' The reply has three slots no matter how many inputs were sent, because only the
            ' return value and the two ByRef parameters come back.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' The extra callback and asyncState parameters follow the thirteen request values and are
        ''' not sent; asyncState is handed back unchanged on the IAsyncResult for the caller's own
        ''' use.
        ''' </summary>
        Public Function BeginPurchaseOrderGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal lngPreferredLocationID As Long, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PurchaseOrderGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, lngPreferredLocationID, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unpacks the grid reply in the same order as the blocking call, so the two paths give
        ''' identical results for the same response.
        ''' </summary>
        Public Overloads Function EndPurchaseOrderGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<summary>
        '''Blind Associate.  Doesn't care what type (0, 1) you are.
        '''All we are doing is determining if the individual on both sides is a 0 or a 1.
        '''If the individual is represented 
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Flag", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Flag(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' A Sub returns no value, so the reply array starts directly with the ByRef message in
            ' slot 0 rather than a return value.
            Dim results() As Object = Me.Invoke("Flag", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts a Flag request without blocking; the message goes in as an input only and the
        ''' server's reply message is read later by EndFlag.
        ''' </summary>
        Public Function BeginFlag(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Flag", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads only the message because that is all the Flag reply carries; call it exactly once
        ''' per BeginFlag result.
        ''' </summary>
        Public Sub EndFlag(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<summary>
        '''Blind Associate.  Doesn't care what type (0, 1) you are.
        '''All we are doing is determining if the individual on both sides is a 0 or a 1.
        '''If the individual is represented 
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Adds the SKU and quantity between the barcode and the location; the server matches
            ' values by element name within the wrapper, so each value must sit in the slot of its
            ' declared parameter.
            Dim results() As Object = Me.Invoke("FlagWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of FlagWithNS with the same eleven request values in the same order,
        ''' followed by the callback and state.
        ''' </summary>
        Public Function BeginFlagWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is again slot 0, since FlagWithNS has no return value.
        ''' </summary>
        Public Sub EndFlagWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<summary>
        '''Blind Associate.  Doesn't care what type (0, 1) you are.
        '''All we are doing is determining if the individual on both sides is a 0 or a 1.
        '''If the individual is represented 
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithImage(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The image array is sent as base64 text because of the XmlElement attribute on its
            ' parameter; the file extension that follows is a plain string paired with that image.
            Dim results() As Object = Me.Invoke("FlagWithImage", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The base64 attribute is not repeated on this parameter, yet the bytes are still encoded
        ''' the same way, because BeginInvoke takes its serialization metadata from the blocking
        ''' FlagWithImage method named in the string.
        ''' </summary>
        Public Function BeginFlagWithImage(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImage", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a FlagWithImage request and yields only the server's message.
        ''' </summary>
        Public Sub EndFlagWithImage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<summary>
        '''Blind Associate.  Doesn't care what type (0, 1) you are.
        '''All we are doing is determining if the individual on both sides is a 0 or a 1.
        '''If the individual is represented 
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImageWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithImageWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Combines the SKU and quantity values with the single image and its extension; the
            ' image bytes sit seventh and the device eighth, so the order differs from
            ' FlagWithImage, where the image is fifth.
            Dim results() As Object = Me.Invoke("FlagWithImageWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Mirrors FlagWithImageWithNS for non-blocking use; the array order must match the
        ''' blocking declaration exactly, not this method's own parameter names.
        ''' </summary>
        Public Function BeginFlagWithImageWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImageWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndFlagWithImageWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<summary>
        '''Blind Associate.  Doesn't care what type (0, 1) you are.
        '''All we are doing is determining if the individual on both sides is a 0 or a 1.
        '''If the individual is represented 
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImageWithComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithImageWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Twenty values: five image and extension pairs in order 1 to 5, then the device, the
            ' notes text and the message. Each image uses the base64 attribute on the blocking
            ' method's parameter, and each extension must stay next to its own image.
            Dim results() As Object = Me.Invoke("FlagWithImageWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of FlagWithImageWithComment; the five byte arrays here are serialized
        ''' as base64 through the blocking method's metadata.
        ''' </summary>
        Public Function BeginFlagWithImageWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImageWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The only value read back is the message in slot 0, so any detail about the saved images
        ''' or notes must come through that string.
        ''' </summary>
        Public Sub EndFlagWithImageWithComment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<summary>
        '''Blind Associate.  Doesn't care what type (0, 1) you are.
        '''All we are doing is determining if the individual on both sides is a 0 or a 1.
        '''If the individual is represented 
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImageWithNSWithComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagWithImageWithNSWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Twenty-two values: the FlagWithImageWithComment set plus the SKU and quantity
            ' inserted after the barcode. A shift anywhere in this list moves every later image,
            ' extension and note into the wrong element.
            Dim results() As Object = Me.Invoke("FlagWithImageWithNSWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of FlagWithImageWithNSWithComment, taking the same twenty-two request
        ''' values before the callback and state.
        ''' </summary>
        Public Function BeginFlagWithImageWithNSWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImageWithNSWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndFlagWithImageWithNSWithComment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<summary>
        '''Blind unAssociate
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagClear", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagClear(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' FlagClear takes no flag type, so the barcode follows the access code directly; the
            ' reply again carries only the message in slot 0.
            Dim results() As Object = Me.Invoke("FlagClear", New Object() {strAccessCode, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Starts a FlagClear request; its result is available only through EndFlagClear.
        ''' </summary>
        Public Function BeginFlagClear(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagClear", New Object() {strAccessCode, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends FlagClear and copies the server's message into the caller's variable.
        ''' </summary>
        Public Sub EndFlagClear(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        '''<summary>
        '''Blind unAssociate
        '''</summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagClearWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub FlagClearWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngFlagTypeID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' In this operation the flag type comes after the SKU and quantity, not after the
            ' access code as in the Flag methods, so arrays copied from the Flag methods must be
            ' reordered.
            Dim results() As Object = Me.Invoke("FlagClearWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngFlagTypeID, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of FlagClearWithNS with the flag type in the same late position as the
        ''' blocking method.
        ''' </summary>
        Public Function BeginFlagClearWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngFlagTypeID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagClearWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngFlagTypeID, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        Public Sub EndFlagClearWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Ends FlagClearWithNS; any fault raised by the server surfaces from EndInvoke here,
            ' and the message is read from slot 0 only if the call succeeded.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
    End Class
    
End Namespace
