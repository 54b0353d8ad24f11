' Stand-in for the company's web services (not rebuilt). The console entry point.

''' <summary>
''' Servicios.exe [puerto [carpetaDatos]]: serves on http://127.0.0.1:puerto/ (default 8090) with
''' the data of carpetaDatos (default: the datos folder beside the exe) until the process is ended.
''' </summary>
Module Programa

    Sub Main(ByVal args As String())
        Dim puerto As Integer = 8090
        If args.Length > 0 Then puerto = CInt(args(0))
        Dim carpeta As String = If(args.Length > 1, args(1), Nothing)

        Dim servidor As New Servidor With {.Registro = Console.Out}
        servidor.Iniciar(puerto, carpeta)
        Console.WriteLine("Servicios (stand-in) en " & servidor.Url & "/ con los datos de " & Datos.CarpetaDatos)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
