' Drives the service screen for one active repair. Load reads the repair whose Id sits in the
' hidden txtID, fills the header fields and binds the task, equipment and parts grids. It then
' enables the Reparacion/Presupuestar or Aprobar/Desaprobar options according to the repair's
' state text. Picking tasks and parts by double-click or Enter sets discounted labour and parts
' amounts, while the four ValueChanged handlers keep each pesos field and its dollar pair in step
' through DolarActual and rebuild both grand totals. Guardar writes the chosen state and amounts
' through oequiposactivos, inserts the grdRepUsados rows into RepuestosUtilizados and hands
' control back to FormReparaciones.
Imports CapaNegocio
Imports CapaAccesoDatos.ProveedorDeDatos

Public Class FormServicio
    ''' <summary>
    ''' Business objects kept for the form's lifetime, so filters set on them in Load (Id, Equipo,
    ''' Serie, Orden) are still in place when the grid refresh methods query them.
    ''' </summary>
    Dim oTareas As New Tareas()
    Dim oequipos As New Equipos()
    Dim oRepuestos As New Repuestos()
    Dim oRepuestosUtilizados As New Reparacion()
    ''' <summary>
    ''' Holds the repair record: Load fills it from the database, and btnGuardar_Click overwrites
    ''' its state and amounts before GuardarReparacion.
    ''' </summary>
    Dim oequiposactivos As New EquiposActivos()
    Dim oOrdenes As New Ordenes()
    Dim Serie As Boolean
    ''' <summary>
    ''' Exchange rate taken from the main menu in Load. Dollar amounts are multiplied by it to get
    ''' pesos, and pesos are divided by it to get dollars.
    ''' </summary>
    Dim DolarActual As Double = 0
    ''' <summary>
    ''' Number given to the next row added to grdRepUsados by a pick. It starts at 1, so it stays
    ''' one more than the rows picked and not deleted in this session, and grdRepUsados_KeyDown uses
    ''' it to find the last added row.
    ''' </summary>
    Dim contador As Integer = 1
    ''' <summary>
    ''' Set when a REPARADO device is repaired or quoted again: btnGuardar_Click then deletes its stored
    ''' used parts before it inserts the grid rows, so leaving without saving keeps them.
    ''' </summary>
    Dim BorrarRepuestosUtilizados As Boolean

    ''' <summary>
    ''' Asks for confirmation, then closes this form and shows FormReparaciones again; nothing
    ''' entered here is saved.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If MsgBox("¿Esta seguro que desea regresar al menu principal?. Los datos ingresados en la reparacion se perderan.", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Información del Sistema") = MsgBoxResult.Yes Then

            Me.Close()
            Me.Dispose()
            FormReparaciones.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the grid columns, then loads the repair and sets up the options for its state. The
    ''' rate text from MenuPrincipal is converted implicitly to Double, so a non-numeric rate makes
    ''' Load throw.
    ''' </summary>
    Private Sub FormServicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Aca captura el dolar actual
        DolarActual = MenuPrincipal.txtDolar.Text

        ' txtID holds the repair Id but stays hidden; its value is read below to choose the repair
        ' to load.
        txtID.Visible = False

        'GRILLA DE TAREAS
        With grdTareas
            ' Columns are declared by hand with AutoGenerateColumns off. DataPropertyName maps
            ' each column to a field of the bound table, and the pick handlers read the
            ' description as Cells(1), so this column order matters.
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AutoGenerateColumns = False
            .MultiSelect = False

            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDTarea"
                .Item(0).Visible = False
                .Item(0).Width = 20

                .Add("cTarea", "Tarea")
                .Item(1).DataPropertyName = "Descripcion"
                .Item(1).Width = 397

            End With
        End With

        'GRILLA DE EQUIPOS
        With grdEquipos
            ' FullRowSelect lets SelectedRows.Item(0) return the chosen equipment; Load and the
            ' SolicitudRepuestos inserts read its Cells(0), the IDEquipo.
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Width = 30

                .Add("cEquipo", "Equipo")
                .Item(1).DataPropertyName = "Modelo"
                .Item(1).Width = 170

                .Add("cDescripcion", "Descripción")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Visible = False
                .Item(2).Width = 300

            End With

        End With

        'Se ActualizanLosequipos
        ActualizarEquipos()

        'GRILLA DE REPUESTOS
        With grdRepUsados
            ' This column order is what Rows.Add and Guardar rely on: 0 row number, 1 P/N, 2
            ' description, 3 discounted price, which every total loop sums.
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AutoGenerateColumns = False
            .MultiSelect = False

            With .Columns
                .Add("cId", "#")
                .Item(0).DataPropertyName = "ID"
                .Item(0).Width = 20

                .Add("cNumeroparte", "P/N")
                .Item(1).DataPropertyName = "NroParte"
                .Item(1).Width = 100

                .Add("cDescripcion", "Descripcion")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Width = 180

                .Add("cPrecioVenta", "P.Venta")
                .Item(3).DataPropertyName = "PrecioVenta"
                .Item(3).Width = 60
            End With
        End With

        'GRILLA DE REPUESTOS
        With grdRepuestos
            ' The pick handlers read these indexes directly: 1 P/N, 2 description, 3 stock
            ' compared with "0", 5 list price to discount. Stock and purchase price are hidden but
            ' still carry values.
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AutoGenerateColumns = False
            .MultiSelect = False

            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDRepuesto"
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cNumeroparte", "P/N")
                .Item(1).DataPropertyName = "NroParte"
                .Item(1).Width = 90

                .Add("cDescripcion", "Descripcion")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Width = 243

                .Add("cStock", "Stock")
                .Item(3).DataPropertyName = "Stock"
                .Item(3).Visible = False
                .Item(3).Width = 40

                .Add("cCompra", "Compra")
                .Item(4).DataPropertyName = "Compra"
                .Item(4).Visible = False
                .Item(4).Width = 50

                .Add("cVenta", "P.Lista")
                .Item(5).DataPropertyName = "Venta"
                .Item(5).Width = 60
            End With
        End With


        'No seleccionar filas al iniciar 
        grdTareas.ClearSelection()
        grdRepuestos.ClearSelection()

        ' The repair chosen by Id is loaded into oequiposactivos, whose properties then fill the
        ' header and amount fields below.
        oequiposactivos.Id = txtID.Text
        oequiposactivos.CargarReparaciones()

        txtOrden.Text = oequiposactivos.Numero
        txtEquipo.Text = oequiposactivos.Equipo
        txtFalla.Text = oequiposactivos.Falla
        txtEmpresa.Text = oequiposactivos.Empresa
        txtFechaIngreso.Text = oequiposactivos.FechaIngreso
        txtSector.Text = oequiposactivos.Sector

        txtEstadoReparacion.Text = oequiposactivos.Estado


        txtTareaRealizada.Text = oequiposactivos.Tarea
        TxtTotalMO.Text = oequiposactivos.ManoObra
        ' Dollar labour is derived with the rate stored on the repair, not DolarActual. It is left
        ' untouched when either stored Dolares or Dolar is zero, which also keeps the division off
        ' zero. Example: 45000 pesos at a stored rate of 1000 gives 45.
        If oequiposactivos.Dolares <> 0 And oequiposactivos.Dolar <> 0 Then
            TxtTotalMO2.Text = TxtTotalMO.Text / oequiposactivos.Dolar
        End If


        TxtTotalRep.Text = oequiposactivos.Repuestos
        ' Parts are stored in dollars, so pesos come from the stored rate: 20 at 1000 gives 20000,
        ' and a stored rate of zero gives 0.
        TxtTotalRep2.Text = TxtTotalRep.Text * oequiposactivos.Dolar
        txtPesos.Value = oequiposactivos.Pesos
        txtDolares.Value = oequiposactivos.Dolares

        oTareas.Id = "1"


        ActualizarGrillaTareas()


        ' The equipment is looked up by the model text of the repair. The dataset is cleared first
        ' so that BuscarEquipo's result replaces the full list bound by ActualizarEquipos.
        oequipos.Equipo = txtEquipo.Text
        oequipos.dataset.Clear()



        'Se hace una consulta por cod. de articulo al producto seleccionado
        BuscarEquipo()
        ' The first selected equipment row supplies the Id for the parts lookup. With no row
        ' selected, Item(0) throws and Load stops here.
        oRepuestos.Id = grdEquipos.SelectedRows.Item(0).Cells(0).Value


        'Se Actualiza la Grilla segun el precio de lista correspondiente al Cliente
        ActualizarGrillaRepuestos()

        'Se Inhabilitan Objetos de la grilla Equipos
        'Se lo Inhabilita porque se toma el equipo de la grilla de las reparaciones activas
        'Tambien se inhabilitan las grillas de repuestos y tareas hasta elegir la tarea a realizar
        grdEquipos.Visible = False
        grdRepuestos.Enabled = False
        grdTareas.Enabled = False
        btnGuardar.Visible = False

        'Consulta para obtener Descuentos Cliente
        Dim oDescCliente As New Descuentos
        ' Discount percentages are looked up by company name and kept as text in txtDescMO and
        ' txtDescRep; the pick handlers convert them and divide by 100.
        oDescCliente.RazonSocialCliente = txtEmpresa.Text
        oDescCliente.BuscarDescuentoCliente()

        txtDescMO.Text = oDescCliente.DescMO
        txtDescRep.Text = oDescCliente.DescREP

        ' PENDIENTE: only repair or quote can be chosen, and the grids and Guardar stay off until
        ' one of those options is checked.
        If txtEstadoReparacion.Text = "PENDIENTE" Then

            rdPresupuestar.Enabled = True
            rdReparacion.Enabled = True
            rdAprobar.Enabled = False
            rdDesaprobar.Enabled = False
        End If

        ' PRESUPUESTADO: only approval or rejection is allowed and the amounts are locked. The
        ' quoted parts are loaded read-only by order and serial, so Guardar writes them back with
        ' the new state.
        If txtEstadoReparacion.Text = "PRESUPUESTADO" Then

            rdPresupuestar.Enabled = False
            rdReparacion.Enabled = False
            rdAprobar.Enabled = True
            rdDesaprobar.Enabled = True
            btnGuardar.Visible = True
            TxtTotalMO.Enabled = False
            TxtTotalMO2.Enabled = False
            TxtTotalRep.Enabled = False
            TxtTotalRep2.Enabled = False
            txtDolares.Enabled = False
            txtPesos.Enabled = False

            oRepuestosUtilizados.Serie = txtSerie.Text
            oRepuestosUtilizados.Orden = txtOrden.Text
            'Aca se cargan los repuestos utilizados en la grilla
            ActualizarGrillaRepuestosUtilizados()
            grdRepUsados.Enabled = False

        End If

        ' REPARADO: the repair may be redone or quoted again. The amounts stay locked until
        ' rdReparacion or rdPresupuestar enables them, and the stored parts show until that reset
        ' clears the grid.
        If txtEstadoReparacion.Text = "REPARADO" Then

            rdPresupuestar.Enabled = True
            rdReparacion.Enabled = True
            rdAprobar.Enabled = False
            rdDesaprobar.Enabled = False

            TxtTotalMO.Enabled = False
            TxtTotalMO2.Enabled = False
            TxtTotalRep.Enabled = False
            TxtTotalRep2.Enabled = False
            txtDolares.Enabled = False
            txtPesos.Enabled = False

            oRepuestosUtilizados.Serie = txtSerie.Text
            oRepuestosUtilizados.Orden = txtOrden.Text
            'Aca se cargan los repuestos utilizados en la grilla
            ActualizarGrillaRepuestosUtilizados()
            grdRepUsados.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Maps the checked option to a state code, fills oequiposactivos and saves it, then writes the
    ''' used parts. With no option checked, Estado keeps the text loaded at Load.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        oequiposactivos.Id = txtID.Text


        ' Repair and quote save the same fields and differ only in the code, "6" or "8". With
        ' labour at 3000 pesos and 20 dollars of parts at DolarActual 1000, MO2 is 3, Rep2 is
        ' 20000, Dolares is 23 and Pesos is 23000. FechaEgreso is today as dd/MM/yyyy text.
        If rdReparacion.Checked = True Then
            oequiposactivos.Estado = "6"
            oequiposactivos.Tarea = txtTareaRealizada.Text
            oequiposactivos.FechaEgreso = Date.Now.ToString("dd/MM/yyyy")
            oequiposactivos.ManoObra = TxtTotalMO.Value
            oequiposactivos.Repuestos = TxtTotalRep.Value
            oequiposactivos.Dolares = TxtTotalMO2.Value + TxtTotalRep.Value
            oequiposactivos.Pesos = TxtTotalRep2.Value + TxtTotalMO.Value
            oequiposactivos.Dolar = DolarActual
            oequiposactivos.IDUsuario = VariablesGlobales.IDUsuario
        End If

        If rdPresupuestar.Checked = True Then
            oequiposactivos.Estado = "8"
            oequiposactivos.Tarea = txtTareaRealizada.Text
            oequiposactivos.FechaEgreso = Date.Now.ToString("dd/MM/yyyy")
            oequiposactivos.ManoObra = TxtTotalMO.Value
            oequiposactivos.Repuestos = TxtTotalRep.Value
            oequiposactivos.Dolares = TxtTotalMO2.Value + TxtTotalRep.Value
            oequiposactivos.Pesos = TxtTotalRep2.Value + TxtTotalMO.Value
            oequiposactivos.Dolar = DolarActual
            oequiposactivos.IDUsuario = VariablesGlobales.IDUsuario
        End If

        ' Approval changes only the code, so the task text and amounts saved are the ones loaded
        ' at Load.
        If rdAprobar.Checked = True Then
            oequiposactivos.Estado = "1"
        End If

        ' Rejection keeps the task text with a suffix and zeroes both grand totals, while the
        ' labour and parts fields keep their loaded values.
        If rdDesaprobar.Checked = True Then
            oequiposactivos.Estado = "9"
            oequiposactivos.Tarea = txtTareaRealizada.Text + " (PRESUPUESTO DESAPROBADO)"
            oequiposactivos.Dolares = 0
            oequiposactivos.Pesos = 0
        End If

        ' The repair record is saved first; the parts delete and inserts below run after the
        ' success message.
        oequiposactivos.GuardarReparacion()

        MsgBox("La reparacion ha sido cargada con exito en el sistema.! ", MsgBoxStyle.Information, "Informacion del Sistema")


        ' Set only by rdReparacion_CheckedChanged for a REPARADO repair. It removes every stored
        ' part for this order and serial, so the inserts below replace them instead of adding to
        ' them.
        If BorrarRepuestosUtilizados Then
            Dim sqldelete As String
            Try
                sqldelete = Nothing
                sqldelete = "DELETE FROM RepuestosUtilizados WHERE Orden = '" & TextoSql(txtOrden.Text) & "' AND Serie ='" & TextoSql(txtSerie.Text) & "'"

                Conexion.ExecuteNonQuery(sqldelete)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar los repuestos utilizados", ex)
            End Try
        End If

        Dim i As Integer
        ' This local contador hides the form field of the same name, so saving leaves the
        ' row-number counter unchanged.
        Dim contador As Integer = grdRepUsados.Rows.Count
        ' Runs one INSERT per grid row, including rows loaded at Load, and tags each with the
        ' state code just saved; an empty grid inserts nothing.
        For i = 0 To contador - 1 Step +1
            grdRepUsados.AllowUserToAddRows = False
            Dim sqlinsert As String
            Try
                sqlinsert = Nothing

                sqlinsert = "INSERT INTO RepuestosUtilizados(Orden, Serie, NroParte, Descripcion, PrecioVenta, Fecha,IDEstado) VALUES ('" & TextoSql(txtOrden.Text) & "','" & TextoSql(txtSerie.Text) & "', '" & TextoSql(grdRepUsados.Rows.Item(i).Cells(1).Value) & "' , '" & TextoSql(grdRepUsados.Rows.Item(i).Cells(2).Value) & "', '" & TextoSql(grdRepUsados.Rows.Item(i).Cells(3).Value) & "', '" & Now.ToString("dd/MM/yyyy") & "','" & TextoSql(oequiposactivos.Estado) & "')"

                Conexion.ExecuteNonQuery(sqlinsert)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al insertar o modificar una Reparacion", ex)
            End Try

        Next

        ' Close and Dispose end this form. FormReparaciones is then shown, and its grid is
        ' refreshed and recoloured so the new state appears.
        Me.Close()
        Me.Dispose()
        FormReparaciones.Visible = True
        FormReparaciones.ActualizarGrilla()
        FormReparaciones.ColorearGrilla()

    End Sub

    'Se utiliza para actualizar la grilla de Equipos.
    Friend Sub ActualizarEquipos()
        ' Each refresh method follows the same order: clear the bindings and selection, then set
        ' DataSource to the returned DataSet and DataMember to a table name in it.
        grdEquipos.Refresh()
        grdEquipos.DataBindings.Clear()
        grdEquipos.ClearSelection()
        grdEquipos.DataSource = oequipos.MostrarEquipos()
        grdEquipos.DataMember = "Equipos"
    End Sub

    'Se utiliza para actualizar la grilla de Tareas.
    Friend Sub ActualizarGrillaTareas()
        grdTareas.Refresh()
        grdTareas.DataBindings.Clear()
        grdTareas.ClearSelection()
        grdTareas.DataSource = oTareas.MostrarTareas()
        grdTareas.DataMember = "Tareas"
    End Sub

    'Se utuliza para actualizar la grilla de repuestos
    Friend Sub ActualizarGrillaRepuestos()
        grdRepuestos.Refresh()
        grdRepuestos.DataBindings.Clear()
        grdRepuestos.ClearSelection()
        grdRepuestos.DataSource = oRepuestos.VerRepuestoPorEquipo()
        ' DataMember has to equal the table name in the DataSet returned by VerRepuestoPorEquipo,
        ' commas and spaces included.
        grdRepuestos.DataMember = "Repuestos, PrecioRepuestos, EquRep"
    End Sub

    Friend Sub ActualizarGrillaRepuestosUtilizados()
        grdRepUsados.Refresh()
        grdRepUsados.DataBindings.Clear()
        grdRepUsados.ClearSelection()
        ' Reads the stored used parts filtered by the Serie and Orden set on oRepuestosUtilizados
        ' in Load.
        grdRepUsados.DataSource = oRepuestosUtilizados.VerRepuestoPorEquipoReparado()
        grdRepUsados.DataMember = "RepuestosUtilizados"
    End Sub


    ''' <summary>
    ''' Unbinds grdRepUsados so rows can be added by hand with Rows.Add; the radio handlers call it
    ''' before new parts are picked.
    ''' </summary>
    Friend Sub LimpiarGrillaRepuestosUtilizados()
        grdRepUsados.Refresh()
        grdRepUsados.DataBindings.Clear()
        grdRepUsados.ClearSelection()
        grdRepUsados.DataSource = Nothing
        grdRepUsados.DataMember = Nothing
    End Sub

    'Prepara un valor para insertarlo como texto dentro de una sentencia SQL
    Private Function TextoSql(ByVal valor As Object) As String
        ' Nothing and DBNull become an empty string. Any other value becomes text with each quote
        ' doubled, so O'Brien becomes O''Brien inside the quoted SQL literal.
        If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
        Return CStr(valor).Replace("'", "''")
    End Function


    'Se agrega un TRY Catch a este evento para controlar datos no validos
    Private Sub grdRepuestos_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRepuestos.CellDoubleClick

        'Aca calculamos el Dto antes de agregar el repuesto
        Dim montoFinal As String = ""
        Dim montoFinal2 As Double = 0

        ' The selected part's list price in column 5 loses txtDescRep percent: 50 with a 10
        ' discount gives 50 - 500/100 = 45. The result is kept as text and added to the grid that
        ' way.
        montoFinal = grdRepuestos.SelectedRows.Item(0).Cells(5).Value - ((txtDescRep.Text * grdRepuestos.SelectedRows.Item(0).Cells(5).Value) / 100)
        montoFinal2 = montoFinal


        'Aca verificamos si el repuesto seleccionado tiene stock:
        'Si no posee stock, se da de alta en SolicitudRepuestos.


        If grdRepuestos.SelectedRows.Item(0).Cells(3).Value = "0" Then
            ' A part whose stock cell equals "0" is queued in SolicitudRepuestos with the selected
            ' equipment Id, today's date and the logged user. Unlike the Enter path, no message is
            ' shown.
            Dim sqlinsert As String
            sqlinsert = "INSERT INTO SolicitudRepuestos(NroParte, Descripcion, IDEquipo, Fecha, Solicito) VALUES ('" & TextoSql(grdRepuestos.SelectedRows.Item(0).Cells(1).Value) & "','" & TextoSql(grdRepuestos.SelectedRows.Item(0).Cells(2).Value) & "', '" & TextoSql(grdEquipos.SelectedRows.Item(0).Cells(0).Value) & "' , '" & Now.ToString("dd/MM/yyyy") & "' , '" & TextoSql(VariablesGlobales.UsuarioLogueado) & "')"
            Try
                Conexion.ExecuteNonQuery(sqlinsert)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al insertar o modificar un repuestos en la Solicitud de Repuestos ", ex)
            End Try

        End If

        ' The new row takes its number from contador; P/N and description come from the part, and
        ' the price is the discounted amount.
        grdRepUsados.Rows.Add(contador, grdRepuestos.SelectedRows.Item(0).Cells(1).Value, grdRepuestos.SelectedRows.Item(0).Cells(2).Value, montoFinal)
        contador = contador + 1

        'A los totales se los limpia
        txtPesos.Value = 0
        txtDolares.Value = 0
        'Y los otros dos totales tambien   
        TxtTotalRep.Value = 0
        TxtTotalRep2.Value = 0

        ' The totals are zeroed and rebuilt from the grid, so the result doesn't depend on earlier
        ' sums. Each Value assignment can also run the ValueChanged handlers below.
        grdRepUsados.AllowUserToAddRows = False
        Try
            ' The parts total is rebuilt from every row's price in column 3, as the Enter path does.
            For i As Integer = 0 To grdRepUsados.Rows.Count - 1
                TxtTotalRep.Value = TxtTotalRep.Value + CDbl(grdRepUsados.Rows(i).Cells(3).Value)
            Next
            ' After the sum, parts in pesos come from DolarActual, e.g. 45 dollars at 1000 gives
            ' 45000, and both grand totals add the labour fields.
            TxtTotalRep2.Value = TxtTotalRep.Value * DolarActual
            txtPesos.Value = TxtTotalMO.Value + TxtTotalRep2.Value
            txtDolares.Value = TxtTotalMO2.Value + TxtTotalRep.Value
        Catch ex As Exception
            Throw New ApplicationException("Fallo al calcular el monto de la reparacion", ex)
        End Try


    End Sub


    ''' <summary>
    ''' Appends the chosen task's description to txtTareaRealizada with no separator. It then sets
    ''' labour from the first cell of the first row returned by VerManoObra, which is multiplied by
    ''' DolarActual. Each pick replaces labour rather than adding to it, while the task text keeps
    ''' growing.
    ''' </summary>
    Private Sub grdTareas_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdTareas.CellDoubleClick

        Dim ds As DataSet
        Dim ManoObra As New CapaNegocio.ManoObra()
        ds = ManoObra.VerManoObra()
        ' Price is read as text and converted implicitly when multiplied; an empty result set
        ' makes Rows(0) throw.
        Dim Price As String = ds.Tables(0).Rows(0).Item(0)
        txtTareaRealizada.Text = txtTareaRealizada.Text + grdTareas.SelectedRows.Item(0).Cells(1).Value

        ' Labour is set to zero first, so a task outside the three hourly cases below leaves
        ' labour at zero.
        Dim montoFinal As Double = 0
        Dim montoFinal2 As String = 0
        montoFinal = montoFinal2


        'A los totales se los limpia
        TxtTotalMO.Text = montoFinal
        TxtTotalMO2.Text = TxtTotalMO.Text / DolarActual
        ' Only these three exact descriptions set labour, as hours times Price times DolarActual
        ' less txtDescMO percent. With Price 30, rate 1000 and 10 percent, two hours give 60000 -
        ' 6000 = 54000 pesos and 54 dollars.
        Select Case CStr(grdTareas.SelectedRows.Item(0).Cells(1).Value)
            Case "Mano de Obra (1 hora)"

                Dim montoFinal3 As Double = 0
                Dim montoFinal4 As String
                montoFinal4 = (Price * DolarActual) - ((txtDescMO.Text * (Price * DolarActual)) / 100)
                montoFinal3 = montoFinal4
                TxtTotalMO.Text = montoFinal3
                TxtTotalMO2.Text = TxtTotalMO.Text / DolarActual

            Case "Mano de Obra (2 horas)"

                Dim montoFinal3 As Double = 0
                Dim montoFinal4 As String
                montoFinal4 = (Price * 2 * DolarActual) - ((txtDescMO.Text * (Price * 2 * DolarActual)) / 100)
                montoFinal3 = montoFinal4
                TxtTotalMO.Text = montoFinal3
                TxtTotalMO2.Text = TxtTotalMO.Text / DolarActual

            Case "Mano de Obra (3 horas)"

                Dim montoFinal3 As Double = 0
                Dim montoFinal4 As String
                montoFinal4 = (Price * 3 * DolarActual) - ((txtDescMO.Text * (Price * 3 * DolarActual)) / 100)
                montoFinal3 = montoFinal4
                TxtTotalMO.Text = montoFinal3
                TxtTotalMO2.Text = TxtTotalMO.Text / DolarActual
        End Select

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when the button is unchecked. Moving from this option to another
    ''' still resets the totals, clears grdRepUsados and, for REPARADO, marks the stored parts for
    ''' Guardar to delete.
    ''' </summary>
    Private Sub rdReparacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdReparacion.CheckedChanged

        grdRepuestos.Enabled = True
        grdTareas.Enabled = True
        btnGuardar.Visible = True
        TxtTotalMO.Enabled = True
        TxtTotalMO2.Enabled = True
        TxtTotalRep.Enabled = True
        TxtTotalRep2.Enabled = True
        txtDolares.Enabled = True
        txtPesos.Enabled = True

        ' Amounts are zeroed with the text "0,00", which is converted to the controls' numeric
        ' Value; labour and parts have to be picked again after switching.
        TxtTotalMO.Value = "0,00"
        TxtTotalMO2.Value = "0,00"
        TxtTotalRep2.Value = "0,00"
        TxtTotalRep.Value = "0,00"
        txtPesos.Value = "0,00"
        txtDolares.Value = "0,00"

        txtTareaRealizada.Text = ""

        txtTareaRealizada.Focus()
        grdRepUsados.Enabled = True
        ' The grid is unbound and emptied, so parts loaded for a REPARADO repair leave the screen
        ' here. contador is not reset, so new rows keep numbering from earlier picks.
        LimpiarGrillaRepuestosUtilizados()

        If txtEstadoReparacion.Text = "REPARADO" Then

            ' The stored used parts for this order and serial are deleted by Guardar, before it
            ' inserts the grid rows again.
            BorrarRepuestosUtilizados = True

        End If

    End Sub

    ''' <summary>
    ''' Does the same reset as rdReparacion_CheckedChanged: it enables picking, clears grdRepUsados
    ''' and zeroes every amount, also when the option is being unchecked. It does not set
    ''' BorrarRepuestosUtilizados.
    ''' </summary>
    Private Sub rdPresupuestar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdPresupuestar.CheckedChanged

        grdRepuestos.Enabled = True
        grdTareas.Enabled = True
        btnGuardar.Visible = True
        grdRepUsados.Enabled = True
        LimpiarGrillaRepuestosUtilizados()
        TxtTotalMO.Enabled = True
        TxtTotalMO2.Enabled = True
        TxtTotalRep.Enabled = True
        TxtTotalRep2.Enabled = True
        txtDolares.Enabled = True
        txtPesos.Enabled = True

        TxtTotalMO.Value = "0,00"
        TxtTotalMO2.Value = "0,00"
        TxtTotalRep2.Value = "0,00"
        TxtTotalRep.Value = "0,00"
        txtPesos.Value = "0,00"
        txtDolares.Value = "0,00"
        txtTareaRealizada.Text = ""
        txtTareaRealizada.Focus()

    End Sub

    'Refresca el DataGrid con los datos de la BD
    Friend Sub BuscarEquipo()
        grdEquipos.Refresh()
        grdEquipos.DataBindings.Clear()
        grdEquipos.ClearSelection()
        ' Uses the Equipo set on oequipos in Load to narrow the equipment list.
        grdEquipos.DataSource = oequipos.BuscarEquipo()
        grdEquipos.DataMember = "Equipos"
    End Sub

    Private Sub rdAprobar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        btnGuardar.Visible = True
    End Sub

    ''' <summary>
    ''' Shows Guardar whenever the rejection option changes, whether it is being checked or
    ''' unchecked.
    ''' </summary>
    Private Sub rdDesaprobar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdDesaprobar.CheckedChanged
        btnGuardar.Visible = True
    End Sub

    ''' <summary>
    ''' Enter adds the selected part as a double-click does, but it also appends the part's P/N and
    ''' discounted price to txtTareaRealizada and warns when the part has no stock.
    ''' </summary>
    Private Sub grdRepuestos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdRepuestos.KeyPress



        If e.KeyChar = ChrW(Keys.Enter) Then

            e.Handled = True

            Dim montoFinal As String = ""
            Dim montoFinal2 As Double = 0

            montoFinal = grdRepuestos.SelectedRows.Item(0).Cells(5).Value - ((txtDescRep.Text * grdRepuestos.SelectedRows.Item(0).Cells(5).Value) / 100)
            montoFinal2 = montoFinal

            ' The text is built with +, so the P/N cell has to hold text. The price shown is the
            ' same discounted string added to the grid.
            txtTareaRealizada.Text = txtTareaRealizada.Text + "(P/N " + grdRepuestos.SelectedRows.Item(0).Cells(1).Value + ")" + " (Precio U$S " + montoFinal + ")"

            ' This running addition is replaced by the full recalculation once the row is added.
            TxtTotalRep.Value = TxtTotalRep.Value + montoFinal2
            TxtTotalRep2.Value = TxtTotalRep.Value * DolarActual


            ' A stock cell of "0" shows the warning and queues the part in SolicitudRepuestos with
            ' the selected equipment Id and the logged user.
            If grdRepuestos.SelectedRows.Item(0).Cells(3).Value = "0" Then
                MsgBox("El repuesto selecccionado no posee stock. Por lo cual va a ser asignado a la proxima Orden de Compra. ", MsgBoxStyle.Critical, "Informacion del Sistema")

                Dim sqlinsert As String
                sqlinsert = "INSERT INTO SolicitudRepuestos(NroParte, Descripcion, IDEquipo, Fecha, Solicito) VALUES ('" & TextoSql(grdRepuestos.SelectedRows.Item(0).Cells(1).Value) & "','" & TextoSql(grdRepuestos.SelectedRows.Item(0).Cells(2).Value) & "', '" & TextoSql(grdEquipos.SelectedRows.Item(0).Cells(0).Value) & "' , '" & Now.ToString("dd/MM/yyyy") & "' , '" & TextoSql(VariablesGlobales.UsuarioLogueado) & "')"

                Try

                    Conexion.ExecuteNonQuery(sqlinsert)

                Catch ex As Exception
                    Throw New ApplicationException("Fallo al insertar o modificar un repuestos en la Solicitud de Repuestos ", ex)
                End Try

            End If

            grdRepUsados.Rows.Add(contador, grdRepuestos.SelectedRows.Item(0).Cells(1).Value, grdRepuestos.SelectedRows.Item(0).Cells(2).Value, montoFinal)
            contador = contador + 1

            'Se recalculan los totales con los repuestos de la grilla
            Dim i, contador_filas As Integer


            contador_filas = grdRepUsados.Rows.Count

            txtPesos.Value = 0
            txtDolares.Value = 0

            TxtTotalRep.Value = 0
            TxtTotalRep2.Value = 0

            ' Rebuilds the totals over every row. The grand totals are updated on each pass, so
            ' after the last row they hold labour plus all parts.
            For i = 0 To contador_filas - 1 Step +1

                grdRepUsados.AllowUserToAddRows = False
                Try
                    TxtTotalRep.Value = TxtTotalRep.Value + CDbl(grdRepUsados.Rows(i).Cells(3).Value)
                    TxtTotalRep2.Value = TxtTotalRep.Value * DolarActual
                    txtPesos.Value = TxtTotalMO.Value + TxtTotalRep2.Value
                    txtDolares.Value = TxtTotalMO2.Value + TxtTotalRep.Value
                Catch ex As Exception
                    Throw New ApplicationException("Fallo al calcular el monto de la reparacion", ex)
                End Try

            Next


        End If

    End Sub

    ''' <summary>
    ''' Enter appends the selected task and sets labour from a fixed base of 30 times DolarActual,
    ''' whatever task is selected and without reading VerManoObra. At rate 1000 with 10 percent off,
    ''' this gives 30000 - 3000 = 27000 pesos and 27 dollars.
    ''' </summary>
    Private Sub grdTareas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdTareas.KeyPress


        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            txtTareaRealizada.Text = txtTareaRealizada.Text + grdTareas.SelectedRows.Item(0).Cells(1).Value
            Dim montoFinal As Double = 0
            Dim montoFinal2 As String
            montoFinal2 = (30 * DolarActual) - ((txtDescMO.Text * (30 * DolarActual)) / 100)
            montoFinal = montoFinal2
            TxtTotalMO.Text = montoFinal
            TxtTotalMO2.Text = TxtTotalMO.Text / DolarActual
        End If

    End Sub


    ''' <summary>
    ''' Delete removes the last row added by picks, not the selected one. With three rows added
    ''' contador is 4, so RemoveAt(2) drops the third row and contador goes back to 3. A contador of
    ''' 1 means no row was added in this session. The totals below are rebuilt on every key pressed
    ''' in the grid, not only on Delete.
    ''' </summary>
    Private Sub grdRepUsados_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdRepUsados.KeyDown

        If e.KeyCode = Keys.Delete Then
            e.Handled = True
            If contador = 1 Then
                MsgBox("No se puede borrar el repuesto porque la grilla esta vacia", MsgBoxStyle.Information, "Informacion del Sistema")
            Else
                contador = contador - 2
                grdRepUsados.Rows.RemoveAt(contador)
                contador = contador + 1
            End If
        End If

        Dim i, contador_filas As Integer

        contador_filas = grdRepUsados.Rows.Count
        txtPesos.Value = 0
        txtDolares.Value = 0

        TxtTotalRep.Value = 0
        TxtTotalRep2.Value = 0

        For i = 0 To contador_filas - 1 Step +1
            grdRepUsados.AllowUserToAddRows = False
            Try
                TxtTotalRep.Value = Convert.ToDouble(TxtTotalRep.Value) + CDbl(grdRepUsados.Rows(i).Cells(3).Value)
                TxtTotalRep2.Value = Convert.ToDouble(TxtTotalRep.Value) * DolarActual
                txtPesos.Value = TxtTotalMO.Value + TxtTotalRep2.Value
                txtDolares.Value = TxtTotalMO2.Value + TxtTotalRep.Value
            Catch ex As Exception
                Throw New ApplicationException("Fallo al calcular el monto de la reparacion", ex)
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Labour in pesos gives labour in dollars, and both grand totals follow: Pesos is labour plus
    ''' parts in pesos, and Dolares is the same sum in dollars. Setting the paired field raises that
    ''' field's own handler in turn.
    ''' </summary>
    Private Sub TxtTotalMO_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtTotalMO.ValueChanged
        TxtTotalMO2.Value = TxtTotalMO.Value / DolarActual
        txtPesos.Value = TxtTotalMO.Value + TxtTotalRep2.Value
        txtDolares.Value = TxtTotalMO2.Value + TxtTotalRep.Value
    End Sub

    ''' <summary>
    ''' Parts in pesos give parts in dollars: 20000 at rate 1000 gives 20.
    ''' </summary>
    Private Sub TxtTotalRep2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtTotalRep2.ValueChanged
        TxtTotalRep.Value = TxtTotalRep2.Value / DolarActual
        txtPesos.Value = TxtTotalMO.Value + TxtTotalRep2.Value
        txtDolares.Value = TxtTotalMO2.Value + TxtTotalRep.Value
    End Sub

    ''' <summary>
    ''' Labour in dollars gives labour in pesos: 3 at rate 1000 gives 3000.
    ''' </summary>
    Private Sub TxtTotalMO2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtTotalMO2.ValueChanged
        TxtTotalMO.Value = TxtTotalMO2.Value * DolarActual
        txtPesos.Value = TxtTotalMO.Value + TxtTotalRep2.Value
        txtDolares.Value = TxtTotalMO2.Value + TxtTotalRep.Value
    End Sub

    ''' <summary>
    ''' Parts in dollars give parts in pesos, the conversion every total loop relies on after
    ''' summing column 3.
    ''' </summary>
    Private Sub TxtTotalRep_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtTotalRep.ValueChanged
        TxtTotalRep2.Value = TxtTotalRep.Value * DolarActual
        txtPesos.Value = TxtTotalMO.Value + TxtTotalRep2.Value
        txtDolares.Value = TxtTotalMO2.Value + TxtTotalRep.Value
    End Sub

    ''' <summary>
    ''' Opens FormConsultas with a height of 250 and leaves this form open behind it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FormConsultas.Show()
        FormConsultas.Height = 250
    End Sub

End Class
