''' <summary>
''' Holds the application's shared state as public module fields, together with thin wrappers over
''' the wsCre credit service. The fields include web-service proxies, cached arrays and DataTables,
''' session and station values, catalog picks, collection-breakdown values and permission flags.
''' Each report wrapper calls one wsCre method and turns the returned object array into a DataTable
''' through ConvertToDataTable, which uses reflection to build the columns with CreateDataTable and
''' adds one row per item with FillData. Every wrapper names its table "DataSet1", and most also set
''' the shared Reporte_Vacio flag, so callers should read that flag straight after the call. The
''' remaining helpers check whether a policy was transmitted, capture notes and show an error box
''' that puts focus back on an object.
''' </summary>
Module Variables
    ''' <summary>
    ''' Module-level fields are shared by every form for the life of the process, so a value written
    ''' by one screen is seen by all others until it is overwritten.
    ''' </summary>
    Public fechaPoliza As Date
    Public listacuentas() As wsCreditos.clsTiposCuentas
    Public qrySIO_Sel_MovtosDet() As wsCreditos.clsqrySIO_Sel_MovtosDet
    Public qrySIO_Marino_Sel_MovtosDet() As wsCreditos.clsqrySIO_Marino_Sel_MovtosDet
    Public VentaVales() As wsCreditos.Depositos
    Public folios_filiales() As wsCreditos.clsFacturasFiliales
    Public clsqrySIO_Sel_MovtosDetporCte() As wsCreditos.clsqrySIO_Sel_MovtosDetporCte
    Public lista_denominaciones_billetes() As wsCreditos.clsDenominaciones
    Public lista_consulta_denominaciones() As wsCreditos.clsConsultaDenominaciones
    Public lista_denominaciones_morralla() As wsCreditos.clsDenominaciones
    Public lista_colectas_despachador() As wsCreditos.clscolectas_Despachador
    Public lista_FaltanDesachadores() As wsCreditos.clsDespachadoresFaltantes
    Public lista_Folios() As wsCreditos.clsDespachadoresFaltantes
    Public encabezado_colecta() As wsCreditos.clsColecta_turno
    Public resumen_colectas() As wsCreditos.clsResumencolectas
    Public reporte_baja_vales() As wsCreditos.clsBajaVales
    Public clientes() As wsCreditos.clsClientesNotas
    Public producto() As wsCreditos.clsProductosNotas
    Public fecha_Desglosecolecta As Date

    Public ARCHIVOS As String = ""
    Public intEstacion As Integer = 0
    Public Existe_Denominacion As Boolean = False
    ''' <summary>
    ''' Each proxy is created once when the module is first touched and is then reused for every
    ''' call, so endpoint or timeout changes on one affect all callers.
    ''' </summary>
    Public wsTransmisiones As New wsTransaccion.wsTransmision
    Public wsCre As New wsCreditos.Service1
    Public wsService As New wsSD.wsSD
    Public ws As New wsFactura.wsFactura
    Public wsEcn As New wsDallavio.Service1
    Public wsReport As New wsRep.Service1
    Public wsSDD1 As New WSSD1.Service1
    Public wsVale As New wsVales.wsValesV2
    ''' <summary>
    ''' Single shared wait-form instance, so all screens show and hide the same window rather than
    ''' creating their own.
    ''' </summary>
    Public frmEspera As New frmWait

    Public TipoPoliza As String = ""
    Public NombreTipoPoliza As String = ""
    Public formulario_origen As String = ""
    Public dtCuentas As New DataTable
    Public dtProductos As New DataTable
    Public DTqrySIO_Sel_MovtosDet As New DataTable
    Public DTqrySIO_FacturasVales As New DataTable
    Public DTqrySIO8_Sel_MovtosDetporCte As New DataTable
    Public DTqrySIO_Marino_Sel_MovtosDet As New DataTable
    Public dtDenominaciones_billete As New DataTable
    Public dtcolectas_despachador As New DataTable
    Public dtDenominaciones_morralla As New DataTable
    Public dtBajaVales As New DataTable
    Public dtValesXML As New DataTable
    Public dsXML As New DataSet
    Public TextoXML As String = ""

    Public dtClientes As New DataTable
    Public strEditablepoliza As String = ""
    Public Nombre_Estacion As String = ""
    Public str_Estacion As String = ""
    Public usuario_session As String = ""
    Public maquina As String = ""
    Public CatalogoTipoCuenta As String = ""
    Public CatalogoNombre As String = ""
    Public CatalogoCuenta As String = ""
    Public CatalogoTipoDeCuenta As Integer = 0
    Public Pantalla_Poliza As Boolean = False
    Public Pantalla_Cargada As String = ""

    ''' <summary>
    ''' Catalog values are plain public fields with no locking or reset, so the last writer wins; a
    ''' caller that reads them must make sure the selection happened first.
    ''' </summary>
    Public CatalogoCliente As String = ""
    Public CatalogoClienteRFC As String = ""
    Public CatalogoNombrecliente As String = ""
    Public CatalogoTipocliente As Integer = 0

    Public CatalogoProducto As String = ""
    Public CatalogoIEPSProducto As Decimal
    Public CatalogoPTAJEIVAProducto As Decimal
    Public CatalogoSUBTOTALProducto As Decimal
    Public CatalogoIVAProducto As Decimal
    Public CatalogoNombreProducto As String = ""
    Public CatalogoPrecioProducto As Decimal

    Public NumeroEstacion As String = ""
    ''' <summary>
    ''' Defaults to "Dinero" until some code assigns another collection type.
    ''' </summary>
    Public tipo_colecta As String = "Dinero"
    Public Noes As String = ""
    Public TipoPol As String = ""
    Public NameEstacion As String = ""
    Public Reporte_Vacio As Boolean = False
    'DESGLOCE DE COLECTAS
    Public TPV_Desglosecolecta As String = ""
    Public Despachador_Desglosecolecta As String = ""
    Public strEstacion_Desglosecolecta As String = ""
    Public nofolios_liquidacioncolecta As Integer = 0
    Public folios_liquidacioncolecta As String = ""
    Public strHorario_DesgloceColecta As String = ""
    Public turno_Desglosecolecta As String = ""
    Public suma_colectas As Decimal = 0
    Public nocolecta_Desglosecolecta As String = ""
    Public foliocorte_Desglosecolecta As String = ""
    Public datfechainicial_Desglosecolecta As String = ""
    Public nobolsa_Desglosecolecta As String = ""
    Public usuario_Desglosecolecta As String = ""
    Public Nombreempresa_Desglosecolecta As String = ""
    Public Monto_Desglosecolecta As Decimal = 0

    ''' <summary>
    ''' These tables are declared without New, so they stay Nothing until assigned and must be set
    ''' before any Rows access.
    ''' </summary>
    Public dtestaciones, dtestaciones2, dtestaciones3, dtestaciones4, dtestaciones5, dtestaciones6 As DataTable
    Public dtestaciones_colectas, dtestaciones_creditos_facturacion As DataTable
    ''' <summary>
    ''' Replaced wholesale by Reporte_Traslado on each call, so a reference held from an earlier
    ''' call keeps pointing at the old table.
    ''' </summary>
    Public dtImpresionTraslado As New DataTable

    ''' <summary>
    ''' Integer flag that starts at 0.
    ''' </summary>
    Public existe_fin_turno As Integer = 0

    ''' <summary>
    ''' Permission flags start False, so each feature stays off until code sets its flag to True.
    ''' </summary>
    Public PermisoFacturacionValesACreditos As Boolean = False
    Public PermisoCambio_Precios As Boolean = False
    Public PremisoFacturaA2_Decimales As Boolean = False
    Public PremisoBalanzadeVales As Boolean = False
    Public EditarClienteNota As Boolean = False

    Public Function PolizaImprimir(ByVal Estacion As String, ByVal intPeriodo As Integer, ByVal strPoliza As String, ByVal NombreReporte As String, ByVal NombreEstacion As String) As DataTable
        Dim dt As New DataTable
        ' The web-service array goes through the Object() overload of ConvertToDataTable, and the
        ' resulting table is renamed to the fixed "DataSet1" used by every report wrapper here.
        dt = (ConvertToDataTable(wsCre.Reporte_Poliza(Estacion, intPeriodo, strPoliza, NombreReporte, NombreEstacion)))
        dt.TableName = "DataSet1"
        Return dt
    End Function

    ''' <summary>
    ''' Unlike the balanza and listing wrappers, this one leaves Reporte_Vacio unchanged, so an
    ''' empty result is not flagged.
    ''' </summary>
    Public Function Reporte_Desgloce_Denominaciones(ByVal id_desgloce As String) As DataTable
        Dim dt As New DataTable
        dt = (ConvertToDataTable(wsCre.Reporte_Desglose_Deposito(id_desgloce)))
        dt.TableName = "DataSet1"
        Return dt

    End Function

    Public Function Reporte_Traslado(ByVal strestacion As String, ByVal datfecha As Date, ByVal intturno1 As Integer, ByVal intturno2 As Integer, ByVal intturno3 As Integer, ByVal intturno4 As Integer, ByVal numeroremision As String, ByVal maquina As String, ByVal usuario As String, ByVal intactivo As Integer, ByVal sellos As String, ByVal guardar As Integer) As DataTable
        ' Assigns the shared dtImpresionTraslado field instead of a local, so the last transfer
        ' result stays readable module-wide after the call returns.
        dtImpresionTraslado = (ConvertToDataTable(wsCre.consulta_traslado_V3(strestacion, datfecha, intturno1, intturno2, intturno3, intturno4, numeroremision, maquina, usuario, intactivo, sellos, guardar)))
        dtImpresionTraslado.TableName = "DataSet1"
        Return dtImpresionTraslado

    End Function

    Public Function qryBalanzaValesAnual(ByVal anio As Integer, ByVal Estacion As Integer) As DataTable
        Dim dt As New DataTable
        dt = (ConvertToDataTable(wsCre.qryBalanzaValesAnual(anio, Estacion)))
        dt.TableName = "DataSet1"

        ' The two tests cover every row count, so Reporte_Vacio always reflects this call: 0 rows
        ' gives True and 1 or more gives False. The same pattern repeats in each flagged wrapper
        ' below.
        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function
    Public Function qryBalanzaValesMensual(ByVal anio As Integer, ByVal mes As Integer, ByVal Estacion As Integer) As DataTable
        Dim dt As New DataTable
        dt = (ConvertToDataTable(wsCre.qryBalanzaValesMensual(anio, mes, Estacion)))
        dt.TableName = "DataSet1"

        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function
    Public Function sp_BalanzaValesDetalladoMensual(ByVal intestacion As Integer, ByVal mes As Integer, ByVal anio As Integer) As DataTable
        Dim dt As New DataTable
        dt = (ConvertToDataTable(wsCre.sp_BalanzaValesDetalladoMensual(intestacion, mes, anio)))
        dt.TableName = "DataSet1"

        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function

    Public Function qrySIO8EXVT4120_Sel_Rep_Facturas03(ByVal Estacion As String, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal Opcion As Integer, ByVal intCliente As Integer, ByVal RFC As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date, ByVal Folio_inicial As Integer, ByVal Folio_Final As Integer, ByVal Documento As String, ByVal intEstatus As Integer, ByVal Orden As Integer, ByVal NombreEstacion As String) As DataTable
        Dim dt As New DataTable

        dt = (ConvertToDataTable(wsCre.qrySIO8EXVT4120_Sel_Rep_Facturas03(Estacion, intEmpresa, intEstacion, Opcion, intCliente, RFC, Fecha_inicial, Fecha_final, Folio_inicial, Folio_Final, Documento, intEstatus, Orden, NombreEstacion)))
        dt.TableName = "DataSet1"

        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function

    Public Function qrySIO8_Reporte_OTROS(ByVal Estacion As String, ByVal Fecha_inicial As Date, ByVal Fecha_final As Date) As DataTable
        Dim dt As New DataTable
        dt = (ConvertToDataTable(wsCre.qrySIO8_Reporte_OTROS(Estacion, Fecha_inicial, Fecha_final)))
        dt.TableName = "DataSet1"

        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False

        End If
        Return dt
    End Function
    Public Function qrySIO8_Rep_ListadoNotasCondensado(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer) As DataTable
        Dim dt As New DataTable

        ' The same fechaini and fechafin values are passed twice, filling both date pairs the
        ' service method takes, so both ranges are always identical.
        dt = (ConvertToDataTable(wsCre.qrySIO8_Rep_ListadoNotasCondensado(Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fechaini, fechafin)))
        dt.TableName = "DataSet1"

        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function


    Public Function qrySIO8_Rep_ListadoNotasCondensado_detallado(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer) As DataTable
        Dim dt As New DataTable

        dt = (ConvertToDataTable(wsCre.qrySIO8_Rep_ListadoNotasCondensado_detallado(Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fechaini, fechafin)))
        dt.TableName = "DataSet1"

        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function



    Public Function qrySIO8_Rep_ListadoNotasCondensadodia(ByVal Estacion As String, ByVal intEstacion As Integer, ByVal intEmpresa As Integer, ByVal intzona As Integer, ByVal lngCliente As Integer, ByVal fechaini As Date, ByVal fechafin As Date, ByVal op As Integer) As DataTable
        Dim dt As New DataTable

        dt = (ConvertToDataTable(wsCre.qrySIO8_Rep_ListadoNotasCondensadoXDIA(Estacion, intEstacion, intEmpresa, intzona, lngCliente, fechaini, fechafin, op, fechaini, fechafin)))
        dt.TableName = "DataSet1"

        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If
        Return dt
    End Function
    Public Function qrySIO8_EXVT4130_Sel_Rep_ValesDet(ByVal Estacion As String, ByVal Fecha As Date, ByVal nombre_estacion As String, ByVal fechas As String, ByVal fechas2 As String, ByVal tipovale As String, ByVal estatus As String) As DataTable
        Dim dt As New DataTable

        ' Calls the _v2 service method although the wrapper's name has no suffix, so service-side
        ' changes to _v2 show up here.
        dt = (ConvertToDataTable(wsCre.qrySIO8_EXVT4130_Sel_Rep_ValesDet_v2(Estacion, Fecha, nombre_estacion, fechas, fechas2, tipovale, estatus)))
        dt.TableName = "DataSet1"


        If dt.Rows.Count <= 0 Then
            Reporte_Vacio = True
        End If
        If dt.Rows.Count > 0 Then
            Reporte_Vacio = False
        End If

        Return dt
    End Function

    ''' <summary>
    ''' Builds a table whose columns come from the declared element type, not from the items. For
    ''' example, two items of a type with an Integer property A and a String property B give columns
    ''' A (Int32) and B (String) and two rows. A Nothing array fails at GetType with
    ''' NullReferenceException.
    ''' </summary>
    Public Function ConvertToDataTable(ByVal array As Object())
        Dim dt As DataTable
        Dim itemProperties = array.GetType().GetElementType().GetProperties
        dt = CreateDataTable(itemProperties)

        ' An empty array still yields a table with all columns and zero rows, which is what makes
        ' the Rows.Count checks in the wrappers meaningful.
        If array.Length <> 0 Then
            For Each item In array
                FillData(itemProperties, dt, item)
            Next
        End If
        Return dt
    End Function

    ''' <summary>
    ''' Single-object overload: it uses the runtime type of obj and always produces exactly one row.
    ''' </summary>
    Public Function ConvertToDataTable(ByVal obj As Object)
        Dim dt As DataTable
        Dim itemProperties = obj.GetType().GetProperties
        dt = CreateDataTable(itemProperties)
        FillData(itemProperties, dt, obj)
        Return dt
    End Function

    ''' <summary>
    ''' One DataColumn per property, in the order reflection returns them, typed with the property's
    ''' own type, so FillData can match cells by property name.
    ''' </summary>
    Private Function CreateDataTable(ByVal propiedades As System.Reflection.PropertyInfo())
        Dim dt As New DataTable
        Dim column As DataColumn
        For Each propiedad In propiedades
            column = New DataColumn
            column.ColumnName = propiedad.Name
            column.DataType = propiedad.PropertyType
            dt.Columns.Add(column)
        Next
        Return dt
    End Function

    ''' <summary>
    ''' Creates a row, copies each property value into the column of the same name, then appends the
    ''' row; the column names must come from the same property list, or the indexer throws.
    ''' </summary>
    Private Sub FillData(ByVal Propiedades As System.Reflection.PropertyInfo(), ByRef dt As DataTable, ByVal obj As Object)
        Dim dr As DataRow = dt.NewRow
        For Each propiedad In Propiedades
            dr(propiedad.Name) = propiedad.GetValue(obj, Nothing)
        Next
        dt.Rows.Add(dr)
    End Sub
    ''' <summary>
    ''' Returns True when no policy header came back, meaning the policy was not found as
    ''' transmitted, and False when at least one header exists.
    ''' </summary>
    Public Function BuscaPolizaTransmitida(ByVal strEstacion As String, ByVal strPoliza As String, ByVal intPeriodo As Integer, ByVal intEmpresa As Integer, ByVal intEstacion As Integer, ByVal muestramensaje As Integer)
        Dim bolNoExiste As Boolean = True

        Dim lclsPolizas() As wsCreditos.clsPolizasEncabezado
        Try
            lclsPolizas = wsCre.Poliza_Transmitida(strEstacion, strPoliza, intPeriodo, intEmpresa, intEstacion)
            ' The loop only detects whether the array is non-empty, since any element flips the
            ' flag; a Nothing array makes For Each throw, which lands in the Catch.
            For Each dato In lclsPolizas
                bolNoExiste = False
            Next
        Catch ex As Exception
            ' On any service or enumeration failure the full exception text is shown and the
            ' function reports the policy as not existing, so callers cannot tell an error from a
            ' true absence.
            MsgBox(ex.ToString)
            bolNoExiste = True

        End Try

        Return bolNoExiste

    End Function
    ''' <summary>
    ''' Returns True only when the service call throws, after showing the exception; the count the
    ''' service returns is kept in intelecturas but does not reach the caller.
    ''' </summary>
    Public Function qrySIO8_App_CapturaNotas(ByVal strEstacion As String, ByVal fecha As Date, ByVal lngcliente As Integer, ByVal intArea As Integer, ByVal intDepto As Integer, ByVal dblFolioRef As Integer, ByVal intTipodocto As Integer, ByVal datFechahora As Date, ByVal intproducto As Integer, ByVal dblPrecio As Decimal, ByVal dblTotal As Decimal, ByVal intVehiculo As Integer, ByVal placas As String, ByVal tiponotas As Integer)

        Dim intelecturas As Integer = 0

        Dim bolError As Boolean = False
        Try

            intelecturas = wsCre.qrySIO8_App_CapturaNotas(strEstacion, fecha, lngcliente, intArea, intDepto, dblFolioRef, intTipodocto, datFechahora, intproducto, dblPrecio, dblTotal, intVehiculo, placas, tiponotas)

        Catch ex As Exception
            MsgBox(ex.ToString)
            bolError = True
        End Try

        Return bolError

    End Function

    Public Sub mensaje_msgbox(ByVal mensaje1 As String, ByVal mensaje2 As String, ByVal objeto As Object)
        ' Chr(13) breaks the box into an upper-cased first line and a second line as given.
        MessageBox.Show(UCase(mensaje1) + Chr(13) + mensaje2, "MENSJE DEL SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' Late-bound call, so objeto must expose a parameterless select method at run time, such
        ' as a control to put focus back on; Nothing or an object without one throws here.
        objeto.select()
    End Sub
End Module
