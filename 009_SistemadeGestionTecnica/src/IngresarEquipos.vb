' Builds a service order for one client and the equipment it brings in. On load the form
' configures three grids, loads the models and clients, binds the order number, and reserves that
' number. It then copies the reserved Id into the hidden txtIdOrden. The client combo feeds the
' hidden txtId, which the branch, contact and phone combos use to load their lists. Picking a
' model loads its configuration codes. Each validated unit is appended to grdEquiposIngresados,
' with the field contador kept in step. Saving writes the order header and then one Reparaciones
' row per grid row. Leaving through Salir instead deletes the reserved order.
Imports CapaNegocio
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System
Imports System.Windows.Forms
Imports CapaAccesoDatos


''' <summary>
''' Runs as an MDI child of MenuPrincipal; its two exit paths (Salir and Guardar) close it and
''' re-enable the main menu.
''' </summary>
Public Class IngresarEquipos



    ''' <summary>
    ''' Number for the next row added to grdEquiposIngresados. It starts at 1, so the row count is
    ''' always contador - 1; Button1_Click_1 and BtnBorrar_Click keep it in step.
    ''' </summary>
    Dim contador As Integer = 1
    Dim oclientes As New Clientes
    Dim oequipos As New Equipos
    ''' <summary>
    ''' Checks a serial against units already entered in the system, separately from the duplicate
    ''' check against this order's grid.
    ''' </summary>
    Dim oEqActivo As New EquiposActivos
    ''' <summary>
    ''' Holds the Id of the selected model so that ActualizarGrillaCNEquipos loads only that model's
    ''' codes.
    ''' </summary>
    Dim oCN As New CNEquipo
    ' Razón Social of the client last picked in FormReparaciones.
    Public Shared cliente As String

    ''' <summary>
    ''' Calls EliminarOrden for the number in TxtNroOrden, which is the number Load passed to
    ''' ReservarOrden, so an abandoned form does not keep its reservation.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSalir.Click

        If MsgBox("¿Esta seguro que desea regresar al menu principal?. Los datos ingresados en la Orden de Servicio se perderan.", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Información del Sistema") = MsgBoxResult.Yes Then

            Dim Numero As New Ordenes
            Numero.NumeroOrden = TxtNroOrden.Text

            Numero.EliminarOrden()
            Me.Close()
            Me.Dispose()

            MenuPrincipal.Enabled = True
            MenuPrincipal.MainMenuStrip.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' The order of steps matters: TxtNroOrden must be bound before its Text is copied to the other
    ''' forms and used for the reservation.
    ''' </summary>
    Private Sub IngresarEquipos_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If Me.MdiParent Is Nothing Then Me.MdiParent = MenuPrincipal

        ' Saving stays disabled until Button1_Click_1 adds at least one unit.
        Me.btnGuardar.Enabled = False

        ' Holds the selected client's IDCliente through bindings made in the combo handlers;
        ' Guardar_Click reads it as orden.IDCliente.
        txtId.Visible = False

        txtFecha.Text = Now.ToString("dd/MM/yyyy")


        '-------------------------------------------------------------------------------------------
        'CONFIGURAR ESTILO DE LA GRILLA DE CODIGOS DE CONFIGURACION (CN)
        With Me.grdCN
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            ' Only the columns added below are shown, each filled through its DataPropertyName.
            .AutoGenerateColumns = False

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            With .Columns
                .Add("cId", "IDEquipo")
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cIdCN", "IDEquipoCN")
                .Item(1).DataPropertyName = "IDEquipoCN"
                .Item(1).Visible = False
                .Item(1).Width = 150

                ' grdCN_CellContentClick reads the code by index 2, so this column must stay
                ' third.
                .Add("cCodigo", "Código (CN)")
                .Item(2).DataPropertyName = "Codigo"
                .Item(2).Width = 220
            End With
        End With
        '-------------------------------------------------------------------------------------------


        '-------------------------------------------------------------------------------------------
        'CONFIGURAR ESTILO DE LA GRILLA DE MODELOS
        With Me.grdEquipos
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AutoGenerateColumns = False

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            With .Columns
                ' Index 0 (IDEquipo) and index 1 (Modelo) are read by position in the click, add
                ' and save handlers.
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cEquipo", "Equipo")
                .Item(1).DataPropertyName = "Modelo"
                .Item(1).Width = 160

                .Add("cDescripcion", "Descripción")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Visible = False
                .Item(2).Width = 300
            End With
        End With

        ' Runs after the columns exist, so the bound table fills them by DataPropertyName.
        Call ActualizarEquipos()
        '-------------------------------------------------------------------------------------------


        '-------------------------------------------------------------------------------------------
        'CONFIGURAR LA GRILLA DE EQUIPOS INGRESADOS
        With Me.grdEquiposIngresados
            .AllowDrop = False
            ' Without the placeholder new row, Rows.Count equals the number of real units. The
            ' duplicate-serial loop and the insert loop in Guardar_Click both rely on that count.
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
        End With
        'Limpia la selección de la grilla de equipos ingresados.
        grdEquiposIngresados.ClearSelection()
        '-------------------------------------------------------------------------------------------


        '-------------------------------------------------------------------------------------------
        'CARGAR COMBOS 
        ComboClientes.DataSource = oclientes.MostrarClientes.Tables(0)
        ' Display text is the first column of the clients table. txtId later binds IDCliente to
        ' this same DataSource, so both follow the same current row.
        ComboClientes.DisplayMember = ComboClientes.DataSource.Columns(0).Caption.ToString
        '-------------------------------------------------------------------------------------------


        Dim oEquipo As New Equipos()
        Dim oOrdenes As New Ordenes()

        '-------------------------------------------------------------------------------------------
        ' BIND DE CAMPO NUMERO DE ORDEN DE SERVICIO 

        TxtNroOrden.DataBindings.Add("Text", oOrdenes.MostrarOrden.Tables(0), "NumeroOrden")

        '-------------------------------------------------------------------------------------------

        FrmOrdenIngreso.orden = TxtNroOrden.Text
        ' The label form gets the number now, and Guardar_Click sets it again before showing that
        ' form.
        FrmEtiquetaIngreso.Numero = TxtNroOrden.Text

        'Reserva el numero de la orden de servicio.
        oOrdenes.NumeroOrden = TxtNroOrden.Text
        oOrdenes.FechaIngreso = txtFecha.Text
        ' After ReservarOrden, oOrdenes.Id is copied to the hidden txtIdOrden. Every Reparaciones
        ' row inserted on save uses it as IDOrden.
        oOrdenes.ReservarOrden()
        txtIdOrden.Visible = False
        txtIdOrden.Text = oOrdenes.Id

    End Sub

    ''' <summary>
    ''' Removes the last added row. For example, with 3 rows contador is 4; 4 - 2 = 2 is the index
    ''' of the last row, and contador ends at 3.
    ''' </summary>
    Private Sub BtnBorrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnBorrarEquipo.Click
        If contador = 1 Then
            MsgBox("No se puede borrar el equipo porque la grilla esta vacia", MsgBoxStyle.Information, "Informacion del Sistema")
        Else
            contador = contador - 2
            grdEquiposIngresados.Rows.RemoveAt(contador)
            contador = contador + 1
            ' Saving is disabled again once no rows remain.
            Me.btnGuardar.Enabled = (contador > 1)
        End If
    End Sub

    Private Sub Guardar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGuardar.Click

        ' This local shadows the field: here it is the real row count, not the next row number.
        Dim contador As Integer = grdEquiposIngresados.Rows.Count
        FrmOrdenIngreso.Telefono = ComboTelefono.Text
        FrmOrdenIngreso.Contacto = TxtApellido.Text
        FrmEtiquetaIngreso.Numero = TxtNroOrden.Text
        FrmEtiquetaIngreso.RazonSocial = ComboClientes.Text

        '. . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . .

        Dim orden As New Ordenes()
        orden.NumeroOrden = TxtNroOrden.Text
        Dim ip As Integer
        Dim idOrden As Integer
        orden.Empresa = TxtSector.Text
        orden.FechaIngreso = txtFecha.Text
        ' txtId is only filled after one of the branch, contact or phone combos has been clicked.
        ' Button1_Click_1 requires all three before any row is added.
        orden.IDCliente = CInt(txtId.Text)
        idOrden = CInt(txtIdOrden.Text)
        ip = CInt(grdEquipos.SelectedRows(0).Cells(0).Value())
        Dim sSector As String
        sSector = ComboSector.Text

        'Guarda el cabezal de la orden de servicio.
        orden.GuardarOrden()

        'Recorre la grilla "grdEquiposIngresados" guardando en la tabla de equipos reparados los items cargados uno por uno.
        For i As Integer = 0 To contador - 1

            grdEquiposIngresados.AllowUserToAddRows = False

            Try
                Dim sql As String
                sql = Nothing

                ' A new IDReparacion is fetched before each insert, not once for the whole loop.
                Dim proximoId As Integer = EquiposActivos.ObtenerProximoId()

                ' Every value is written as a quoted literal, including the numeric IDs. The state
                ' is fixed at 5 and the user at 1 for every row, and each cell passes through
                ' TextoSql first.
                sql = "INSERT INTO Reparaciones(IDReparacion, IDOrden, Serie, IDEstado, IDEquipo, IDUsuario, Falla, Observaciones, ModeloCN, Sector) VALUES ('" & CStr(proximoId) & "','" & CStr(idOrden) & "', '" & TextoSql(grdEquiposIngresados.Rows(i).Cells("Serie").Value) & "' , '" & 5 & "' , '" & TextoSql(grdEquiposIngresados.Rows(i).Cells("IDEquipo").Value) & "' , '" & 1 & "' , '" & TextoSql(grdEquiposIngresados.Rows(i).Cells("Falla").Value) & "', '" & TextoSql(grdEquiposIngresados.Rows(i).Cells("Observacion").Value) & "', '" & TextoSql(grdEquiposIngresados.Rows(i).Cells("Modelo").Value) & "','" & TextoSql(grdEquiposIngresados.Rows(i).Cells("Sector").Value) & "')"
                ProveedorDeDatos.Conexion.ExecuteNonQuery(sql)
            Catch ex As Exception
                ' A failed insert is wrapped and rethrown, which ends the loop, so later rows are
                ' not inserted and the form stays open.
                Throw New System.ApplicationException("Fallo al insertar o modificar una Reparacion", ex)
            End Try
        Next

        Me.Close()
        Me.Dispose()
        ' The order and label forms open only after the loop succeeds, using the values assigned
        ' at the top of this method.
        FrmOrdenIngreso.Show()
        FrmEtiquetaIngreso.Show()
        MenuPrincipal.Enabled = True
        MenuPrincipal.MainMenuStrip.Enabled = True

    End Sub

    'Duplica los apostrofes para que el valor no rompa la sentencia SQL.
    Private Function TextoSql(ByVal valor As Object) As String
        ' Convert.ToString turns Nothing or DBNull into an empty string; a value like O'Neil
        ' becomes O''Neil.
        Return Convert.ToString(valor).Replace("'", "''")
    End Function

    ''' <summary>
    ''' txtId is rebound to IDCliente on each mouse-down, so it reflects whichever client is current
    ''' in ComboClientes. If that is empty, nothing is loaded.
    ''' </summary>
    Private Sub ComboSucursal_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ComboSucursal.MouseDown

        txtId.DataBindings.Clear()
        txtId.DataBindings.Add("Text", ComboClientes.DataSource, "IDCliente")

        If txtId.Text = "" Then

        Else

            Dim oclientes As New Clientes
            oclientes.IdUsuario = CInt(txtId.Text)

            ' Clearing first drops the previous list before the new client's table is bound.
            ComboSucursal.DataSource = Nothing
            ComboSucursal.DataSource = oclientes.MostrarDirecciones2.Tables(0)
            ComboSucursal.DisplayMember = ComboSucursal.DataSource.Columns(6).Caption.ToString
            ComboSucursal.ValueMember = ComboSucursal.DataSource.Columns(6).Caption.ToString

            ' Once branches are loaded, the client can no longer be changed.
            ComboClientes.Enabled = False
            TxtDireccion.DataBindings.Clear()
            ' Street and number follow the branch currently selected in ComboSucursal through its
            ' shared DataSource.
            TxtDireccion.DataBindings.Add("Text", ComboSucursal.DataSource, "Calle")
            txtNro.DataBindings.Clear()

            txtNro.DataBindings.Add("Text", ComboSucursal.DataSource, "Nro")
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the branch combo. The bound sector becomes orden.Empresa on save, and the
    ''' surname becomes FrmOrdenIngreso.Contacto.
    ''' </summary>
    Private Sub ComboContacto_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ComboContacto.MouseDown

        txtId.DataBindings.Clear()
        txtId.DataBindings.Add("Text", ComboClientes.DataSource, "IDCliente")

        If txtId.Text = "" Then

        Else

            Dim oclientes As New Clientes
            oclientes.IdUsuario = CInt(txtId.Text)


            ComboContacto.DataSource = Nothing
            ComboContacto.DataSource = oclientes.MostrarContactos2.Tables(0)
            ComboContacto.DisplayMember = ComboContacto.DataSource.Columns(1).Caption.ToString
            ComboContacto.ValueMember = ComboContacto.DataSource.Columns(1).Caption.ToString

            TxtSector.DataBindings.Clear()
            TxtApellido.DataBindings.Clear()
            TxtEmail.DataBindings.Clear()
            TxtSector.DataBindings.Add("Text", ComboContacto.DataSource, "Sector")
            TxtApellido.DataBindings.Add("Text", ComboContacto.DataSource, "Apellido")
            TxtEmail.DataBindings.Add("Text", ComboContacto.DataSource, "Email")

        End If
    End Sub

    ''' <summary>
    ''' Loads the client's phones; the chosen text is passed to FrmOrdenIngreso.Telefono on save.
    ''' </summary>
    Private Sub ComboTelefono_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ComboTelefono.MouseDown

        txtId.DataBindings.Clear()
        txtId.DataBindings.Add("Text", ComboClientes.DataSource, "IDCliente")

        If txtId.Text = "" Then

        Else

            Dim oclientes As New Clientes
            oclientes.IdUsuario = CInt(txtId.Text)

            ComboTelefono.DataSource = Nothing
            ComboTelefono.DataSource = oclientes.MostrarTelefonos2.Tables(0)
            ComboTelefono.DisplayMember = ComboTelefono.DataSource.Columns(3).Caption.ToString

            ComboTelefono.ValueMember = ComboTelefono.DataSource.Columns(3).Caption.ToString

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' MostrarEquipos returns a DataSet; DataMember selects its table named "Equipos".
    ''' </summary>
    Friend Sub ActualizarEquipos()
        grdEquipos.Refresh()
        grdEquipos.DataBindings.Clear()
        grdEquipos.ClearSelection()
        grdEquipos.DataSource = oequipos.MostrarEquipos
        grdEquipos.DataMember = "Equipos"
    End Sub

    ''' <summary>
    ''' Depends on oCN.Id being set first, which grdEquipos_CellContentClick does before calling
    ''' this.
    ''' </summary>
    Friend Sub ActualizarGrillaCNEquipos()
        grdCN.Refresh()
        grdCN.DataBindings.Clear()
        grdCN.ClearSelection()
        grdCN.DataSource = oCN.VerCNPorEquipo
        grdCN.DataMember = "Equipos, EquiposCN"
    End Sub

    ''' <summary>
    ''' Unbinds grdCN so the previous model's codes are not shown while the next model's are loaded.
    ''' </summary>
    Friend Sub LimpiarGrillaCNEquipos()
        grdCN.Refresh()
        grdCN.DataBindings.Clear()
        grdCN.ClearSelection()
        grdCN.DataSource = Nothing
        grdCN.DataMember = Nothing
    End Sub

    ''' <summary>
    ''' Switches to the second tab and appends the double-clicked accessory after a space. An empty
    ''' box plus "Cable" becomes " Cable".
    ''' </summary>
    Private Sub ListAccesorios_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListAccesorios.DoubleClick
        If ListAccesorios.SelectedItems.Count > 0 Then
            TabControl1.SelectTab(1)
            Dim str As String = txtObservacion.Text

            'Muestra el valor Seleccionado de la lista de "Accesorios" doble click
            txtObservacion.Text = str & " " & ListAccesorios.SelectedItems(0).ToString

        End If

    End Sub

    ''' <summary>
    ''' SelectedRows(0) is the clicked row because Load set full-row, single selection.
    ''' </summary>
    Private Sub grdEquipos_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdEquipos.CellContentClick

        ''Muestra el nombre del equipo seleccionado en la grilla.
        txtEquipo.Text = grdEquipos.SelectedRows(0).Cells(1).Value()

        ''Limpia la grilla de codigos de configuracion (CN).
        LimpiarGrillaCNEquipos()

        ''Carga los codigos de configuracion (CN) a la grilla según 
        ''sea el equipo seleccionado.
        oCN.Id = CInt(grdEquipos.SelectedRows(0).Cells(0).Value())

        ' Clears the previous model's CN code, so a code can only be added together with the model
        ' it was loaded for.
        txtModelo.Text = ""

        Call ActualizarGrillaCNEquipos()

    End Sub

    ''' <summary>
    ''' Index 2 is the Codigo column defined in Load.
    ''' </summary>
    Private Sub grdCN_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdCN.CellContentClick
        ''Muestra el código de configuración (CN) seleccionado.
        Me.txtModelo.Text = grdCN.SelectedRows(0).Cells(2).Value()
    End Sub

    ''' <summary>
    ''' Requires the whole serial to be one or more ASCII letters or digits. "AB12" gives one match;
    ''' "AB-12" or "" give none.
    ''' </summary>
    Dim mregexValidacion As New Regex("^[a-zA-Z0-9]+$")
    Dim mSerie As MatchCollection

    ''' <summary>
    ''' Checks run in order: client combos, then model and CN code, then serial format, then
    ''' duplicates in this grid, then duplicates in the system. Each failure shows a message and
    ''' adds nothing.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        mSerie = mregexValidacion.Matches(TxtSerial.Text)


        'Realiza las validaciones necesarias antes de pasar a la grilla de equipos ingresados.
        'Si los cuadros de sucursal, contacto o telefono estan vacios da error.
        If ComboSucursal.Text = "" Or ComboContacto.Text = "" Or ComboTelefono.Text = "" Then
            MsgBox("Debe cargar todos los datos del cliente antes de ingresar un equipo.", MsgBoxStyle.Critical, "Ingreso incorrecto de Datos al Sistema")
            Exit Sub
        End If

        'Si no hay datos donde debe haber verifica que haya datos y sea obligatorio ingresar.
        If txtModelo.Text.ToString = "" Or txtEquipo.Text.ToString = "" Then
            MsgBox("Es obligatorio ingresar el modelo del equipo y el còdigo de configuración (CN).", MsgBoxStyle.Critical, "Faltan Ingresar datos del Equipo al Sistema")
            Exit Sub
        End If

        If mSerie.Count > 0 Then

            'Trae la cantidad de Equipos registrados en la Grilla para incorporarlos a la Orden
            Dim cantidadEquipos As Integer = grdEquiposIngresados.Rows.Count()

            '. . . . . . . . . . . . . . . . . . . . . . . .

            ''verifica si el numero de serie del equipo ya se encuentra registrado en la grilla de equipos ingresados                
            Dim bEstaSerie As Boolean = False
            ' Compares the typed serial with the Serie cell of every row already added to this
            ' order.
            For i As Integer = 0 To cantidadEquipos - 1
                If TxtSerial.Text = grdEquiposIngresados.Rows.Item(i).Cells("Serie").Value Then
                    bEstaSerie = True
                Else

                End If
            Next
            '. . . . . . . . . . . . . . . . . . . . . . . .
            If bEstaSerie = False Then
                'Verifica si el numero de serie del equipo no se encuentra ya ingresado.
                oEqActivo.Serie = TxtSerial.Text
                ' BuscarSeriexIngreso looks up the serial set just above and reports the result
                ' through EncontroSerie.
                oEqActivo.BuscarSeriexIngreso()

                If oEqActivo.EncontroSerie = True Then
                    MsgBox("El numero de serie ya se encuentra ingresado en el sistema. Verifique el numero de serie e intentelo nuevamente.", MsgBoxStyle.Critical, "Ingreso duplicado de datos")

                    TxtSerial.Focus()
                Else
                    'Si pasa las validaciones agrega un equipo mas a la grilla de equipos ingresados. 
                    'Inhabilita los cuadros donde se carga al cliente.
                    ComboClientes.Enabled = False
                    ComboSucursal.Enabled = False
                    ComboContacto.Enabled = False
                    ComboTelefono.Enabled = False

                    'Agrega equipos a la grilla de equipos ingresados.
                    grdEquiposIngresados.Rows.Add(contador, grdEquipos.SelectedRows(0).Cells(1).Value(), txtModelo.Text, TxtSerial.Text, txtFalla.Text, grdEquipos.SelectedRows(0).Cells(0).Value(), txtObservacion.Text, ComboSector.Text)
                    contador = contador + 1
                    'Limpia el campo del serial y las observaciones.
                    TxtSerial.Text = ""
                    txtObservacion.Text = ""

                    'habilita el boton de guardar una vez cargado un equipo en la lista.
                    Me.btnGuardar.Enabled = True

                End If
            Else
                MsgBox("El numero de serie ya se encuentra cargado en la Orden de Ingreso. Verifique el numero de serie e intentelo nuevamente.", MsgBoxStyle.Critical, "Ingreso duplicado de datos")
                TxtSerial.Focus()
            End If
        Else
            MsgBox("El numero de serie del equipo solo puede contener caracteres alfanumericos y no puede estar vacio", MsgBoxStyle.Critical, "Ingreso incorrecto de Datos al Sistema")
            TxtSerial.Focus()
        End If


    End Sub

    Private Sub ComboClientes_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboClientes.SelectedIndexChanged

    End Sub

    Private Sub ComboSucursal_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboSucursal.SelectedIndexChanged

    End Sub

End Class
