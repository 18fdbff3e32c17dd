' Lists repair records in a grid and lets the user narrow them by client, order number or serial
' number. It also opens other forms to create, delete, edit, view or service the selected repair.
' Each search sets one filter property on the shared EquiposActivos instance, clears its dataset,
' and rebinds grdReparaciones to the table the matching method returns. The status text in column
' 7 decides both the row colors painted by ColorearGrilla and which rows may be opened for
' service, so ColorearGrilla runs again after every rebind or selection change. grdClientes acts
' as a drop-down for picking the client filter: clicking ComboBox1 shows it, and most other clicks
' hide it.
Imports System.Text.RegularExpressions
Imports CapaNegocio
Public Class FormReparaciones

    ''' <summary>
    ''' Shared data object for every repair query. Its filter properties (mIDCliente, Numero, Serie)
    ''' and its dataset live as long as the form, so each search clears the dataset before loading.
    ''' </summary>
    Dim oreparaciones As New CapaNegocio.EquiposActivos
    ''' <summary>
    ''' Supplies the client list that fills grdClientes.
    ''' </summary>
    Dim oclientes As New CapaNegocio.Clientes

    Private Sub FormReparaciones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        'Ocultar el cortinado sin importar en que control se encuentre el foco
        grdClientes.Visible = False
    End Sub

    Private Sub Reparaciones_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Attaches the form to MenuPrincipal as an MDI child only when the caller has not already
        ' done so.
        If Me.MdiParent Is Nothing Then Me.MdiParent = MenuPrincipal
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
        With Me.grdClientes  'grilla de clientes para CB de Filtrado
            .AllowDrop = False  'Para evitar que cargue datos con drag&drop
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            ' With AutoGenerateColumns off, only the columns added below appear, and each binds
            ' through its DataPropertyName to the column of that name in the bound table.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            ' Column 0 holds the client id and stays hidden. grdClientes_CellContentClick reads
            ' the id at index 0 and the business name at index 1, so this order must be kept.
            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDCliente"
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cRazonSocial", "Razon Social")
                .Item(1).DataPropertyName = "RazonSocial"
                .Item(1).Width = 355

            End With
        End With


        ' Clients are bound only after their columns exist, so the data fills the declared
        ' columns.
        ActualizarClientes()


        With Me.grdReparaciones
            .AllowDrop = False  'Para evitar que cargue datos con drag&drop
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Multi-selection plus header text lets selected rows be copied to the clipboard as a
            ' table with its column titles.
            .ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
            .MultiSelect = True
            ' This order fixes the column positions. Other code reads Cells(0) for the repair id,
            ' Cells(1) for the serial and Cells(7) for the status text, so inserting or moving a
            ' column here shifts those indexes.
            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDReparacion"
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cSerie", "Serie")
                .Item(1).DataPropertyName = "Serie"
                .Item(1).Width = 130

                .Add("cEquipo", "Equipo")
                .Item(2).DataPropertyName = "Modelo"
                .Item(2).Width = 100

                .Add("cRazonSocial", "RazonSocial")
                .Item(3).DataPropertyName = "RazonSocial"
                .Item(3).Width = 250

                .Add("cOrden", "Orden")
                .Item(4).DataPropertyName = "Numero"
                .Item(4).Width = 100

                .Add("cIngreso", "Ingreso")
                .Item(5).DataPropertyName = "FechaIngreso"
                .Item(5).Width = 100

                .Add("cEgreso", "Reparación")
                .Item(6).DataPropertyName = "FechaReparacion"
                .Item(6).Width = 100

                .Add("cEstado", "Estado")
                .Item(7).DataPropertyName = "Descripcion"
                .Item(7).Width = 130

                .Add("cDolar", "Dolar")
                .Item(8).DataPropertyName = "Dolar"
                .Item(8).Width = 50

                .Add("cManoObra", "Mano de Obra ($)")
                .Item(9).DataPropertyName = "ManoObra"
                .Item(9).Width = 150

                .Add("cRepuestos", "Repuestos (U$S)")
                .Item(10).DataPropertyName = "Repuestos"
                .Item(10).Width = 150

                .Add("cObservacion", "Observacion")
                .Item(11).DataPropertyName = "Observaciones"
                .Item(11).Width = 300

                .Add("cVisto", "Observacion Interna")
                .Item(12).DataPropertyName = "Visto"
                .Item(12).Width = 300

                .Add("cFalla", "Falla")
                .Item(13).DataPropertyName = "Falla"
                .Item(13).Width = 300

                .Add("cTarea", "Tarea")
                .Item(14).DataPropertyName = "Tarea"
                .Item(14).Width = 300

                .Add("cSector", "Sector")
                .Item(15).DataPropertyName = "Sector"
                .Item(15).Width = 130

                .Add("cTecnico", "Tecnico Asignado")
                .Item(16).DataPropertyName = "Nombre"
                .Item(16).Width = 200

                .Add("cNPI", "Numero NPI")
                .Item(17).DataPropertyName = "NPI"
                .Item(17).Width = 130

                .Add("cFecha", "Fecha NPI")
                .Item(18).DataPropertyName = "Fecha"
                .Item(18).Width = 100

            End With
        End With
        ' The initial load binds the list returned by MostrarEquipos.
        ActualizarGrilla()

        ' Buttons that act on a selected row start disabled; grdReparaciones_SelectionChanged
        ' enables them once a row is selected.
        btnEliminar.Enabled = False
        btnModificar.Enabled = False
        btnNuevo.Enabled = True
        btnVer.Enabled = False
        grdClientes.Visible = False
        ' Clearing the selection after binding leaves no row picked at start, which matches the
        ' disabled buttons. ColorearGrilla then paints the freshly bound rows.
        grdReparaciones.ClearSelection()
        ColorearGrilla()
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then closes and disposes this form, shows MenuPrincipal again and
    ''' re-enables that whole form.
    ''' </summary>
    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim x As Integer

        x = MsgBox("¿Esta seguro que desea Salir del Formulario Reparaciones?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Información del Sistema")
        If x = vbYes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same exit flow, but it re-enables only MenuPrincipal's main menu strip rather than the whole
    ''' form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim x As Integer
        x = MsgBox("¿Esta seguro que desea Salir del Formulario Reparaciones?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Información del Sistema")
        If x = vbYes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.MainMenuStrip.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Each of the three search modes (serial, client, order) shows its own group box and hides the
    ''' other two. The serial and order modes also hide the client list; the client mode leaves its
    ''' visibility as it was.
    ''' </summary>
    Private Sub RdSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupEmpresa.Visible = False
        GroupSerie.Visible = True
        GroupOrden.Visible = False
        grdClientes.Visible = False

    End Sub

    Private Sub RdEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupEmpresa.Visible = True
        GroupSerie.Visible = False
        GroupOrden.Visible = False
    End Sub

    Private Sub RdOrden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GroupOrden.Visible = True
        GroupEmpresa.Visible = False
        GroupSerie.Visible = False
        grdClientes.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the client drop-down. grdClientes stays visible until a client is picked or another
    ''' click hides it.
    ''' </summary>
    Private Sub ComboBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.Click
        grdClientes.Visible = True

    End Sub

    ''' <summary>
    ''' Picking a client filters the repairs to that client. With full-row, single selection, the
    ''' clicked row is the selected one, so SelectedRows(0) gives the clicked client. The chosen
    ''' business name is then shown in ComboBox1 and also stored in IngresarEquipos.cliente.
    ''' </summary>
    Private Sub grdClientes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClientes.CellContentClick
        grdClientes.Visible = False
        Dim ID As Integer
        ' CInt raises InvalidCastException when the hidden id cell is empty or not numeric.
        ID = CInt(grdClientes.SelectedRows(0).Cells(0).Value)
        oreparaciones.mIDCliente = ID
        ' Clears the rows left in the shared dataset by the previous search before BuscarCliente
        ' rebinds the grid.
        oreparaciones.dataset.Clear()
        BuscarCliente()
        ColorearGrilla()
        '################### EJECUCION DE NAVEGACION ############################
        'Cargamos el valor de Razon Social, de la fila seleccionada en la variable IngresarEquipos.cliente
        ComboBox1.Text = grdClientes.SelectedRows(0).Cells(1).Value
        IngresarEquipos.cliente = ComboBox1.Text


        '######################################################################
    End Sub


    ''' <summary>
    ''' ColorearGrilla loops over every row, so each cell click repaints the whole grid by status.
    ''' </summary>
    Private Sub grdReparaciones_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReparaciones.CellClick

        ColorearGrilla()

    End Sub

    ''' <summary>
    ''' Double-clicking a row opens the service form for it, gated by the status text in column 7.
    ''' DEPOSITO and APROBADO are refused, REPARADO needs a Yes to the warning about previously
    ''' loaded parts, and any other status goes straight through. It handles CellDoubleClick, so any
    ''' cell triggers it, and it reads SelectedRows(0), which raises an exception when no row is
    ''' selected.
    ''' </summary>
    Private Sub grdReparaciones_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReparaciones.CellDoubleClick

        If grdReparaciones.SelectedRows(0).Cells(7).Value = "DEPOSITO" Then
            MsgBox("Las reparaciones con el estado 'DEPOSITO' no pueden ser modificadas desde el formulario de repraciones ", MsgBoxStyle.Exclamation, "Informacion del Sistema")
            Exit Sub
        End If

        If grdReparaciones.SelectedRows(0).Cells(7).Value = "APROBADO" Then
            MsgBox("Las reparaciones con el estado 'APROBADO' no pueden ser modificadas desde el formulario de repraciones ", MsgBoxStyle.Exclamation, "Informacion del Sistema")
            Exit Sub
        End If

        If grdReparaciones.SelectedRows(0).Cells(7).Value = "REPARADO" Then
            If MsgBox("El equipo seleccionado ya se encuentra REPARADO. Si continua con la reparacion se eliminaran los repuestos que fueron cargados anteriormente", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Información del Sistema") = MsgBoxResult.Yes Then
                ' Serial and repair id are handed over by writing into FormServicio's text boxes
                ' before it is shown. This form is only hidden, so its filter and grid are still
                ' there when it is shown again.
                FormServicio.txtSerie.Text = grdReparaciones.SelectedRows(0).Cells(1).Value
                FormServicio.txtID.Text = grdReparaciones.SelectedRows(0).Cells(0).Value
                Me.Visible = False
                FormServicio.Show()

            Else
                Exit Sub
            End If
        Else
            ' Same hand-off for every status not checked above, for example PENDIENTE or
            ' PRESUPUESTADO.
            FormServicio.txtSerie.Text = grdReparaciones.SelectedRows(0).Cells(1).Value
            FormServicio.txtID.Text = grdReparaciones.SelectedRows(0).Cells(0).Value
            Me.Visible = False
            FormServicio.Show()

        End If

    End Sub

    ''' <summary>
    ''' Keeps the buttons in step with the selection: the row-based actions need at least one
    ''' selected row, while btnNuevo stays enabled in both branches.
    ''' </summary>
    Private Sub grdReparaciones_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdReparaciones.SelectionChanged
        If grdReparaciones.SelectedRows.Count > 0 Then
            btnEliminar.Enabled = True
            btnModificar.Enabled = True
            btnNuevo.Enabled = True
            btnVer.Enabled = True
            ColorearGrilla()
        Else
            btnEliminar.Enabled = False
            btnModificar.Enabled = False
            btnNuevo.Enabled = True
            btnVer.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' A new repair needs no selected row, so only the Alta operation is set and no
    ''' ReparacionAEditar is passed.
    ''' </summary>
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Dim oFRmRep As New ABMReparaciones
        oFRmRep.Operacion = ABMReparaciones.TipoOperacion.Alta
        oFRmRep.MdiParent = MenuPrincipal
        oFRmRep.StartPosition = FormStartPosition.CenterScreen
        oFRmRep.Show()

    End Sub

    ''' <summary>
    ''' Delete, modify and view share one pattern: read the repair id from hidden column 0 of
    ''' SelectedRows(0), build an EquiposActivos for that id, and open ABMReparaciones in the
    ''' matching operation. With MultiSelect on, only that first entry of SelectedRows is used, even
    ''' when several rows are selected.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim mReparacion As Integer
        Dim oFrmRep As ABMReparaciones
        If grdReparaciones.SelectedRows.Count > 0 Then
            Try
                mReparacion = CInt(grdReparaciones.SelectedRows(0).Cells(0).Value)
                oFrmRep = New ABMReparaciones
                oFrmRep.Operacion = ABMReparaciones.TipoOperacion.Baja
                oFrmRep.ReparacionAEditar = New EquiposActivos(mReparacion)
                oFrmRep.MdiParent = MenuPrincipal
                oFrmRep.StartPosition = FormStartPosition.CenterScreen
                oFrmRep.Show()
            Catch ex As System.InvalidCastException
                MsgBox("Error al establecer el identificador de la Reparacion seleccionada")
            Catch ex As Exception
                MsgBox("Error al intentar eliminar la Reparacion seleccionada")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same as btnEliminar_Click, with the Modificacion operation.
    ''' </summary>
    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click
        Dim mReparacion As Integer
        Dim oFrmRep As ABMReparaciones
        If grdReparaciones.SelectedRows.Count > 0 Then
            Try
                mReparacion = CInt(grdReparaciones.SelectedRows(0).Cells(0).Value)
                oFrmRep = New ABMReparaciones
                oFrmRep.Operacion = ABMReparaciones.TipoOperacion.Modificacion
                oFrmRep.ReparacionAEditar = New EquiposActivos(mReparacion)
                oFrmRep.MdiParent = MenuPrincipal
                oFrmRep.StartPosition = FormStartPosition.CenterScreen
                oFrmRep.Show()
            Catch ex As System.InvalidCastException
                MsgBox("Error al establecer el identificador de la Reparacion seleccionada")
            Catch ex As Exception
                MsgBox("Error al intentar modificar la Reparacion seleccionada")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same pattern, with the Vista operation.
    ''' </summary>
    Private Sub btnVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVer.Click
        Dim mReparacion As Integer
        Dim oFrmRep As ABMReparaciones
        If grdReparaciones.SelectedRows.Count > 0 Then
            Try
                mReparacion = CInt(grdReparaciones.SelectedRows(0).Cells(0).Value)
                oFrmRep = New ABMReparaciones
                oFrmRep.Operacion = ABMReparaciones.TipoOperacion.Vista
                oFrmRep.ReparacionAEditar = New EquiposActivos(mReparacion)
                oFrmRep.MdiParent = MenuPrincipal
                oFrmRep.StartPosition = FormStartPosition.CenterScreen
                oFrmRep.Show()
            Catch ex As System.InvalidCastException
                MsgBox("Error al establecer el identificador de la Reparacion seleccionada")
            Catch ex As Exception
                MsgBox("Error al intentar ver la Reparacion seleccionada")
            End Try
        End If
    End Sub


    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' [0-9] accepts ASCII digits only, and + needs at least one, so empty text is rejected.
        ' "0452" becomes 452, and a number above 2147483647 passes the pattern but is
        ' rejected by TryParse.
        Dim r As New Regex("^[0-9]+$")
        Dim c As MatchCollection
        Dim n As Integer
        c = r.Matches(txtOrden.Text)
        ' On a valid number, the order filter is set and the grid rebound; otherwise the box is
        ' emptied and refocused. ColorearGrilla runs in both branches, so the grid is repainted
        ' whether or not a search happened.
        If c.Count > 0 AndAlso Integer.TryParse(txtOrden.Text, n) Then
            oreparaciones.Numero = n
            oreparaciones.dataset.Clear()
            BuscarNumeroOrden()

        Else
            MsgBox("Por Favor verifique que el Numero de Orden ingresado posea solo caracteres Numericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de Número de Orden incorrecto")
            txtOrden.Text = ""
            txtOrden.Focus()
        End If
        ColorearGrilla()
    End Sub

    Private Sub TpEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TpEmpresa.Click
        grdClientes.Visible = False
    End Sub

    ''' <summary>
    ''' Enter in the order box runs the same check and search as Button4_Click_1, and both copies
    ''' must change together. Setting e.Handled keeps the text box from processing the Enter key
    ''' further, while other keys pass through untouched.
    ''' </summary>
    Private Sub txtOrden_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrden.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Dim r As New Regex("^[0-9]+$")
            Dim c As MatchCollection
            Dim n As Integer
            c = r.Matches(txtOrden.Text)
            If c.Count > 0 AndAlso Integer.TryParse(txtOrden.Text, n) Then
                oreparaciones.Numero = n
                oreparaciones.dataset.Clear()
                BuscarNumeroOrden()
            Else
                MsgBox("Por Favor verifique que el Numero de Orden ingresado posea solo caracteres Numericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de Número de Orden incorrecto")
                txtOrden.Text = ""
                txtOrden.Focus()
            End If
            ColorearGrilla()
        End If
    End Sub

    ''' <summary>
    ''' Serial search accepts one or more ASCII letters and digits only, so empty text, spaces and
    ''' symbols are refused. For example, "AB123" searches, while "AB-123" clears the box. Valid
    ''' text is stored unchanged in oreparaciones.Serie before the dataset is cleared and the grid
    ''' rebound.
    ''' </summary>
    Private Sub btnBuscar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim r As New Regex("^[a-zA-Z0-9]+$")
        Dim c As MatchCollection
        c = r.Matches(txtSerie.Text)
        If c.Count > 0 Then
            oreparaciones.Serie = txtSerie.Text
            oreparaciones.dataset.Clear()
            BuscarNumeroSerie()
        Else
            MsgBox("Por Favor verifique que el Numero de Serie ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de Número de Serie Incorrecto")
            txtSerie.Text = ""
            txtSerie.Focus()
        End If
        ColorearGrilla()
    End Sub


    ''' <summary>
    ''' Enter-key copy of btnBuscar_Click_1; both must change together.
    ''' </summary>
    Private Sub txtSerie_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerie.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Dim r As New Regex("^[a-zA-Z0-9]+$")
            Dim c As MatchCollection
            c = r.Matches(txtSerie.Text)
            If c.Count > 0 Then
                oreparaciones.Serie = txtSerie.Text
                oreparaciones.dataset.Clear()
                BuscarNumeroSerie()
            Else
                MsgBox("Por Favor verifique que el Numero de Serie ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de Número de Serie Incorrecto")
                txtSerie.Text = ""
                txtSerie.Focus()
            End If
            ColorearGrilla()
        End If
    End Sub

    Private Sub grdReparaciones_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReparaciones.CellContentClick
        grdClientes.Visible = False
    End Sub
    ''' <summary>
    ''' Paints each row by the status text in column 7, one back color per known status. A row whose
    ''' status matches none of the six keeps whatever back color it already had. Being Friend, it
    ''' can be called from elsewhere in the assembly.
    ''' </summary>
    Friend Sub ColorearGrilla()


        Dim i As Integer
        'colorear celdas segun el estado de la reparacion ########################
        For i = 0 To grdReparaciones.RowCount - 1 Step 1
            If grdReparaciones.Rows(i).Cells(7).Value = "PENDIENTE" Then
                grdReparaciones.Rows(i).DefaultCellStyle.BackColor = Color.LightSalmon
            End If
            If grdReparaciones.Rows(i).Cells(7).Value = "APROBADO" Then
                grdReparaciones.Rows(i).DefaultCellStyle.BackColor = Color.LawnGreen
            End If
            If grdReparaciones.Rows(i).Cells(7).Value = "PRESUPUESTADO" Then
                grdReparaciones.Rows(i).DefaultCellStyle.BackColor = Color.LightSteelBlue
            End If
            If grdReparaciones.Rows(i).Cells(7).Value = "DEPOSITO" Then
                grdReparaciones.Rows(i).DefaultCellStyle.BackColor = Color.RosyBrown
            End If
            If grdReparaciones.Rows(i).Cells(7).Value = "REPARADO" Then
                grdReparaciones.Rows(i).DefaultCellStyle.BackColor = Color.LightYellow
            End If
            If grdReparaciones.Rows(i).Cells(7).Value = "VISTO" Then
                grdReparaciones.Rows(i).DefaultCellStyle.BackColor = Color.MediumAquamarine
            End If
        Next

        ' Update redraws the invalidated areas at once, so the new colors show without waiting for
        ' the next paint.
        grdReparaciones.Update()
        '########################################################################
    End Sub
    ''' <summary>
    ''' Rebinds the repair grid to the list from MostrarEquipos. DataSource is set before
    ''' DataMember, and DataMember must equal the name of the table in the returned source, here the
    ''' long joined name, or the grid cannot bind. BuscarNumeroOrden, BuscarNumeroSerie and
    ''' BuscarCliente follow the same steps with a different query method.
    ''' </summary>
    Friend Sub ActualizarGrilla()
        grdReparaciones.Refresh()
        grdReparaciones.DataBindings.Clear()
        grdReparaciones.ClearSelection()
        grdReparaciones.DataSource = oreparaciones.MostrarEquipos()
        grdReparaciones.DataMember = "Reparaciones, OrdenServicio, Estados, Equipos, Clientes, Usuarios"
    End Sub

    ''' <summary>
    ''' Same binding steps for the client list, using the table named Clientes.
    ''' </summary>
    Friend Sub ActualizarClientes()
        grdClientes.Refresh()
        grdClientes.DataBindings.Clear()
        grdClientes.ClearSelection()
        grdClientes.DataSource = oclientes.MostrarClientes()
        grdClientes.DataMember = "Clientes"
    End Sub


    ''' <summary>
    ''' The query takes its filter from oreparaciones.Numero, which the callers set just before.
    ''' </summary>
    Friend Sub BuscarNumeroOrden()
        grdReparaciones.Refresh()
        grdReparaciones.DataBindings.Clear()
        grdReparaciones.ClearSelection()
        grdReparaciones.DataSource = oreparaciones.BuscarNumeroOrden()
        grdReparaciones.DataMember = "Reparaciones, OrdenServicio, Estados, Equipos, Clientes, Usuarios"
    End Sub

    ''' <summary>
    ''' The query takes its filter from oreparaciones.Serie, set by the serial search handlers.
    ''' </summary>
    Friend Sub BuscarNumeroSerie()
        grdReparaciones.Refresh()
        grdReparaciones.DataBindings.Clear()
        grdReparaciones.ClearSelection()
        grdReparaciones.DataSource = oreparaciones.BuscarNumeroSerie()
        grdReparaciones.DataMember = "Reparaciones, OrdenServicio, Estados, Equipos, Clientes, Usuarios"
    End Sub

    ''' <summary>
    ''' The query takes its filter from oreparaciones.mIDCliente, set in
    ''' grdClientes_CellContentClick.
    ''' </summary>
    Friend Sub BuscarCliente()
        grdReparaciones.Refresh()
        grdReparaciones.DataBindings.Clear()
        grdReparaciones.ClearSelection()
        grdReparaciones.DataSource = oreparaciones.BuscarCliente()
        grdReparaciones.DataMember = "Reparaciones, OrdenServicio, Estados, Equipos, Clientes, Usuarios"
    End Sub

    ''' <summary>
    ''' Handles btnVisto. It opens InformeFrmRep for the selected repair, using the same id read and
    ''' error handling as the ABMReparaciones buttons.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisto.Click

        Dim mReparacion As Integer
        Dim oFrmRep As InformeFrmRep
        If grdReparaciones.SelectedRows.Count > 0 Then
            Try
                mReparacion = CInt(grdReparaciones.SelectedRows(0).Cells(0).Value)
                oFrmRep = New InformeFrmRep
                oFrmRep.ReparacionAEditar = New EquiposActivos(mReparacion)
                oFrmRep.MdiParent = MenuPrincipal
                oFrmRep.StartPosition = FormStartPosition.CenterScreen
                oFrmRep.Show()
            Catch ex As System.InvalidCastException
                MsgBox("Error al establecer el identificador de la Reparacion seleccionada")
            Catch ex As Exception
                MsgBox("Error al intentar modificar la Reparacion seleccionada")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter in the repair grid applies the same status rules as a double-click. Unlike the
    ''' double-click, it closes and disposes this form before showing FormServicio instead of hiding
    ''' it, so the current filter is not kept.
    ''' </summary>
    Private Sub grdReparaciones_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grdReparaciones.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True


            If grdReparaciones.SelectedRows(0).Cells(7).Value = "DEPOSITO" Then
                MsgBox("Las reparaciones con el estado 'DEPOSITO' no pueden ser modificadas desde el formulario de repraciones ", MsgBoxStyle.Exclamation, "Informacion del Sistema")
                Exit Sub
            End If

            If grdReparaciones.SelectedRows(0).Cells(7).Value = "APROBADO" Then
                MsgBox("Las reparaciones con el estado 'APROBADO' no pueden ser modificadas desde el formulario de repraciones ", MsgBoxStyle.Exclamation, "Informacion del Sistema")
                Exit Sub
            End If

            If grdReparaciones.SelectedRows(0).Cells(7).Value = "REPARADO" Then
                If MsgBox("El equipo seleccionado ya se encuentra REPARADO. Si continua con la reparacion se eliminaran los repuestos que fueron cargados anteriormente", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Información del Sistema") = MsgBoxResult.Yes Then

                    '##########################################################################
                    'Al presionar la tecla enter se puede acceder al formulario de servicios de la reparacion seleccionada
                    '##########################################################################

                    FormServicio.txtSerie.Text = grdReparaciones.SelectedRows(0).Cells(1).Value
                    FormServicio.txtID.Text = grdReparaciones.SelectedRows(0).Cells(0).Value
                    Me.Close()
                    Me.Dispose()
                    FormServicio.Show()
                Else
                    Exit Sub
                End If
            Else
                FormServicio.txtSerie.Text = grdReparaciones.SelectedRows(0).Cells(1).Value
                FormServicio.txtID.Text = grdReparaciones.SelectedRows(0).Cells(0).Value
                Me.Close()
                Me.Dispose()
                FormServicio.Show()
            End If


        End If

    End Sub
End Class
