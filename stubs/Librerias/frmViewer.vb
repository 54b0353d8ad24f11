' Stand-in for the company's RG.Reports library: frmViewer, the report viewer. The .rdlc renderer is not rebuilt: this window shows the report's name and its data.
Namespace RG.Reports

    ''' <summary>
    ''' Iniciar opens a window titled with the report's file name (from PathReporte) that lists
    ''' Datos in a read-only grid. It opens without blocking the caller, maximized when Maximizado.
    ''' </summary>
    Public Class frmViewer
        Inherits Form

        ' How the report gets its data in production. The stand-in always shows Datos.
        Public Enum TipoConsulta
            QuerySQL
            StoredProcedure
            Datatable
            Consulta
            Procedimiento
            Tabla
            Tablas
            vistas
            ConsultaPorDataTable
            Datos
            manual
            Nopreguntar
        End Enum

        Private dgDatos As DataGridView

        Public Property Tipo_Consulta() As TipoConsulta = TipoConsulta.Datatable
        Public Property PathReporte() As String = ""
        Public Property Maximizado() As Boolean
        Public Property Impresora() As String = ""
        Public Property Datos() As DataTable

        Public Sub New()
            dgDatos = New DataGridView
            With dgDatos
                .Dock = DockStyle.Fill
                .ReadOnly = True
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
            End With
            Me.Controls.Add(dgDatos)
            Me.Size = New Size(900, 600)
        End Sub

        Public Sub Iniciar(Optional ByVal pagina As Papel = Nothing)
            ' The path may use either separator (the program writes Windows paths).
            Dim nombre As String = If(PathReporte, "")
            Dim i As Integer = nombre.LastIndexOfAny(New Char() {"\"c, "/"c})
            If i >= 0 Then nombre = nombre.Substring(i + 1)
            Me.Text = nombre
            dgDatos.DataSource = Datos
            If Maximizado Then Me.WindowState = FormWindowState.Maximized
            Me.Show()
        End Sub

    End Class

End Namespace
