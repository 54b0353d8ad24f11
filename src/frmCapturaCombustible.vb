' Captures, edits, deletes and saves one station's daily fuel sales (price, litres, amount and
' return per product) through a WinForms form backed by the wsCreditos service. BuscaVentas loads
' every row for the station and date into lst, EstablecerCombo binds the distinct price-group
' numbers to cmbPrecio, and choosing a group copies its rows into the text boxes. Nuevo makes
' Guardar append a new group from the boxes, while choosing an existing group makes Guardar write
' the boxes back onto that group's rows. Guardar then sends every row in lst to the service.
' Saving and deleting are blocked while a poliza is already captured for the date.
Imports RG.Functions
Public Class frmCapturaCombustible
    ''' <summary>
    ''' Last message from valida_texto; empty means the last checked box was numeric, and Guardar
    ''' refuses to save while it holds text.
    ''' </summary>
    Private validacion As String = ""
    ''' <summary>
    ''' Every sale row loaded or added for the station and date, each tagged with its price group
    ''' (intNoPrecio); it feeds the combo and is what Guardar sends.
    ''' </summary>
    Private lst As List(Of wsCreditos.clsVentaCombustible)
    Private combuestible As wsCreditos.clsVentaCombustible
    ''' <summary>
    ''' True makes AgregarPrecio append a new price group and ModificarPrecio do nothing; False (set
    ''' when a combo group is chosen) does the reverse.
    ''' </summary>
    Private esNuevo As Boolean = False
#Region "Eventos"

    Private Sub frmCapturaCombustible_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter is turned into Tab so the user moves box to box, and Escape closes the form.
        If e.KeyCode = Keys.Escape Then Me.Close()
        If e.KeyCode = Keys.Return Then SendKeys.Send("{TAB}")
    End Sub

    Private Sub frmCapturaCombustible_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' lst must exist before anything reads it; BuscaVentas replaces it with the service data
        ' right after.
        lst = New List(Of wsCreditos.clsVentaCombustible)
        BarraMenu.QuitarBotones()
        BarraMenu.Titulo = fechaPoliza
        BarraMenu.CerrarVisible = True
        BarraMenu.ColorFondo() = RG.Controls.ModGeneral.Fondo.Blanco
        BarraMenu.ColorLtras() = RG.Controls.ModGeneral.ColorLetras.Negro
        BarraMenu.AgregarBoton("Nuevo", Nothing, Nothing)
        BarraMenu.AgregarBoton("Editar", Nothing, Nothing)
        BarraMenu.AgregarBoton("Eliminar", Nothing, Nothing)
        BarraMenu.AgregarBoton("Guardar", Nothing, Nothing)
        ' Resets the boxes and disables those tagged "-1" before loading, so nothing is editable
        ' until Nuevo or Editar.
        limpiar()
        BuscaVentas(intEstacion, fechaPoliza)
    End Sub

    Private Sub Editar()
        HabilitarEdicion(True)
    End Sub

    Private Sub Guardar()
        ' Saving is ignored while the capture boxes are disabled; only Nuevo or Editar enable
        ' them.
        If Not txtLitrosMagna.Enabled Then Exit Sub
        Dim resPrecio As String = String.Empty
        Dim intPrecio As Integer
        Dim noPrecios As New List(Of Integer)


        ' Throws if required boxes are zero; when esNuevo is True it also appends the boxes as a
        ' new group to lst.
        AgregarPrecio()

        If Not validacion = "" Then
            MsgBox(validacion)
        Else
            ' BuscaPoliza returns False when a poliza already exists for the date, and it has
            ' already warned the user.
            If BuscaPoliza(intEstacion, fechaPoliza, " PI") = False Then
                Exit Sub
            End If
            ' Only acts when an existing group is selected (esNuevo False): it writes the box
            ' values onto that group's rows in lst.
            ModificarPrecio()


            ' Exceptions here and in the loop reach the catch in the ClickBoton handler, which
            ' shows their message.
            If lst.Count = 0 Then Throw New Exception("Debe de Oprimir el botón de Nuevo para agregar las ventas de combustible.")
            ' Every row in lst is sent, not only the current group; the loop stops at the first
            ' reply that is not 1.
            For Each combustible As wsCreditos.clsVentaCombustible In lst
                resPrecio = Variables.wsCre.Registro_VentaCombustible_V2(intEstacion, fechaPoliza,
                                                            combustible.intProducto,
                                                            combustible.Precio,
                                                            combustible.Cantidad,
                                                            combustible.Total,
                                                            combustible.Jarreo,
                                                            combustible.intNoPrecio)
                ' The service replies with text; CInt throws if it is not numeric, and 1 means
                ' stored.
                intPrecio = CInt(resPrecio)

                If intPrecio <> 1 Then
                    Throw New Exception("No se pudo almacenar el precio en la base de datos.")
                End If
            Next
            MessageBox.Show("Operación correcta. Se guardaron los precios en la Base de Datos.", "MENSAJE DEL SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' After the reset, esNuevo stays True, so the next Guardar appends another group.
            limpiar()
            esNuevo = True
        End If
    End Sub

    ''' <summary>
    ''' Dispatches the bar's buttons by caption; any exception from the actions is shown as a
    ''' warning instead of escaping the event.
    ''' </summary>
    Private Sub CtrBarraMenusDinamico1_ClickBoton(ByVal Nombre As String) Handles BarraMenu.ClickBoton
        Try
            If Nombre = "Eliminar" Then


                ' Deleting is refused, with a warning, once a poliza is captured for the date.
                If BuscaPoliza(intEstacion, fechaPoliza, " PI") = False Then Exit Sub
                EliminarPrecio()
            End If
            If Nombre = "Nuevo" Then
                NuevoPrecio()
            End If
            If Nombre = "Editar" Then
                Editar()
            End If
            If Nombre = "Guardar" Then
                Guardar()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "MENSAJE DEL SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try


    End Sub

    Private Sub BarraMenu_Cerrar() Handles BarraMenu.Cerrar
        Me.Close()
    End Sub

#End Region

#Region "Metodos"
    ''' <summary>
    ''' Resets the sixteen product boxes to "0.00" and puts focus on the Magna litres box.
    ''' </summary>
    Private Sub limpiar()
        txtDevDiesel.Text = "0.00"
        txtDevMagna.Text = "0.00"
        txtDevMarino.Text = "0.00"
        txtDevPremium.Text = "0.00"
        txtLitrosDiesel.Text = "0.00"
        txtLitrosMagna.Text = "0.00"
        txtLitrosMarino.Text = "0.00"
        txtLitrosPremium.Text = "0.00"
        txtPesosDiesel.Text = "0.00"
        txtPesosMagna.Text = "0.00"
        txtPesosMarino.Text = "0.00"
        txtPesosPremium.Text = "0.00"
        txtPrecioDiesel.Text = "0.00"
        txtPrecioMagna.Text = "0.00"
        txtPrecioMarino.Text = "0.00"
        txtPrecioPremium.Text = "0.00"
        txtLitrosMagna.Select()

        Dim controles As New List(Of Control)
        ' Any TextBox whose Tag is "-1" is also zeroed and disabled; HabilitarEdicion re-enables
        ' the same set.
        For Each netTextBox As TextBox In FindControlRecursive(controles, Me, GetType(TextBox))
            If netTextBox.Tag IsNot Nothing Then
                If netTextBox.Tag.Equals("-1") Then
                    netTextBox.Text = "0.00"
                    netTextBox.Enabled = False
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Enables or disables exactly the boxes tagged "-1", the same set limpiar disables.
    ''' </summary>
    Private Sub HabilitarEdicion(ByVal pHabilitado As Boolean)
        Dim controles As New List(Of Control)
        For Each netTextBox As TextBox In FindControlRecursive(controles, Me, GetType(TextBox))
            If netTextBox.Tag IsNot Nothing Then
                If netTextBox.Tag.Equals("-1") Then
                    netTextBox.Enabled = pHabilitado
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' On leaving any price or litres box the value is validated, then all four amounts are
    ''' recalculated, e.g. price 22.50 and litres 100 give 2,250.00.
    ''' </summary>
    Private Sub frmCapturaCombustible_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLitrosMagna.LostFocus, txtPrecioPremium.LostFocus, txtPrecioMagna.LostFocus, txtPrecioDiesel.LostFocus, txtLitrosPremium.LostFocus, txtLitrosDiesel.LostFocus, txtPrecioMarino.LostFocus, txtLitrosMarino.LostFocus
        validacion = ""
        valida_texto(sender)

        If validacion <> "" Then
            ' On a bad value, the message is shown and the amounts keep their old values.
            MsgBox(validacion)
        Else
            txtPesosDiesel.Text = FormatNumber(CDbl(txtPrecioDiesel.Text) * CDbl(txtLitrosDiesel.Text))
            txtPesosMagna.Text = FormatNumber(CDbl(txtPrecioMagna.Text) * CDbl(txtLitrosMagna.Text))
            txtPesosMarino.Text = FormatNumber(CDbl(txtPrecioMarino.Text) * CDbl(txtLitrosMarino.Text))
            txtPesosPremium.Text = FormatNumber(CDbl(txtPrecioPremium.Text) * CDbl(txtLitrosPremium.Text))
        End If
    End Sub
    ''' <summary>
    ''' sender arrives as Object and is passed as a TextBox; it returns True or False as Object.
    ''' </summary>
    Public Function valida_texto(ByRef txt As TextBox)
        If Not IsNumeric(txt.Text) Then
            ' The message names the box without its prefix, e.g. txtLitrosMagna shows as
            ' LitrosMagna.
            validacion = "Dato invalido, Revise nuevamente:" & Replace(txt.Name, "txt", "")
            ' The box is reset to "0.00" and focus moves on, so the CDbl calls in the caller never
            ' see non-numeric text.
            txt.Text = "0.00"
            SendKeys.Send("{TAB}")
            Return False
        End If

        ' Normalises input to two decimals, e.g. "12.5" becomes "12.50", so the "0.00" text
        ' comparisons elsewhere match.
        txt.Text = FormatNumber(txt.Text, 2)
        validacion = ""
        Return True

    End Function

    Public Sub BuscaVentas(ByVal strEstacion As String, ByVal datfecha As Date)
        Dim blnDatos As Boolean = 0
        Dim precio As Integer = 0
        Try
            limpiar()

            ' Reloads all groups for the station and date; a failure, or a Nothing reply reaching
            ' AddRange, is caught below and shown in full.
            Dim arrVenta As wsCreditos.clsVentaCombustible() = Variables.wsCre.Consulta_Poliza_VentaCombustible_V2(strEstacion, datfecha)
            lst = New List(Of wsCreditos.clsVentaCombustible)
            lst.AddRange(arrVenta)
            ' Binding the combo normally selects its first group and raises SelectedIndexChanged,
            ' which fills the boxes and sets esNuevo False.
            EstablecerCombo()

            ' With no groups the selection stays empty, precio stays 0, and normally no row
            ' matches, so the "no sale" message appears.
            If cmbPrecio.SelectedValue IsNot Nothing Then precio = cmbPrecio.SelectedValue

            ' Only rows of the selected group are shown; products 1 to 4 map to Premium, Magna,
            ' Diesel and Marino.
            For Each venta As wsCreditos.clsVentaCombustible In lst.FindAll(Function(x) x.intNoPrecio = precio)
                blnDatos = 1
                If venta.intProducto = 1 Then
                    txtPrecioPremium.Text = FormatNumber(venta.Precio, 2)
                    txtLitrosPremium.Text = FormatNumber(venta.Cantidad, 2)
                    txtPesosPremium.Text = FormatNumber(venta.Total, 2)
                    txtDevPremium.Text = FormatNumber(venta.Jarreo, 2)
                End If
                If venta.intProducto = 2 Then
                    txtPrecioMagna.Text = FormatNumber(venta.Precio, 2)
                    txtLitrosMagna.Text = FormatNumber(venta.Cantidad, 2)
                    txtPesosMagna.Text = FormatNumber(venta.Total, 2)
                    txtDevMagna.Text = FormatNumber(venta.Jarreo, 2)
                End If
                If venta.intProducto = 3 Then
                    txtPrecioDiesel.Text = FormatNumber(venta.Precio, 2)
                    txtLitrosDiesel.Text = FormatNumber(venta.Cantidad, 2)
                    txtPesosDiesel.Text = FormatNumber(venta.Total, 2)
                    txtDevDiesel.Text = FormatNumber(venta.Jarreo, 2)
                End If
                If venta.intProducto = 4 Then
                    txtPrecioMarino.Text = FormatNumber(venta.Precio, 2)
                    txtLitrosMarino.Text = FormatNumber(venta.Cantidad, 2)
                    txtPesosMarino.Text = FormatNumber(venta.Total, 2)
                    txtDevMarino.Text = FormatNumber(venta.Jarreo, 2)
                End If
            Next
            If blnDatos = 0 Then MsgBox("No se ha registrado la Venta este dia!")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when Poliza_Capturada returns no element; any element or any exception
    ''' gives False and the warning.
    ''' </summary>
    Public Function BuscaPoliza(ByVal strEstacion As String, ByVal datfecha As Date, ByVal strTipo As String)
        Dim La_Poliza As wsCreditos.clsPoliza()
        Dim resultado As Boolean = True

        Try
            La_Poliza = Variables.wsCre.Poliza_Capturada(strEstacion, datfecha, strTipo)
            For Each poliza As wsCreditos.clsPoliza In La_Poliza
                resultado = False
            Next

        Catch ex As Exception
            MsgBox(ex.ToString())
            resultado = False
        End Try
        If Not resultado Then
            MsgBox("Eliminar poliza antes de modificar!")
        End If
        Return resultado
    End Function
    ''' <summary>
    ''' Deletes the selected price group on the service, then reloads everything so lst and the
    ''' combo match the server.
    ''' </summary>
    Private Sub EliminarPrecio()

        If cmbPrecio.SelectedValue IsNot Nothing Then
            Dim noPrecio As Integer = CInt(cmbPrecio.SelectedValue)
            Dim listaEliminar As List(Of wsCreditos.clsVentaCombustible) = lst.FindAll(Function(x) x.intNoPrecio = noPrecio)

            If listaEliminar IsNot Nothing Then
                Dim respuesta As wsCreditos.RespuestaOperacion() = Variables.wsCre.Eliminar_VentaCombustible(intEstacion, fechaPoliza, noPrecio)
                If respuesta IsNot Nothing Then
                    ' Only the first reply element is read; on failure its Mensaje is thrown to
                    ' the ClickBoton handler.
                    If respuesta.FirstOrDefault.Resultado Then
                        BuscaVentas(intEstacion, fechaPoliza)
                        MessageBox.Show("Precio eliminado.", "MENSAJE DEL SISTEMA", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        Throw New Exception(respuesta.FirstOrDefault.Mensaje)
                    End If
                End If
            End If
        Else
            ' No group is selected, e.g. when lst is empty and the combo has no items.
            Throw New Exception("Debe seleccionar un elemento antes de eliminarlo.")
        End If

    End Sub
    ''' <summary>
    ''' Validates the boxes, then, only when esNuevo is True, appends one row per product whose
    ''' return or price is not "0.00", all with the same new group number.
    ''' </summary>
    Private Sub AgregarPrecio()
        Dim np As Integer = 0
        Dim mensaje As String = String.Empty
        If Not ValidarTextBox(mensaje) Then Throw New Exception(mensaje)
        If Not esNuevo Then Exit Sub

        ' The new group is the highest existing number plus one, e.g. groups 1 and 2 give 3, and
        ' an empty lst gives 1.
        Dim precios As List(Of Integer) = lst.Select(Function(x) x.intNoPrecio).Distinct.ToList
        If precios.Count > 0 Then np = precios.Max
        ' The check is an exact text comparison, which relies on valida_texto formatting values as
        ' "0.00".
        If Not txtDevMagna.Text.Equals("0.00") Or Not txtPrecioMagna.Text.Equals("0.00") Then
            Dim magna As New wsCreditos.clsVentaCombustible
            magna.intNoPrecio = np + 1
            magna.intProducto = 2
            magna.Precio = CDbl(txtPrecioMagna.Text)
            magna.Cantidad = CDbl(txtLitrosMagna.Text)
            magna.Total = CDbl(txtPesosMagna.Text)
            magna.Jarreo = CDbl(txtDevMagna.Text)

            lst.Add(magna)
        End If

        If Not txtDevPremium.Text.Equals("0.00") Or Not txtPrecioPremium.Text.Equals("0.00") Then
            Dim premium As New wsCreditos.clsVentaCombustible
            premium.intNoPrecio = np + 1
            premium.intProducto = 1
            premium.Precio = CDbl(txtPrecioPremium.Text)
            premium.Cantidad = CDbl(txtLitrosPremium.Text)
            premium.Total = CDbl(txtPesosPremium.Text)
            premium.Jarreo = CDbl(txtDevPremium.Text)

            lst.Add(premium)

        End If

        If Not txtDevDiesel.Text.Equals("0.00") Or Not txtPrecioDiesel.Text.Equals("0.00") Then
            Dim diesel As New wsCreditos.clsVentaCombustible
            diesel.intNoPrecio = np + 1
            diesel.intProducto = 3
            diesel.Precio = CDbl(txtPrecioDiesel.Text)
            diesel.Cantidad = CDbl(txtLitrosDiesel.Text)
            diesel.Total = CDbl(txtPesosDiesel.Text)
            diesel.Jarreo = CDbl(txtDevDiesel.Text)

            lst.Add(diesel)
        End If

        If Not txtDevMarino.Text.Equals("0.00") Or Not txtPrecioMarino.Text.Equals("0.00") Then
            Dim marino As New wsCreditos.clsVentaCombustible
            marino.intProducto = 4
            marino.intNoPrecio = np + 1
            marino.Precio = CDbl(txtPrecioMarino.Text)
            marino.Cantidad = CDbl(txtLitrosMarino.Text)
            marino.Total = CDbl(txtPesosMarino.Text)
            marino.Jarreo = CDbl(txtDevMarino.Text)

            lst.Add(marino)
        End If

        ' Rebinds the combo so the new group appears, then zeroes every box without changing which
        ' are enabled.
        EstablecerCombo()
        LimpiarControles(Me)
        txtLitrosMagna.Select()
    End Sub
    ''' <summary>
    ''' Enables capture, zeroes the boxes and switches Guardar to appending a new group.
    ''' </summary>
    Private Sub NuevoPrecio()
        HabilitarEdicion(True)
        LimpiarControles(Me)
        esNuevo = True
        txtLitrosMagna.Select()

    End Sub

    ''' <summary>
    ''' The four Modificar methods copy one product's boxes onto its row; a product with no row in
    ''' the group (Nothing) is skipped.
    ''' </summary>
    Private Sub ModificarPremium(ByVal premium As wsCreditos.clsVentaCombustible)
        If premium IsNot Nothing Then
            premium.Precio = CDbl(txtPrecioPremium.Text)
            premium.Cantidad = CDbl(txtLitrosPremium.Text)
            premium.Total = CDbl(txtPesosPremium.Text)
            premium.Jarreo = CDbl(txtDevPremium.Text)

        End If
    End Sub

    Private Sub ModificarMagna(ByVal magna As wsCreditos.clsVentaCombustible)
        If magna IsNot Nothing Then
            magna.Precio = CDbl(txtPrecioMagna.Text)
            magna.Cantidad = CDbl(txtLitrosMagna.Text)
            magna.Total = CDbl(txtPesosMagna.Text)
            magna.Jarreo = CDbl(txtDevMagna.Text)

        End If
    End Sub

    Private Sub ModificarDiesel(ByVal diesel As wsCreditos.clsVentaCombustible)
        If diesel IsNot Nothing Then
            diesel.Precio = CDbl(txtPrecioDiesel.Text)
            diesel.Cantidad = CDbl(txtLitrosDiesel.Text)
            diesel.Total = CDbl(txtPesosDiesel.Text)
            diesel.Jarreo = CDbl(txtDevDiesel.Text)
        End If
    End Sub

    Private Sub ModificarMarino(ByVal marino As wsCreditos.clsVentaCombustible)
        If marino IsNot Nothing Then
            marino.Precio = CDbl(txtPrecioMarino.Text)
            marino.Cantidad = CDbl(txtLitrosMarino.Text)
            marino.Total = CDbl(txtPesosMarino.Text)
            marino.Jarreo = CDbl(txtDevMarino.Text)
        End If
    End Sub

    Private Sub ModificarPrecio()
        If cmbPrecio.SelectedValue IsNot Nothing Then
            Dim noPrecio As Integer = CInt(cmbPrecio.SelectedValue)
            ' A new group has no rows in lst yet, so there is nothing to update here.
            If esNuevo Then
                Exit Sub
            End If
            Dim listaModificar As List(Of wsCreditos.clsVentaCombustible) = lst.FindAll(Function(x) x.intNoPrecio = noPrecio)

            Dim mensaje As String = String.Empty
            ' If required boxes are zero the update is skipped quietly; AgregarPrecio has already
            ' thrown for the same case in Guardar.
            If Not ValidarTextBox(mensaje) Then Exit Sub

            If listaModificar IsNot Nothing Then
                Dim diesel As wsCreditos.clsVentaCombustible = listaModificar.Find(Function(x) x.intProducto = 3)

                Dim magna As wsCreditos.clsVentaCombustible = listaModificar.Find(Function(x) x.intProducto = 2)

                Dim premium As wsCreditos.clsVentaCombustible = listaModificar.Find(Function(x) x.intProducto = 1)

                Dim marino As wsCreditos.clsVentaCombustible = listaModificar.Find(Function(x) x.intProducto = 4)

                ModificarPremium(premium)
                ModificarMagna(magna)
                ModificarDiesel(diesel)
                ModificarMarino(marino)

            End If
        End If
    End Sub

    ''' <summary>
    ''' The four Establecer methods copy one row into its product's boxes at two decimals; with no
    ''' row, the boxes keep their previous values.
    ''' </summary>
    Private Sub EstablecerPremium(ByVal premium As wsCreditos.clsVentaCombustible)
        If premium IsNot Nothing Then
            txtPrecioPremium.Text = FormatNumber(premium.Precio, 2)
            txtLitrosPremium.Text = FormatNumber(premium.Cantidad, 2)
            txtPesosPremium.Text = FormatNumber(premium.Total, 2)
            txtDevPremium.Text = FormatNumber(premium.Jarreo, 2)

        End If
    End Sub

    Private Sub EstablecerMagna(ByVal magna As wsCreditos.clsVentaCombustible)
        If magna IsNot Nothing Then
            txtPrecioMagna.Text = FormatNumber(magna.Precio, 2)
            txtLitrosMagna.Text = FormatNumber(magna.Cantidad, 2)
            txtPesosMagna.Text = FormatNumber(magna.Total, 2)
            txtDevMagna.Text = FormatNumber(magna.Jarreo, 2)
        End If
    End Sub

    Private Sub EstablecerDiesel(ByVal diesel As wsCreditos.clsVentaCombustible)
        If diesel IsNot Nothing Then
            txtPrecioDiesel.Text = FormatNumber(diesel.Precio, 2)
            txtLitrosDiesel.Text = FormatNumber(diesel.Cantidad, 2)
            txtPesosDiesel.Text = FormatNumber(diesel.Total, 2)
            txtDevDiesel.Text = FormatNumber(diesel.Jarreo, 2)
        End If
    End Sub

    Private Sub EstablecerMarino(ByVal marino As wsCreditos.clsVentaCombustible)
        If marino IsNot Nothing Then
            txtPrecioMarino.Text = FormatNumber(marino.Precio, 2)
            txtLitrosMarino.Text = FormatNumber(marino.Cantidad, 2)
            txtPesosMarino.Text = FormatNumber(marino.Total, 2)
            txtDevMarino.Text = FormatNumber(marino.Jarreo, 2)
        End If
    End Sub

    ''' <summary>
    ''' Shows the chosen group's rows and marks the form as editing that existing group.
    ''' </summary>
    Private Sub CambiarPrecioComboBox()

        If cmbPrecio.SelectedValue IsNot Nothing Then
            Dim noPrecioSeleccionado As Integer = CInt(cmbPrecio.SelectedValue)

            esNuevo = False

            Dim listaPrecio As List(Of wsCreditos.clsVentaCombustible) = lst.FindAll(Function(x) x.intNoPrecio = noPrecioSeleccionado)
            If listaPrecio IsNot Nothing Then
                Dim premium As wsCreditos.clsVentaCombustible = listaPrecio.Find(Function(x) x.intProducto = 1)
                EstablecerPremium(premium)
                Dim magna As wsCreditos.clsVentaCombustible = listaPrecio.Find(Function(x) x.intProducto = 2)
                EstablecerMagna(magna)
                Dim diesel As wsCreditos.clsVentaCombustible = listaPrecio.Find(Function(x) x.intProducto = 3)
                EstablecerDiesel(diesel)
                Dim marino As wsCreditos.clsVentaCombustible = listaPrecio.Find(Function(x) x.intProducto = 4)
                EstablecerMarino(marino)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recursively zeroes every TextBox in the control tree, including amounts and returns, but
    ''' unlike limpiar leaves Enabled unchanged.
    ''' </summary>
    Private Shared Sub LimpiarControles(ByVal control As Control)
        For Each ctl As Control In control.Controls
            If TypeOf ctl Is TextBox Then
                ctl.Text = "0.00"
            End If
            LimpiarControles(ctl)
        Next ctl
    End Sub

    ''' <summary>
    ''' Collects a message for each required box still at "0.00" and returns True only when none is,
    ''' e.g. Magna litres at zero adds the Magna litres message.
    ''' </summary>
    Private Function ValidarTextBox(ByRef mensaje As String) As Boolean

        mensaje = String.Empty
        If txtPesosPremium.Text = "0.00" Then mensaje &= "Debe de establecer el precio al producto Premium."
        If txtPrecioMagna.Text = "0.00" Then mensaje &= "Debe de establecer el precio al producto Magna."
        If txtLitrosPremium.Text = "0.00" Then mensaje &= "Debe de establecer los litros de Premium."
        If txtLitrosMagna.Text = "0.00" Then mensaje &= "Debe de establecer los litros de Magna."

        Return String.IsNullOrEmpty(mensaje)
    End Function

    ''' <summary>
    ''' Clears the old binding, then binds the distinct group numbers from lst, e.g. rows in groups
    ''' 1, 1, 2 give items 1 and 2.
    ''' </summary>
    Private Sub EstablecerCombo()
        cmbPrecio.DataSource = Nothing
        Dim lista As List(Of Integer) = lst.Select(Function(x) x.intNoPrecio).Distinct.ToList
        cmbPrecio.DataSource = lista
    End Sub

    ''' <summary>
    ''' Any error while filling the boxes is shown as a warning instead of escaping the event.
    ''' </summary>
    Private Sub cmbPrecio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrecio.SelectedIndexChanged
        Try
            CambiarPrecioComboBox()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Mensaje del Sistema", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#End Region

End Class
