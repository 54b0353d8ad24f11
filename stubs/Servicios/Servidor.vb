' Stand-in for the company's web services (not rebuilt). The HTTP side: an HttpListener on
' 127.0.0.1 that serves the seven service paths the program's proxies use (and the document
' portal's GET /CFDPortalWs/getDocumento).

Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading

''' <summary>
''' The stand-in server. Iniciar(puerto, carpetaDatos) loads the data and listens on
''' http://127.0.0.1:puerto/; Detener() stops it. On a service path a POST is a SOAP call (see
''' Despachador) and a GET answers 200 with a small page (what Tools.ValidaServicios probes);
''' /CFDPortalWs/getDocumento answers a stored invoice file; any other path answers 404.
''' </summary>
Public Class Servidor

    Private Class Servicio
        Public Tipo As Type
        Public EspacioXml As String
    End Class

    Private Const Tempuri As String = "http://tempuri.org/"

    ''' <summary>
    ''' Path → service class and its XML namespace (from each proxy's WebServiceBinding).
    ''' </summary>
    Private Shared ReadOnly Rutas As New Dictionary(Of String, Servicio)(StringComparer.OrdinalIgnoreCase) From {
        {"/FacturacionServices/wsFacturacion.asmx", New Servicio With {.Tipo = GetType(wsFactura), .EspacioXml = Tempuri}},
        {"/Creditos/Service1.asmx", New Servicio With {.Tipo = GetType(wsCreditos), .EspacioXml = Tempuri}},
        {"/sdservices/wssd.asmx", New Servicio With {.Tipo = GetType(wsSD), .EspacioXml = Tempuri}},
        {"/DallavioSIE/Service1.asmx", New Servicio With {.Tipo = GetType(wsDallavio), .EspacioXml = Tempuri}},
        {"/wsSIOReport/Service1.asmx", New Servicio With {.Tipo = GetType(wsRep), .EspacioXml = Tempuri}},
        {"/wsSD/ServiceDesk.asmx", New Servicio With {.Tipo = GetType(WSSD1), .EspacioXml = Tempuri}},
        {"/wsValesV2/wsValesV2.asmx", New Servicio With {.Tipo = GetType(wsVales), .EspacioXml = "http://www.vendor.example/wsValesV2"}}
    }

    Private escucha As HttpListener
    Private hilo As Thread

    Public ReadOnly Property Puerto As Integer

    ''' <summary>
    ''' When set, one line per request is written here (the console program sets Console.Out).
    ''' </summary>
    Public Property Registro As TextWriter

    ''' <summary>
    ''' http://127.0.0.1:puerto (no trailing slash): the base that the proxies' Url take.
    ''' </summary>
    Public ReadOnly Property Url As String
        Get
            Return "http://127.0.0.1:" & Puerto
        End Get
    End Property

    ''' <summary>
    ''' The datos folder beside Servicios.exe (the build copies datos\*.xml there).
    ''' </summary>
    Public Shared ReadOnly Property CarpetaPredeterminada As String
        Get
            Return Path.Combine(Path.GetDirectoryName(GetType(Servidor).Assembly.Location), "datos")
        End Get
    End Property

    ''' <summary>
    ''' Loads the data from carpetaDatos (Nothing or "" = CarpetaPredeterminada) and starts
    ''' listening on 127.0.0.1:puerto.
    ''' </summary>
    Public Sub Iniciar(ByVal puerto As Integer, Optional ByVal carpetaDatos As String = Nothing)
        If escucha IsNot Nothing Then Throw New InvalidOperationException("El servidor ya esta iniciado")
        If String.IsNullOrEmpty(carpetaDatos) Then carpetaDatos = CarpetaPredeterminada
        Datos.Cargar(carpetaDatos)
        _Puerto = puerto
        escucha = New HttpListener
        escucha.Prefixes.Add("http://127.0.0.1:" & puerto & "/")
        escucha.Start()
        hilo = New Thread(AddressOf Escuchar) With {.IsBackground = True, .Name = "Servicios:" & puerto}
        hilo.Start()
    End Sub

    Public Sub Detener()
        If escucha Is Nothing Then Return
        Try
            escucha.Stop()
            escucha.Close()
        Catch ex As Exception
        End Try
        escucha = Nothing
        If hilo IsNot Nothing Then hilo.Join(2000)
        hilo = Nothing
    End Sub

    Private Sub Escuchar()
        Dim l As HttpListener = escucha
        Do
            Dim ctx As HttpListenerContext
            Try
                ctx = l.GetContext()
            Catch ex As Exception
                ' Stop/Close end the wait with an exception: the listener is done.
                Exit Do
            End Try
            ThreadPool.QueueUserWorkItem(AddressOf Atender, ctx)
        Loop While l.IsListening
    End Sub

    Private Sub Atender(ByVal estado As Object)
        Dim ctx As HttpListenerContext = estado
        Dim ruta As String = ctx.Request.Url.AbsolutePath
        Dim codigo As Integer = 200
        Dim tipoContenido As String = "text/html; charset=utf-8"
        Dim cuerpo As Byte()
        Dim servicio As Servicio = Nothing
        Dim detalle As String = ""
        Try
            If String.Equals(ruta, "/CFDPortalWs/getDocumento", StringComparison.OrdinalIgnoreCase) Then
                ' The document portal (plain GET): the stored file rfcemisor-serie-folio.tipo as is.
                Dim q = ctx.Request.QueryString
                Dim tipo As String = If(q("tipo"), "").ToUpper
                cuerpo = wsFactura.Envios.ArchivoGuardado(q("rfcemisor") & "-" & q("serie") & "-" & q("folio") & "." & tipo.ToLower, tipo)
                tipoContenido = If(tipo = "PDF", "application/pdf", "text/xml; charset=utf-8")
                If cuerpo Is Nothing Then
                    codigo = 404
                    tipoContenido = "text/plain; charset=utf-8"
                    cuerpo = Encoding.UTF8.GetBytes("No existe el documento")
                End If
            ElseIf Not Rutas.TryGetValue(ruta, servicio) Then
                codigo = 404
                cuerpo = Encoding.UTF8.GetBytes("<html><body>No encontrado: " & WebUtility.HtmlEncode(ruta) & "</body></html>")
            ElseIf ctx.Request.HttpMethod = "POST" Then
                tipoContenido = "text/xml; charset=utf-8"
                cuerpo = Despachador.Atender(Activator.CreateInstance(servicio.Tipo), servicio.EspacioXml, ctx.Request.InputStream, codigo)
                detalle = " " & ctx.Request.Headers("SOAPAction")
            Else
                cuerpo = Encoding.UTF8.GetBytes("<html><body><h1>" & servicio.Tipo.Name & "</h1>" &
                                                "<p>Servicio de prueba (stand-in) en 127.0.0.1.</p></body></html>")
            End If
        Catch ex As Exception
            codigo = 500
            tipoContenido = "text/plain; charset=utf-8"
            cuerpo = Encoding.UTF8.GetBytes(ex.Message)
        End Try
        Try
            ctx.Response.StatusCode = codigo
            ctx.Response.ContentType = tipoContenido
            ctx.Response.ContentLength64 = cuerpo.Length
            ctx.Response.OutputStream.Write(cuerpo, 0, cuerpo.Length)
            ctx.Response.OutputStream.Close()
        Catch ex As Exception
            ' The client went away; nothing to answer.
        End Try
        Dim r As TextWriter = Registro
        If r IsNot Nothing Then
            SyncLock r
                r.WriteLine(Now.ToString("HH:mm:ss") & " " & ctx.Request.HttpMethod & " " & ruta & detalle & " -> " & codigo)
            End SyncLock
        End If
    End Sub

End Class
