' Stand-in for the company's web services (not rebuilt). The generic SOAP 1.1 dispatcher: it turns
' a POSTed envelope into a call on a service class of this program and the result into the reply
' that the program's generated proxy reads.

Imports System.IO
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization

''' <summary>
''' Document/literal, wrapped (as every proxy of the program is declared): the Body's first element
''' names the method and carries one child per parameter, named as the parameter; the reply is
''' &lt;MethodResponse&gt;&lt;MethodResult&gt;...&lt;/MethodResult&gt;&lt;/MethodResponse&gt; in the same XML
''' namespace (http://tempuri.org/ for most services, wsVales' own for wsVales). The service
''' method's own declared types drive the serializers; a method declared As Object, here or in the
''' program's proxy, is written with xsi:type (the value's run-time type is given to the serializer
''' as an extra type).
''' An exception from the method becomes a SOAP Fault (HTTP 500) with its message, which the proxy
''' raises as a SoapException with that text.
''' </summary>
Public Module Despachador

    Public Const NsSoap As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ReadOnly Serializadores As New Dictionary(Of String, XmlSerializer)

    ''' <summary>
    ''' Handles one POSTed envelope for servicio. nsServicio is used when the method element comes
    ''' without a namespace. codigo receives the HTTP status (200, or 500 with a Fault).
    ''' </summary>
    Public Function Atender(ByVal servicio As Object, ByVal nsServicio As String, ByVal entrada As Stream, ByRef codigo As Integer) As Byte()
        Try
            Dim doc As New XmlDocument
            doc.Load(entrada)
            Dim cuerpo As XmlElement = Hijo(doc.DocumentElement, "Body")
            Dim llamada As XmlElement = Hijo(cuerpo, Nothing)
            If llamada Is Nothing Then Throw New Exception("El mensaje SOAP no trae el metodo a llamar")
            Dim ns As String = If(llamada.NamespaceURI = "", nsServicio, llamada.NamespaceURI)

            Dim metodo As MethodInfo = servicio.GetType().GetMethod(llamada.LocalName, BindingFlags.Public Or BindingFlags.Instance)
            If metodo Is Nothing Then
                Throw New Exception("El servicio " & servicio.GetType().Name & " no tiene el metodo " & llamada.LocalName)
            End If

            ' One argument per parameter, read from the child with the parameter's name. A missing
            ' child leaves Nothing (or the type's default value).
            Dim parametros As ParameterInfo() = metodo.GetParameters()
            Dim argumentos(parametros.Length - 1) As Object
            For i As Integer = 0 To parametros.Length - 1
                Dim p As ParameterInfo = parametros(i)
                Dim elemento As XmlElement = Hijo(llamada, p.Name)
                If elemento IsNot Nothing Then
                    argumentos(i) = Serializador(p.ParameterType, elemento.LocalName, elemento.NamespaceURI, Nothing).Deserialize(New XmlNodeReader(elemento))
                ElseIf p.ParameterType.IsValueType Then
                    argumentos(i) = Activator.CreateInstance(p.ParameterType)
                End If
            Next

            Dim resultado As Object
            Try
                resultado = metodo.Invoke(servicio, argumentos)
            Catch ex As TargetInvocationException When ex.InnerException IsNot Nothing
                Throw ex.InnerException
            End Try

            codigo = 200
            Return Sobre(Sub(w As XmlWriter)
                             w.WriteStartElement(metodo.Name & "Response", ns)
                             If metodo.ReturnType IsNot GetType(Void) Then
                                 Dim extras As Type() = Nothing
                                 Dim tipo As Type = metodo.ReturnType
                                 If (tipo Is GetType(Object) OrElse ProxyDevuelveObject(servicio, metodo.Name)) AndAlso resultado IsNot Nothing Then
                                     extras = TiposExtra(resultado.GetType())
                                     tipo = GetType(Object)
                                 End If
                                 Serializador(tipo, metodo.Name & "Result", ns, extras).Serialize(w, resultado)
                             End If
                             w.WriteEndElement()
                         End Sub)
        Catch ex As Exception
            codigo = 500
            Return Falla(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' A Fault envelope (faultcode soap:Server) with the message as faultstring.
    ''' </summary>
    Public Function Falla(ByVal mensaje As String) As Byte()
        Return Sobre(Sub(w As XmlWriter)
                         w.WriteStartElement("soap", "Fault", NsSoap)
                         w.WriteElementString("faultcode", "soap:Server")
                         w.WriteElementString("faultstring", mensaje)
                         w.WriteStartElement("detail")
                         w.WriteEndElement()
                         w.WriteEndElement()
                     End Sub)
    End Function

    ''' <summary>
    ''' soap:Envelope / soap:Body around what contenido writes, in UTF-8.
    ''' </summary>
    Private Function Sobre(ByVal contenido As Action(Of XmlWriter)) As Byte()
        Dim ms As New MemoryStream
        Dim ajustes As New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)}
        Using w As XmlWriter = XmlWriter.Create(ms, ajustes)
            w.WriteStartDocument()
            w.WriteStartElement("soap", "Envelope", NsSoap)
            w.WriteAttributeString("xmlns", "xsi", Nothing, XmlSchema.InstanceNamespace)
            w.WriteAttributeString("xmlns", "xsd", Nothing, XmlSchema.Namespace)
            w.WriteStartElement("soap", "Body", NsSoap)
            contenido(w)
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndDocument()
        End Using
        Return ms.ToArray()
    End Function

    ''' <summary>
    ''' The first child element of padre whose local name is nombre (any name when Nothing).
    ''' Exact name first, then without regard to case.
    ''' </summary>
    Private Function Hijo(ByVal padre As XmlElement, ByVal nombre As String) As XmlElement
        If padre Is Nothing Then Return Nothing
        For Each n As XmlNode In padre.ChildNodes
            If TypeOf n Is XmlElement AndAlso (nombre Is Nothing OrElse n.LocalName = nombre) Then Return n
        Next
        If nombre Is Nothing Then Return Nothing
        For Each n As XmlNode In padre.ChildNodes
            If TypeOf n Is XmlElement AndAlso String.Equals(n.LocalName, nombre, StringComparison.OrdinalIgnoreCase) Then Return n
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' True when the program's proxy of this service (DalmeVel.&lt;service class name&gt;) declares the
    ''' method As Object: its reply then needs xsi:type, whatever concrete type the service declares.
    ''' </summary>
    Private Function ProxyDevuelveObject(ByVal servicio As Object, ByVal nombre As String) As Boolean
        Dim espacio As String = "DalmeVel." & servicio.GetType().Name
        For Each t As Type In GetType(DalmeVel.wsCreditos.Service1).Assembly.GetTypes()
            If t.Namespace = espacio AndAlso GetType(System.Web.Services.Protocols.SoapHttpClientProtocol).IsAssignableFrom(t) Then
                Dim m As MethodInfo = t.GetMethods().FirstOrDefault(Function(x) x.Name = nombre)
                If m IsNot Nothing Then Return m.ReturnType Is GetType(Object)
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' The types a serializer of Object needs to write a value of tipo with xsi:type: the type
    ''' itself and, for an array, its element type.
    ''' </summary>
    Private Function TiposExtra(ByVal tipo As Type) As Type()
        If tipo.IsArray Then Return {tipo, tipo.GetElementType()}
        Return {tipo}
    End Function

    ''' <summary>
    ''' One XmlSerializer per type, root element and extra types, made once (each one generates
    ''' code, so they are kept).
    ''' </summary>
    Private Function Serializador(ByVal tipo As Type, ByVal raiz As String, ByVal ns As String, ByVal extras As Type()) As XmlSerializer
        Dim clave As New StringBuilder(tipo.AssemblyQualifiedName & "|" & raiz & "|" & ns)
        If extras IsNot Nothing Then
            For Each t As Type In extras
                clave.Append("|" & t.AssemblyQualifiedName)
            Next
        End If
        SyncLock Serializadores
            Dim s As XmlSerializer = Nothing
            If Not Serializadores.TryGetValue(clave.ToString, s) Then
                s = New XmlSerializer(tipo, Nothing, If(extras, Type.EmptyTypes), New XmlRootAttribute(raiz) With {.Namespace = ns}, ns)
                Serializadores.Add(clave.ToString, s)
            End If
            Return s
        End SyncLock
    End Function

End Module
