' SOAP client for a remote data service. Each of its three operations has a blocking method, a
' Begin method and a matching End method, all sending the request to the endpoint set in the
' constructor. One operation returns a string. The other two return the reply's XML as a raw
' XmlNode, with no typed deserialization, so callers must navigate the XML themselves.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml

Namespace brisatec
    
    ''' <summary>
    ''' The binding name and namespace tell the SOAP runtime which service description these methods
    ''' belong to. They must agree with the namespaces in the method attributes below.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DataWebServiceSoap", [Namespace]:="http://my.brisatec.com/")>  _
    Public Class DataWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            ' Sets the default endpoint address. Callers can assign a different Url before making
            ' a call.
            Me.Url = "http://my.brisatec.com/ibm/DataWebService.asmx"
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://my.brisatec.com/GetAddress", RequestNamespace:="http://my.brisatec.com/", ResponseNamespace:="http://my.brisatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAddress() As String
            ' New Object(-1) {} is an empty argument array, because GetAddress takes no
            ' parameters. results(0) holds the string reply.
            Dim results() As Object = Me.Invoke("GetAddress", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Function BeginGetAddress(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAddress", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetAddress(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The start and end dates are sent as raw strings with no parsing or formatting, so their
        ''' format has to match what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://my.brisatec.com/DataSearch", RequestNamespace:="http://my.brisatec.com/", ResponseNamespace:="http://my.brisatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DataSearch(ByVal strBus As String, ByVal strFilter As String, ByVal strStartDate As String, ByVal strEndDate As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("DataSearch", New Object() {strBus, strFilter, strStartDate, strEndDate})
            ' The reply element comes back as XML. CType to XmlNode only casts it and does not
            ' check its structure.
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Call EndDataSearch with the returned IAsyncResult to get the XML and to see any fault.
        ''' </summary>
        Public Function BeginDataSearch(ByVal strBus As String, ByVal strFilter As String, ByVal strStartDate As String, ByVal strEndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DataSearch", New Object() {strBus, strFilter, strStartDate, strEndDate}, callback, asyncState)
        End Function
        
        Public Function EndDataSearch(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        ''' <summary>
        ''' Sends only the strBus value and returns the reply element as XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://my.brisatec.com/BusCoordinates", RequestNamespace:="http://my.brisatec.com/", ResponseNamespace:="http://my.brisatec.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BusCoordinates(ByVal strBus As String) As System.Xml.XmlNode
            Dim results() As Object = Me.Invoke("BusCoordinates", New Object() {strBus})
            Return CType(results(0),System.Xml.XmlNode)
        End Function
        
        Public Function BeginBusCoordinates(ByVal strBus As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("BusCoordinates", New Object() {strBus}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any SOAP fault from the call is raised here as an exception.
        ''' </summary>
        Public Function EndBusCoordinates(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Xml.XmlNode)
        End Function
    End Class
End Namespace
