''' <summary>
''' Variables.ConvertToDataTable: an array of a proxy class becomes a table with one column per
''' property and one row per item; an empty array gives the columns and no rows.
''' </summary>
Public Class VariablesTests

    ''' <summary>
    ''' The module's proxies take their URLs from the settings when it is first used: run first,
    ''' this class would leave them on the settings' port instead of the tests' server.
    ''' </summary>
    Public Sub New()
        Entorno.Iniciar()
    End Sub

    <Fact>
    Public Sub ConvertToDataTable_ArregloDeClaseProxy_UnaColumnaPorPropiedadYUnaFilaPorElemento()
        Dim lista() As DalmeVel.wsCreditos.clsDenominaciones = {
            New DalmeVel.wsCreditos.clsDenominaciones With {.intDenominacion = 500, .dblmonto = 1500.5},
            New DalmeVel.wsCreditos.clsDenominaciones With {.intDenominacion = 20, .dblmonto = 60}}

        Dim dt As DataTable = DalmeVel.Variables.ConvertToDataTable(lista)

        Assert.Equal({"intDenominacion", "dblmonto"},
                     dt.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(GetType(Integer), dt.Columns("intDenominacion").DataType)
        Assert.Equal(GetType(Double), dt.Columns("dblmonto").DataType)
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(500, CInt(dt.Rows(0)("intDenominacion")))
        Assert.Equal(1500.5, CDbl(dt.Rows(0)("dblmonto")))
        Assert.Equal(20, CInt(dt.Rows(1)("intDenominacion")))
        Assert.Equal(60.0, CDbl(dt.Rows(1)("dblmonto")))
    End Sub

    <Fact>
    Public Sub ConvertToDataTable_ArregloVacio_ColumnasSinFilas()
        Dim lista(-1) As DalmeVel.wsCreditos.clsTiposCuentas

        Dim dt As DataTable = DalmeVel.Variables.ConvertToDataTable(lista)

        Dim esperadas = GetType(DalmeVel.wsCreditos.clsTiposCuentas).GetProperties().Select(Function(p) p.Name).ToArray()
        Assert.NotEmpty(esperadas)
        Assert.Equal(esperadas, dt.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
        Assert.Equal(0, dt.Rows.Count)
    End Sub

End Class
