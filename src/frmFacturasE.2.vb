' Reads the reports path from an XML file beside the executable, first creating that file with a
' default path if it is missing, and sets the form's screen and permission flags from a web
' service call for the current user. LeerConfig relies on CrearConfig to write the file before
' reading in the missing-file case. ObtienePermisos clears most flags before applying the
' service's answer, so each cleared flag stays False unless the service returns a matching entry.
Imports RG.Reports
Imports System.ComponentModel

Partial Public Class frmFacturasE
    Inherits RG.Controls.frmPlantilla

#Region " Permisos y Configuracion "

    Private Sub LeerConfig()
        Dim Funciones As New RG.Functions_Datos.Functions_Datos
        If Funciones.ExisteArchivo(Application.StartupPath & "\DalmeVelConfig.xml") Then
            ' A failed read is only shown in a message box, and PathReportes keeps whatever value
            ' it held before.
            Try
                '' Lectura de Datos Generales
                PathReportes = Funciones.LeerXML(Application.StartupPath & "\DalmeVelConfig.xml", "/Configuracion/Paths/PathReportes")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            ' The read after creation has no Try, so any failure here reaches the caller of
            ' LeerConfig.
            CrearConfig()
            '' Lectura de Datos Generales
            PathReportes = Funciones.LeerXML(Application.StartupPath & "\DalmeVelConfig.xml", "/Configuracion/Paths/PathReportes")
        End If
    End Sub

    Private Sub CrearConfig()
        Dim x As New RG.Functions_Datos.XMLDoc
        Dim Campo As New ArrayList
        Dim Valor As New ArrayList
        ' Campo and Valor get one entry each, in the same order, so the field name and its default
        ' value stay paired.
        Campo.Add("PathReportes")
        Valor.Add("C:\GalnodorSystem\Reportes\")
        x.AgregarNodo("Paths", Campo, Valor)
        ' The root name Configuracion matches the first step of the XPath that LeerConfig reads.
        x.CrearXml(Application.StartupPath & "\DalmeVelConfig.xml", "Configuracion")
    End Sub

    Private Sub ObtienePermisos()

        PantallaEnvios = False
        PantallaRentas = False
        PantallaCastores = False
        PantallaPolizas = False
        PantallaNotas = False
        PantallaReportes = False
        PantallaColectas = False
        PantallaCapturaVales = False
        PermisoManualVales = False
        PermisoDesgloseColectas = False
        PermisoFacturacionCreditos = False
        PermisoFacturacionValesACreditos = False
        PermisoCambio_Precios = False
        PremisoFacturaA2_Decimales = False
        Dim Permisos As New DalmeVel.wsFactura.PermisosEspeciales
        Permisos = ws.ObtenerPermisosEspeciales("SIO", Usuario)

        ' Descriptions are matched as exact strings, so an unknown description is ignored, and if
        ' a description repeats, the last value wins.
        For Each Per As DalmeVel.wsFactura.TipoPermiso In Permisos.Permisos
            Select Case Per.Descripcion
                Case "Envios"
                    PantallaEnvios = Per.Valor
                Case "Rentas"
                    PantallaRentas = Per.Valor
                Case "Castores"
                    PantallaCastores = Per.Valor
                Case "Polizas"
                    PantallaPolizas = Per.Valor
                Case "Notas"
                    PantallaNotas = Per.Valor
                Case "Reportes"
                    PantallaReportes = Per.Valor
                Case "Colectas"
                    PantallaColectas = Per.Valor
                Case "CapturaVales"
                    PantallaCapturaVales = Per.Valor
                Case "CapturaValesManual"
                    PermisoManualVales = Per.Valor
                Case "DesgloseColectas"
                    PermisoDesgloseColectas = Per.Valor
                Case "FacturacionCreditos"
                    PermisoFacturacionCreditos = Per.Valor
                Case "MigracionValesACreditos"
                    PermisoFacturacionValesACreditos = Per.Valor
                Case "Cambio Precios"
                    PermisoCambio_Precios = Per.Valor
                Case "Factura 2 Decimales"
                    PremisoFacturaA2_Decimales = Per.Valor
                Case "Reporte Balanza de Vales"
                    PremisoBalanzadeVales = Per.Valor

            End Select

        Next

    End Sub

#End Region

End Class
