' Client for a SOAP web service in which each remote operation appears three ways: a blocking
' method that calls Invoke, a Begin method that starts the same call through BeginInvoke, and an
' End method that collects the results through EndInvoke. Arguments travel as an object array
' whose order must match the declared parameter order of the blocking method, because the base
' class serializes them against that method's signature. Every operation sends strAccessCode plus
' module, page and user name strings, and returns a text message through strMessage. Operations
' that yield data also return a DataTable or DataSet. An End method must receive the IAsyncResult
' that its own Begin method returned.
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
        
        ''' <summary>
        ''' The action URI and the request and response namespaces must equal the ones the service
        ''' publishes. With Literal use and Wrapped style, the request body is one element named
        ''' after the operation, and its children are named after the parameters. Renaming a
        ''' parameter such as strFileExtenstion therefore changes the element the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub FlagWithImage(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Invoke finds this method's serialization metadata by the name passed in, so the
            ' string must equal the method name. strMessage is included because ByRef parameters
            ' are written into the request as well as read from the response. A SOAP fault from
            ' the service surfaces here as a SoapException, not through strMessage.
            Dim results() As Object = Me.Invoke("FlagWithImage", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' For a Sub, the results array holds only the ByRef values in declaration order, so
            ' index 0 is strMessage.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' BeginInvoke reuses the metadata of the attributed FlagWithImage method, which is why
        ''' this method needs no SOAP attribute of its own. strMessage is ByVal here because its
        ''' returned value is only available from EndFlagWithImage.
        ''' </summary>
        Public Function BeginFlagWithImage(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImage", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the call has not finished yet, EndInvoke waits for the response before the message is
        ''' read.
        ''' </summary>
        Public Sub EndFlagWithImage(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            ' Any exception raised during the asynchronous call is rethrown by EndInvoke at this
            ' point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Same shape as FlagWithImage, but lngSKUID and lngQuantity sit before lngLocationID, and
        ''' the object array below must place them at the same positions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImageWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub FlagWithImageWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Thirteen values go out, from strAccessCode at index 0 to strUsername at index 12. A
            ' parameter inserted in the signature but not at the same index here would shift every
            ' later value into the wrong element.
            Dim results() As Object = Me.Invoke("FlagWithImageWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' As in the other Subs, results(0) is the strMessage returned by the service.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The argument array repeats the order used in FlagWithImageWithNS, because BeginInvoke
        ''' serializes it against that method's signature.
        ''' </summary>
        Public Function BeginFlagWithImageWithNS(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImageWithNS", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads strMessage from results(0), the same slot the blocking FlagWithImageWithNS uses.
        ''' </summary>
        Public Sub EndFlagWithImageWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Sends up to five images, each paired with its own extension string, plus free text in
        ''' strNotes. Each image is a separate base64Binary element, and base64 grows data by a
        ''' third: a 300 KB image becomes about 400 KB of request text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImageWithComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub FlagWithImageWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Twenty values are sent, and the image and extension pairs alternate. Counting from
            ' 0, imgFlagImage3 sits at index 8 and strFileExtenstion3 at index 9.
            Dim results() As Object = Me.Invoke("FlagWithImageWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' results(0) holds strMessage, the only ByRef parameter.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The image parameters here carry no base64Binary attribute. Encoding still follows
        ''' FlagWithImageWithComment, because BeginInvoke looks up metadata by that operation name.
        ''' </summary>
        Public Function BeginFlagWithImageWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImageWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair only with an IAsyncResult from BeginFlagWithImageWithComment, since the result
        ''' layout is taken from that operation.
        ''' </summary>
        Public Sub EndFlagWithImageWithComment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Combines the SKU and quantity fields of FlagWithImageWithNS with the five images and
        ''' notes of FlagWithImageWithComment, for twenty-two values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagWithImageWithNSWithComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub FlagWithImageWithNSWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' The images start two slots later than in FlagWithImageWithComment because lngSKUID
            ' and lngQuantity come before lngLocationID. So imgFlagImage is at index 6, strNotes
            ' at 17 and strMessage at 18.
            Dim results() As Object = Me.Invoke("FlagWithImageWithNSWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername})
            ' strMessage is the only ByRef parameter, so it is results(0).
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The argument order must stay identical to FlagWithImageWithNSWithComment, whose
        ''' attributed signature drives the serialization.
        ''' </summary>
        Public Function BeginFlagWithImageWithNSWithComment(ByVal strAccessCode As String, ByVal lngFlagTypeID As Long, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngLocationID As Long, ByVal imgFlagImage() As Byte, ByVal strFileExtenstion As String, ByVal imgFlagImage2() As Byte, ByVal strFileExtenstion2 As String, ByVal imgFlagImage3() As Byte, ByVal strFileExtenstion3 As String, ByVal imgFlagImage4() As Byte, ByVal strFileExtenstion4 As String, ByVal imgFlagImage5() As Byte, ByVal strFileExtenstion5 As String, ByVal lngDeviceID As Long, ByVal strNotes As String, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagWithImageWithNSWithComment", New Object() {strAccessCode, lngFlagTypeID, strBarcode, lngSKUID, lngQuantity, lngLocationID, imgFlagImage, strFileExtenstion, imgFlagImage2, strFileExtenstion2, imgFlagImage3, strFileExtenstion3, imgFlagImage4, strFileExtenstion4, imgFlagImage5, strFileExtenstion5, lngDeviceID, strNotes, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Faults from the asynchronous call are rethrown by EndInvoke before strMessage is
        ''' assigned.
        ''' </summary>
        Public Sub EndFlagWithImageWithNSWithComment(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' FlagClear sends no flag type and no image, only the barcode, location and device.
        ''' lngLocationID and lngDeviceID go out as xs:long values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagClear", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub FlagClear(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' Eight values are sent, with strMessage at index 4, between lngDeviceID and
            ' strModuleName.
            Dim results() As Object = Me.Invoke("FlagClear", New Object() {strAccessCode, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' results(0) is strMessage as returned by the service.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is passed by value here, and its returned value is read only in EndFlagClear.
        ''' </summary>
        Public Function BeginFlagClear(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagClear", New Object() {strAccessCode, strBarcode, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Expects the IAsyncResult from BeginFlagClear.
        ''' </summary>
        Public Sub EndFlagClear(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Unlike FlagClear, this variant also sends lngFlagTypeID, placed after lngSKUID and
        ''' lngQuantity. In the flagging calls the flag type is second instead, so argument lists
        ''' cannot be copied between the two families.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FlagClearWithNS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub FlagClearWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngFlagTypeID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String)
            ' lngFlagTypeID is at index 4 and strMessage at index 7 of the eleven values.
            Dim results() As Object = Me.Invoke("FlagClearWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngFlagTypeID, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername})
            ' results(0) is strMessage, as in every Sub here.
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' The order must match FlagClearWithNS exactly, including lngFlagTypeID after lngQuantity.
        ''' </summary>
        Public Function BeginFlagClearWithNS(ByVal strAccessCode As String, ByVal strBarcode As String, ByVal lngSKUID As Long, ByVal lngQuantity As Long, ByVal lngFlagTypeID As Long, ByVal lngLocationID As Long, ByVal lngDeviceID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUsername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("FlagClearWithNS", New Object() {strAccessCode, strBarcode, lngSKUID, lngQuantity, lngFlagTypeID, lngLocationID, lngDeviceID, strMessage, strModuleName, strPageName, strUsername}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads strMessage from results(0), as the blocking form does.
        ''' </summary>
        Public Sub EndFlagClearWithNS(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Returns one page of rows. intStartRec and intEndRec bound the page, the filter and sort
        ''' strings are passed through unchanged, and intTotalRecCount comes back so a pager can be
        ''' sized. With two ByRef parameters, the results array has three entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIGridView", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RTIGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByRef intTotalRecCount As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' intTotalRecCount is sent with whatever value the caller holds, since ByRef
            ' parameters travel in the request too.
            Dim results() As Object = Me.Invoke("RTIGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName})
            ' For a Function, results(0) is the return value and the ByRef values follow in
            ' declaration order: intTotalRecCount at 1, then strMessage at 2. Swapping those two
            ' parameters in the signature would swap these indices.
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            ' DataTable implements IXmlSerializable, so its schema and rows are read from the
            ' response element into a new table.
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intTotalRecCount and strMessage are input-only here; their returned values are read in
        ''' EndRTIGridView.
        ''' </summary>
        Public Function BeginRTIGridView(ByVal strAccessCode As String, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal intStatusFilterID As Integer, ByVal filterDynamic As String, ByVal sortcolumn As String, ByVal sortdir As String, ByVal intTotalRecCount As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIGridView", New Object() {strAccessCode, intStartRec, intEndRec, intStatusFilterID, filterDynamic, sortcolumn, sortdir, intTotalRecCount, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same layout as RTIGridView: the table at index 0, the total count at 1 and the
        ''' message at 2.
        ''' </summary>
        Public Function EndRTIGridView(ByVal asyncResult As System.IAsyncResult, ByRef intTotalRecCount As Integer, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            intTotalRecCount = CType(results(1),Integer)
            strMessage = CType(results(2),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet for one record id. With one ByRef parameter, the results array has two
        ''' entries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RTIDetail(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' strMessage is sent at index 2, after lngRTIID.
            Dim results() As Object = Me.Invoke("RTIDetail", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName})
            ' The return value takes index 0, so the message moves to index 1, unlike the Subs
            ' where it is index 0.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Argument order must match RTIDetail.
        ''' </summary>
        Public Function BeginRTIDetail(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIDetail", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same indices as RTIDetail: DataSet at 0, message at 1.
        ''' </summary>
        Public Function EndRTIDetail(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes the location as an Integer, sent as xs:int, whereas the flag calls send
        ''' lngLocationID as xs:long. A location id above 2,147,483,647 fits those calls but cannot
        ''' be passed here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRTIAnchors", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetRTIAnchors(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataTable
            ' Six values are sent, with strMessage at index 2.
            Dim results() As Object = Me.Invoke("GetRTIAnchors", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName})
            ' The DataTable return value holds index 0, so strMessage is index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' intLocationID keeps the Integer type of GetRTIAnchors, so the element type stays the
        ''' same on the asynchronous path.
        ''' </summary>
        Public Function BeginGetRTIAnchors(ByVal strAccessCode As String, ByVal intLocationID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetRTIAnchors", New Object() {strAccessCode, intLocationID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the table and the message from the same slots as GetRTIAnchors.
        ''' </summary>
        Public Function EndGetRTIAnchors(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataTable
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        ''' <summary>
        ''' Sends the record's text fields and an Integer fabricator id under one record id. Only a
        ''' message comes back, so results(0) is strMessage.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTISave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RTISave(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strHumanReadable As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal strActive As String, ByVal strPassive As String, ByVal intFabricatorID As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' Twelve values are sent, with intFabricatorID at index 7 just before strMessage.
            Dim results() As Object = Me.Invoke("RTISave", New Object() {strAccessCode, lngRTIID, strHumanReadable, strRelatedItem, strReference, strActive, strPassive, intFabricatorID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Argument order must match RTISave for BeginInvoke to serialize correctly.
        ''' </summary>
        Public Function BeginRTISave(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strHumanReadable As String, ByVal strRelatedItem As String, ByVal strReference As String, ByVal strActive As String, ByVal strPassive As String, ByVal intFabricatorID As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTISave", New Object() {strAccessCode, lngRTIID, strHumanReadable, strRelatedItem, strReference, strActive, strPassive, intFabricatorID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads strMessage from results(0), as the blocking RTISave does.
        ''' </summary>
        Public Sub EndRTISave(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' Takes only the record id besides the common strings, and returns nothing but the
        ''' message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTIDelete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub RTIDelete(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String)
            ' lngRTIID is at index 1 and strMessage at index 2.
            Dim results() As Object = Me.Invoke("RTIDelete", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName})
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' strMessage is passed by value here, and its returned value comes from EndRTIDelete.
        ''' </summary>
        Public Function BeginRTIDelete(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTIDelete", New Object() {strAccessCode, lngRTIID, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Faults raised during the asynchronous delete are rethrown by EndInvoke here.
        ''' </summary>
        Public Sub EndRTIDelete(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(0),String)
        End Sub
        
        ''' <summary>
        ''' dtStartDate and dtEndDate are sent as xs:dateTime values. How XmlSerializer writes their
        ''' time-zone offset depends on each Date's Kind, so the range the service sees can shift
        ''' with it. intStartRec and intEndRec bound a page as in RTIGridView, but no total count is
        ''' returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTITransactions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:= _
         "http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function RTITransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal intFirstTIme As Integer, ByRef strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String) As System.Data.DataSet
            ' Twelve values are sent, with intFirstTIme at index 7 and strMessage at index 8.
            Dim results() As Object = Me.Invoke("RTITransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, strFilterDynamic, intFirstTIme, strMessage, strModuleName, strPageName, strUserName})
            ' The DataSet holds index 0, so strMessage is at index 1.
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Date arguments are serialized the same way as in the blocking RTITransactions, since
        ''' both paths share its metadata.
        ''' </summary>
        Public Function BeginRTITransactions(ByVal strAccessCode As String, ByVal lngRTIID As Long, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal intStartRec As Integer, ByVal intEndRec As Integer, ByVal strFilterDynamic As String, ByVal intFirstTIme As Integer, ByVal strMessage As String, ByVal strModuleName As String, ByVal strPageName As String, ByVal strUserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RTITransactions", New Object() {strAccessCode, lngRTIID, dtStartDate, dtEndDate, intStartRec, intEndRec, strFilterDynamic, intFirstTIme, strMessage, strModuleName, strPageName, strUserName}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Reads the DataSet from index 0 and the message from index 1, matching RTITransactions.
        ''' </summary>
        Public Function EndRTITransactions(ByVal asyncResult As System.IAsyncResult, ByRef strMessage As String) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            strMessage = CType(results(1),String)
            Return CType(results(0),System.Data.DataSet)
        End Function
    End Class
    
End Namespace
