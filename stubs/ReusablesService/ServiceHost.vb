' Stand-in for the ReusablesWS SOAP web service: the HTTP side. An HttpListener on every address of
' the port takes SOAP 1.1 posts (document/literal/wrapped, namespace http://tempuri.org/), also when
' they arrive as proxy requests for the proxies' own URL, and answers them from Operations. GET
' /images/<file> returns an RTI picture from the images folder beside the seed; any other GET (the
' Internet Connection Check's request for the service address) gets an empty 200.
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Xml
Imports System.Xml.Serialization

Public Class ServiceHost

    Public Const Ns As String = "http://tempuri.org/"
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const XsiNs As String = "http://www.w3.org/2001/XMLSchema-instance"

    Private ReadOnly m_listener As New HttpListener()
    Private ReadOnly m_ops As Operations
    Private ReadOnly m_imageFolder As String
    Private m_thread As Thread
    Private Shared ReadOnly s_serializers As New Dictionary(Of String, XmlSerializer)

    ''' <summary>The live data; a job's changes show here.</summary>
    Public ReadOnly Property Data As DataSet
    Public ReadOnly Property Port As Integer

    Private Sub New(port As Integer, seedFile As String)
        Me.Port = port
        Me.Data = Store.Load(seedFile)
        m_ops = New Operations(Data)
        m_imageFolder = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(seedFile)), "images")
    End Sub

    ''' <summary>The port setting: REUSABLES_PORT, else 8765.</summary>
    Public Shared Function PortSetting() As Integer
        Dim s As String = Environment.GetEnvironmentVariable("REUSABLES_PORT")
        Dim p As Integer
        If Not String.IsNullOrEmpty(s) AndAlso Integer.TryParse(s, p) Then Return p
        Return 8765
    End Function

    ''' <summary>Loads the seed (seed.xml beside the assembly unless named) and starts listening.</summary>
    Public Shared Function Start(port As Integer, Optional seedFile As String = Nothing) As ServiceHost
        Dim host As New ServiceHost(port, If(seedFile, Store.DefaultSeedFile()))
        ' A proxy request names the proxies' own host, so the prefix takes any host name.
        host.m_listener.Prefixes.Add("http://*:" & port & "/")
        host.m_listener.Start()
        host.m_thread = New Thread(AddressOf host.Listen)
        host.m_thread.IsBackground = True
        host.m_thread.Start()
        Return host
    End Function

    Public Sub [Stop]()
        Try
            m_listener.Stop()
            m_listener.Close()
        Catch ex As ObjectDisposedException
        End Try
        If m_thread IsNot Nothing Then m_thread.Join(2000)
    End Sub

    Private Sub Listen()
        While m_listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = m_listener.GetContext()
            Catch ex As Exception
                Exit While
            End Try
            Try
                Serve(ctx)
            Catch ex As Exception
                Console.Error.WriteLine("ReusablesService: " & ex.Message)
            End Try
        End While
    End Sub

    Private Sub Serve(ctx As HttpListenerContext)
        Dim status As Integer = 200
        Dim body() As Byte = {}
        Dim image As String = Path.Combine(m_imageFolder, Path.GetFileName(ctx.Request.Url.AbsolutePath))
        If ctx.Request.HttpMethod = "POST" Then
            body = Answer(ctx.Request.InputStream, status)
            ctx.Response.ContentType = "text/xml; charset=utf-8"
        ElseIf ctx.Request.Url.AbsolutePath.StartsWith("/images/", StringComparison.OrdinalIgnoreCase) Then
            ' The RTI pictures that CheckStatus names (column 12) live in the images folder.
            If File.Exists(image) Then
                body = File.ReadAllBytes(image)
                ctx.Response.ContentType = "image/png"
            Else
                status = 404
                body = Encoding.UTF8.GetBytes("Not found")
            End If
        End If
        ctx.Response.StatusCode = status
        ctx.Response.ContentLength64 = body.Length
        ctx.Response.OutputStream.Write(body, 0, body.Length)
        ctx.Response.OutputStream.Close()
    End Sub

    ''' <summary>
    ''' One SOAP exchange: the operation is the body's first element; each parameter is read from
    ''' the child element of its name. The reply carries OpResult (functions) and then every ByRef
    ''' parameter, in declaration order. Faults come back with HTTP 500.
    ''' </summary>
    Private Function Answer(request As Stream, ByRef status As Integer) As Byte()
        Dim opName As String = ""
        Try
            Dim doc As New XmlDocument()
            doc.Load(request)
            Dim bodyEl As XmlElement = Nothing
            For Each n As XmlNode In doc.DocumentElement.ChildNodes
                If TypeOf n Is XmlElement AndAlso n.LocalName = "Body" Then bodyEl = CType(n, XmlElement)
            Next
            Dim opEl As XmlElement = Nothing
            If bodyEl IsNot Nothing Then
                For Each n As XmlNode In bodyEl.ChildNodes
                    If TypeOf n Is XmlElement Then opEl = CType(n, XmlElement) : Exit For
                Next
            End If
            If opEl Is Nothing Then Throw New SoapFault("soap:Client", "The request has no SOAP body.")
            opName = opEl.LocalName
            Dim m As MethodInfo = GetType(Operations).GetMethod(opName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            If m Is Nothing Then Throw New SoapFault("soap:Client", "Unknown operation " & opName & ".")

            Dim ps() As ParameterInfo = m.GetParameters()
            Dim args(ps.Length - 1) As Object
            For i As Integer = 0 To ps.Length - 1
                Dim t As Type = ps(i).ParameterType
                If t.IsByRef Then t = t.GetElementType()
                args(i) = ReadValue(Child(opEl, ps(i).Name), t)
            Next

            Dim result As Object
            SyncLock Data
                result = m.Invoke(m_ops, args)
            End SyncLock
            ' Rows go out unchanged, as a table filled from a database would.
            If TypeOf result Is DataTable Then CType(result, DataTable).AcceptChanges()

            Return Envelope(Sub(w)
                                w.WriteStartElement(opName & "Response", Ns)
                                If m.ReturnType IsNot GetType(Void) Then WriteValue(w, opName & "Result", result)
                                For i As Integer = 0 To ps.Length - 1
                                    If ps(i).ParameterType.IsByRef Then WriteValue(w, ps(i).Name, args(i))
                                Next
                                w.WriteEndElement()
                            End Sub)
        Catch ex As Exception
            Dim inner As Exception = If(TypeOf ex Is TargetInvocationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
            Dim code As String = If(TypeOf inner Is SoapFault, CType(inner, SoapFault).Code, "soap:Server")
            If Not TypeOf inner Is SoapFault Then Console.Error.WriteLine("ReusablesService " & opName & ": " & inner.ToString())
            status = 500
            Return Envelope(Sub(w)
                                w.WriteStartElement("soap", "Fault", SoapNs)
                                w.WriteElementString("faultcode", "", code)
                                w.WriteElementString("faultstring", "", inner.Message)
                                w.WriteElementString("detail", "", "")
                                w.WriteEndElement()
                            End Sub)
        End Try
    End Function

    Private Shared Function Child(parent As XmlElement, name As String) As XmlElement
        For Each n As XmlNode In parent.ChildNodes
            If TypeOf n Is XmlElement AndAlso n.LocalName = name Then Return CType(n, XmlElement)
        Next
        Return Nothing
    End Function

    ''' <summary>A parameter's value; an absent or nil element gives Nothing (strings) or 0/False.</summary>
    Private Shared Function ReadValue(el As XmlElement, t As Type) As Object
        Dim missing As Boolean = el Is Nothing OrElse el.GetAttribute("nil", XsiNs) = "true"
        If t Is GetType(String) Then Return If(missing, Nothing, el.InnerText)
        If missing Then Return If(t.IsValueType, Activator.CreateInstance(t), Nothing)
        Dim s As String = el.InnerText.Trim()
        Select Case Type.GetTypeCode(t)
            Case TypeCode.Int64 : Return XmlConvert.ToInt64(s)
            Case TypeCode.Int32 : Return XmlConvert.ToInt32(s)
            Case TypeCode.Boolean : Return XmlConvert.ToBoolean(s)
            Case TypeCode.Double : Return XmlConvert.ToDouble(s)
            Case TypeCode.Decimal : Return XmlConvert.ToDecimal(s)
        End Select
        Using r As New XmlNodeReader(el)
            Return SerializerFor(t, el.LocalName).Deserialize(r)
        End Using
    End Function

    ''' <summary>Writes one reply element; Nothing is left out, as the proxy expects.</summary>
    Private Shared Sub WriteValue(w As XmlWriter, name As String, value As Object)
        If value Is Nothing Then Return
        Select Case Type.GetTypeCode(value.GetType())
            Case TypeCode.String : w.WriteElementString(name, Ns, CStr(value))
            Case TypeCode.Int64 : w.WriteElementString(name, Ns, XmlConvert.ToString(CLng(value)))
            Case TypeCode.Int32 : w.WriteElementString(name, Ns, XmlConvert.ToString(CInt(value)))
            Case TypeCode.Boolean : w.WriteElementString(name, Ns, XmlConvert.ToString(CBool(value)))
            Case TypeCode.Double : w.WriteElementString(name, Ns, XmlConvert.ToString(CDbl(value)))
            Case TypeCode.Decimal : w.WriteElementString(name, Ns, XmlConvert.ToString(CDec(value)))
            Case Else
                ' A DataTable goes out as XmlSerializer writes it: inline schema plus diffgram.
                Dim xns As New XmlSerializerNamespaces()
                xns.Add("", Ns)
                SerializerFor(value.GetType(), name).Serialize(w, value, xns)
        End Select
    End Sub

    Private Shared Function SerializerFor(t As Type, name As String) As XmlSerializer
        Dim key As String = t.FullName & "|" & name
        SyncLock s_serializers
            Dim s As XmlSerializer = Nothing
            If Not s_serializers.TryGetValue(key, s) Then
                s = New XmlSerializer(t, New XmlRootAttribute(name) With {.Namespace = Ns})
                s_serializers(key) = s
            End If
            Return s
        End SyncLock
    End Function

    Private Shared Function Envelope(writeBody As Action(Of XmlWriter)) As Byte()
        Using ms As New MemoryStream()
            Dim settings As New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)}
            Using w As XmlWriter = XmlWriter.Create(ms, settings)
                w.WriteStartDocument()
                w.WriteStartElement("soap", "Envelope", SoapNs)
                w.WriteAttributeString("xmlns", "xsi", Nothing, XsiNs)
                w.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
                w.WriteStartElement("soap", "Body", SoapNs)
                writeBody(w)
                w.WriteEndElement()
                w.WriteEndElement()
                w.WriteEndDocument()
            End Using
            Return ms.ToArray()
        End Using
    End Function

    Private Class SoapFault
        Inherits Exception
        Public ReadOnly Code As String
        Public Sub New(code As String, message As String)
            MyBase.New(message)
            Me.Code = code
        End Sub
    End Class

End Class

''' <summary>Starts the stand-in on the port setting and serves until the process is ended.</summary>
Module Program
    Sub Main()
        Dim host As ServiceHost = ServiceHost.Start(ServiceHost.PortSetting())
        Console.WriteLine("ReusablesWS stand-in listening on port " & host.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
