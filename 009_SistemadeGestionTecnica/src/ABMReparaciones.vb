' A Windows Forms dialog that adds, edits, deletes or displays one repair, held as an
' EquiposActivos record. The caller sets Operacion and ReparacionAEditar before the form loads,
' and Load reads both to fill or lock the fields. In Alta the user first picks a client from
' grdClientes, which loads that client's orders and unlocks the fields. The user then picks
' equipment from grdEquipos, which records its ID on the shared oequipos object. btnGuardar copies
' the fields into the record, resolves the order and equipment IDs through oOrden and oequipos,
' calls Guardar or Eliminar, then closes and shows FormReparaciones again.
Imports CapaNegocio
Imports System.Windows.Forms
Public Class ABMReparaciones

#Region " 1. Enumeraciones "

    'Lista de las operaciones permitidas
    Friend Enum TipoOperacion
        Alta = 1
        Baja = 2
        Modificacion = 3
        Vista = 4
    End Enum

#End Region

#Region " 2. Variables "

    'La reparación que se está agregando o modificando
    Private mRepABM As EquiposActivos

    ''' <summary>
    ''' Business objects kept for the form's life. oclientes feeds grdClientes. oequipos both feeds
    ''' grdEquipos and carries the chosen equipment (mId, Equipo) from the grid click or the search
    ''' through to the save.
    ''' </summary>
    Private oclientes As New Clientes
    Private oequipos As New Equipos

    'Estado del objeto (agregar, modificar, eliminar, ver)
    Private mOperacion As TipoOperacion
    ''' <summary>
    ''' oOrden holds the selected client's ID for the order list and turns the typed order number
    ''' into an ID on save; oUsuarios only fills the technician list in Modificacion.
    ''' </summary>
    Private oOrden As New Ordenes
    Private oUsuarios As New Usuarios

    'True while Load copies the stored state into ComboBox1
    Private mCargando As Boolean

#End Region

#Region " 3. Propiedades "

    ''' <summary>
    ''' Estado del objeto (agregar, modificar, eliminar, ver)
    ''' </summary>
    ''' <value>TipoOperacion</value>
    ''' <returns>TipoOperacion</returns>
    Friend Property Operacion() As TipoOperacion
        Get
            Return mOperacion
        End Get
        Set(ByVal value As TipoOperacion)
            mOperacion = value
        End Set
    End Property

    ''' <summary>
    ''' La reparación que se está agregando, modificando o eliminando
    ''' </summary>
    ''' <value>EquiposActivos</value>
    ''' <returns>EquiposActivos</returns>
    Friend Property ReparacionAEditar() As EquiposActivos
        Get
            Return mRepABM
        End Get
        Set(ByVal value As EquiposActivos)
            mRepABM = value
        End Set
    End Property

#End Region

#Region " 4. Eventos "

    ''' <summary>
    ''' Clicking the form background hides both pop-up grids, which only appear when ComboClientes
    ''' or ComboEquipo is clicked.
    ''' </summary>
    Private Sub ABMReparaciones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        grdClientes.Visible = False
        grdEquipos.Visible = False
    End Sub


    Private Sub ReparacionModificar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboTecnico.Visible = False
        Label4.Visible = False
        FechaIngreso.Visible = False
        FechaEgreso.Visible = False
        grdClientes.Visible = False
        grdEquipos.Visible = False
        txtIDEstado.Visible = False
        ' The hidden state code starts as 5, the code paired with the PENDIENTE text that Alta
        ' shows, so a new repair is saved with it unless the state changes; in Modificacion it may
        ' be overwritten when the stored state is copied into ComboBox1.
        txtIDEstado.Text = "5"

        With grdClientes

            'Carga de Empresas (Clientes)
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            ' Only the columns declared below are shown, each bound by DataPropertyName; the
            ' hidden Id column at index 0 is what grdClientes_CellContentClick reads back as the
            ' client ID.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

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

        ' Binding comes after the columns exist so they map onto the Clientes table of the
        ' returned DataSet.
        Call ActualizarClientes()

        With grdEquipos

            'Carga de Equipos
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            ' Column 0 carries IDEquipo for grdEquipos_CellContentClick and the Modificacion save;
            ' column 1 shows Modelo, the text copied into ComboEquipo.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Visible = False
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

        Call ActualizarEquipos()

        ' A value outside the four cases leaves every control with its designer settings.
        Select Case Operacion

            Case TipoOperacion.Alta

                'Creo una nueva instancia de la clase
                ReparacionAEditar = New EquiposActivos
                txtSerie.Text = ""
                txtTarea.Text = ""
                txtId.Visible = False
                Label2.Visible = False
                Label1.Text = "ALTA DE REPARACIONES"
                txtEstado.Text = "PENDIENTE"
                ' Every input is locked and btnGuardar hidden until a client with at least one
                ' order is picked in grdClientes, which unlocks them.
                txtCN.Enabled = False
                ComboSector.Enabled = False
                txtSerie.Enabled = False
                ComboEquipo.Enabled = False
                txtFalla.Enabled = False
                txtTarea.Enabled = False
                txtPesos.Enabled = False
                txtDolares.Enabled = False
                txtDolar.Enabled = False
                txtEstado.Enabled = False
                txtIngreso.Enabled = False
                txtEgreso.Enabled = False
                txtObservacion.Enabled = False
                ComboBox1.Enabled = False

                ComboOrden.Enabled = False
                ComboTecnico.Enabled = False

                txtId.Enabled = False
                txtId.Visible = False
                Label2.Visible = False
                btnGuardar.Visible = False

            Case TipoOperacion.Baja

                ' Fields show the stored record read-only, and btnGuardar turns into a red
                ' Eliminar button whose save path only calls Eliminar. If ReparacionAEditar is
                ' Nothing, no field is filled.
                If Not IsNothing(mRepABM) Then
                    txtCN.Text = mRepABM.Modelo
                    txtCN.Enabled = False
                    ComboSector.Text = mRepABM.Sector
                    ComboSector.Enabled = False
                    txtSerie.Text = mRepABM.Serie
                    txtSerie.Enabled = False
                    ComboEquipo.Text = mRepABM.Equipo
                    ComboEquipo.Enabled = False
                    txtFalla.Text = mRepABM.Falla
                    txtFalla.Enabled = False
                    txtTarea.Text = mRepABM.Tarea
                    txtTarea.Enabled = False
                    ' ManoObra and Repuestos go through CDbl and two-decimal formatting before
                    ' reaching the numeric controls.
                    txtPesos.Value = Format(CDbl(mRepABM.ManoObra), "0.00")
                    txtPesos.Enabled = False
                    txtDolar.Value = mRepABM.Dolar
                    txtDolar.Enabled = False
                    txtDolares.Value = Format(CDbl(mRepABM.Repuestos), "0.00")
                    txtDolares.Enabled = False
                    txtEstado.Text = mRepABM.Estado
                    txtEstado.Enabled = False
                    txtIngreso.Text = mRepABM.FechaIngreso
                    txtIngreso.Enabled = False
                    txtEgreso.Text = mRepABM.FechaInforme
                    txtEgreso.Enabled = False
                    txtObservacion.Text = mRepABM.Observaciones
                    txtObservacion.Enabled = False
                    ' DropDown style lets Text take the stored order value even though ComboOrden
                    ' has no list bound; DropDownList style would only accept list items.
                    ComboOrden.DropDownStyle = ComboBoxStyle.DropDown
                    ComboOrden.Text = mRepABM.Numero
                    ComboOrden.Enabled = False
                    ComboClientes.Text = mRepABM.Empresa
                    ComboClientes.Enabled = False
                    ComboTecnico.Enabled = False
                    ComboBox1.Enabled = False
                    txtId.Text = mRepABM.Id
                    txtId.Enabled = False
                    Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTA REPARACION?"
                    btnGuardar.Text = "Eliminar"
                    txtId.Visible = False
                    Label2.Visible = False
                    btnGuardar.BackColor = Color.Firebrick
                    btnGuardar.ForeColor = Color.AntiqueWhite


                End If

            Case TipoOperacion.Modificacion

                ' Fields stay editable except the client, whose combo is disabled, so grdClientes
                ' cannot be opened and ComboOrden keeps only the stored or typed value.
                If Not IsNothing(mRepABM) Then
                    txtCN.Text = mRepABM.Modelo
                    ComboSector.Text = mRepABM.Sector
                    txtSerie.Text = mRepABM.Serie
                    ComboEquipo.Text = mRepABM.Equipo
                    txtFalla.Text = mRepABM.Falla
                    txtTarea.Text = mRepABM.Tarea
                    txtPesos.Value = Format(CDbl(mRepABM.ManoObra), "0.00")
                    txtDolares.Value = Format(CDbl(mRepABM.Repuestos), "0.00")
                    txtDolar.Value = mRepABM.Dolar
                    txtEstado.Text = mRepABM.Estado
                    ' mCargando brackets this assignment. If ComboBox1 raises
                    ' SelectedIndexChanged, a stored PENDIENTE state then does not delete the used
                    ' spare parts or clear the cost fields. The state text and code are still
                    ' updated.
                    mCargando = True
                    ComboBox1.Text = mRepABM.Estado
                    mCargando = False
                    txtIngreso.Text = mRepABM.FechaIngreso
                    txtEgreso.Text = mRepABM.FechaInforme
                    txtObservacion.Text = mRepABM.Observaciones
                    ComboOrden.DropDownStyle = ComboBoxStyle.DropDown
                    ComboOrden.Text = mRepABM.Numero
                    ComboClientes.Text = mRepABM.Empresa
                    ComboClientes.Enabled = False
                    ' The stored equipment name is kept on oequipos so the save path can search
                    ' by it.
                    oequipos.Equipo = ComboEquipo.Text
                    ' Technicians come from the users table, shown by the caption of its column at
                    ' index 2; ComboTecnico itself was hidden in Load.
                    ComboTecnico.DataSource = oUsuarios.MostrarUsuarios.Tables(0)
                    ComboTecnico.DisplayMember = ComboTecnico.DataSource.Columns(2).Caption.ToString
                    txtId.Text = mRepABM.Id
                    txtId.Enabled = False
                    txtId.Visible = False
                    Label2.Visible = False
                    Label1.Text = "MODIFICACION DE REPARACIONES"


                End If

            ' This is the same read-only fill as Baja, but without the Nothing check, and
            ' btnGuardar is hidden so nothing can be saved.
            Case TipoOperacion.Vista

                txtCN.Text = mRepABM.Modelo
                txtCN.Enabled = False
                ComboSector.Text = mRepABM.Sector
                ComboSector.Enabled = False
                txtSerie.Text = mRepABM.Serie
                txtSerie.Enabled = False
                ComboEquipo.Text = mRepABM.Equipo
                ComboEquipo.Enabled = False
                txtFalla.Text = mRepABM.Falla
                txtFalla.Enabled = False
                txtTarea.Text = mRepABM.Tarea
                txtTarea.Enabled = False
                txtPesos.Value = Format(CDbl(mRepABM.ManoObra), "0.00")
                txtPesos.Enabled = False
                txtDolares.Value = Format(CDbl(mRepABM.Repuestos), "0.00")
                txtDolares.Enabled = False
                txtDolar.Value = mRepABM.Dolar
                txtDolar.Enabled = False
                txtEstado.Text = mRepABM.Estado
                txtEstado.Enabled = False
                txtIngreso.Text = mRepABM.FechaIngreso
                txtIngreso.Enabled = False
                txtEgreso.Text = mRepABM.FechaInforme
                txtEgreso.Enabled = False
                txtObservacion.Text = mRepABM.Observaciones
                txtObservacion.Enabled = False
                ComboOrden.DropDownStyle = ComboBoxStyle.DropDown
                ComboOrden.Text = mRepABM.Numero
                ComboOrden.Enabled = False
                ComboClientes.Text = mRepABM.Empresa
                ComboClientes.Enabled = False
                ComboTecnico.Enabled = False
                ComboBox1.Enabled = False
                txtId.Text = mRepABM.Id
                txtId.Enabled = False
                Label1.Text = "VISTA DE REPARACIONES"
                txtId.Visible = False
                Label2.Visible = False
                btnGuardar.Visible = False
        End Select

    End Sub


    ''' <summary>
    ''' The form closes and is disposed, then the default FormReparaciones instance is shown again;
    ''' nothing is written.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
        Me.Dispose()
        FormReparaciones.Visible = True
    End Sub

    ''' <summary>
    ''' ID holds first the order ID and then the equipment ID, each turned into a string on
    ''' assignment; mId is the equipment ID found by the Modificacion search.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim ID As String
        Dim mId As Integer

        Select Case Operacion

            Case TipoOperacion.Alta,
TipoOperacion.Modificacion

                ' A record is created here only when none was passed, as can happen in
                ' Modificacion; Alta already made one in Load.
                If IsNothing(mRepABM) Then mRepABM = New EquiposActivos
                mRepABM.Serie = txtSerie.Text
                ' The saved state is the hidden numeric code, not the txtEstado text.
                mRepABM.Estado = txtIDEstado.Text
                mRepABM.Sector = ComboSector.Text
                mRepABM.FechaIngreso = txtIngreso.Text
                mRepABM.FechaInforme = txtEgreso.Text
                mRepABM.Observaciones = txtObservacion.Text
                mRepABM.Modelo = txtCN.Text
                mRepABM.ManoObra = Format(Convert.ToDouble((txtPesos.Value)), "0.00")
                mRepABM.Repuestos = Format(Convert.ToDouble(txtDolares.Value), "0.00")
                ' Format returns strings, but with Option Strict off the * and + between them are
                ' evaluated as numbers, so Pesos = txtPesos + txtDolares × txtDolar; e.g. 100 + 10
                ' × 50 = 600.
                mRepABM.Pesos = Format(Convert.ToDouble(txtPesos.Value), "0.00") + Format(Convert.ToDouble((txtDolares.Value)), "0.00") * (Format(Convert.ToDouble((txtDolar.Value)), "0.00"))

                ' Dolares = txtDolares + txtPesos ÷ txtDolar; e.g. 10 + 100 / 50 = 12. A zero rate
                ' divides by 1 instead of by zero, giving 10 + 100 = 110.
                If txtDolar.Value = 0 Then
                    mRepABM.Dolares = Format(Convert.ToDouble((txtDolares.Value)), "0.00") + Format(Convert.ToDouble((txtPesos.Value)), "0.00") / 1
                Else
                    mRepABM.Dolares = Format(Convert.ToDouble((txtDolares.Value)), "0.00") + Format(Convert.ToDouble((txtPesos.Value)), "0.00") / (Convert.ToDouble(txtDolar.Value))
                End If

                mRepABM.Falla = txtFalla.Text
                mRepABM.Tarea = txtTarea.Text
                mRepABM.Dolar = Convert.ToDouble(txtDolar.Value)

                ' This check runs after the fields are copied. If it fails, mRepABM stays changed
                ' in memory but is not saved, and the form stays open.
                If ComboClientes.Text = "" Or ComboEquipo.Text = "" Or ComboOrden.Text = "" Or txtSerie.Text = "" Then
                    Call MsgBox("Los items; Empresa, Modelo, Número de Orden y Número de Serie son de uso obligatorio. Por favor verifique que estos items esten ingresados.. ", MsgBoxStyle.Information, "Información del Sistema")
                Else
                    ' The order text is resolved to its ID through oOrden, and that ID, not the
                    ' displayed number, is stored as Numero.
                    oOrden.NumeroOrden = ComboOrden.Text
                    oOrden.BuscarIDOrden()
                    ID = (oOrden.Id)
                    mRepABM.Numero = ID
                    ' In Modificacion the equipment was not picked from the grid, so it is looked
                    ' up by the name in ComboEquipo. The dataset is cleared, grdEquipos is rebound
                    ' to the search result, and the ID of its selected row is used. The search
                    ' must leave a selected row, since SelectedRows(0) throws on an empty
                    ' collection.
                    If mOperacion = TipoOperacion.Modificacion Then
                        oequipos.Equipo = ComboEquipo.Text
                        oequipos.dataset.Clear()
                        BuscarEquipo()
                        mId = CInt(grdEquipos.SelectedRows(0).Cells(0).Value)
                        oequipos.mId = mId
                    End If
                    ' In Alta oequipos.mId was set earlier by grdEquipos_CellContentClick;
                    ' oequipos.Id is read only after that and stored as the record's Equipo.
                    oequipos.Equipo = ComboEquipo.Text
                    ID = oequipos.Id
                    mRepABM.Equipo = ID

                    ' Guardar serves both Alta and Modificacion. The form closes only after it
                    ' returns, and the success message appears after the form is disposed.
                    mRepABM.Guardar()
                    Me.Close()
                    Me.Dispose()
                    FormReparaciones.Visible = True
                    Call MsgBox("La reparación ha sido ingresada correctamenta al sistema. ", MsgBoxStyle.Information, "Información del Sistema")

                End If

            Case TipoOperacion.Baja

                ' Deletion runs no validation; the record loaded in Baja is removed as it is.
                mRepABM.Eliminar()
                Me.Close()
                Me.Dispose()
                FormReparaciones.Visible = True
                Call MsgBox("La reparación ha sido eliminada del sistema. ", MsgBoxStyle.Information, "Información del Sistema")

        End Select
    End Sub

    ''' <summary>
    ''' Refreshes the list on FormReparaciones whenever this form loses focus.
    ''' </summary>
    Private Sub ReparacionesModificar_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        FormReparaciones.ActualizarGrilla()
        FormReparaciones.ColorearGrilla()
    End Sub

    ''' <summary>
    ''' Clicking the date box opens the calendar. Picking a date writes SelectionStart into the text
    ''' box as a string and hides the calendar again.
    ''' </summary>
    Private Sub TextBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIngreso.Click
        FechaIngreso.Visible = True
    End Sub

    Private Sub FechaIngreso_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles FechaIngreso.DateSelected
        FechaIngreso.Visible = False
        txtIngreso.Text = FechaIngreso.SelectionStart
    End Sub

    ''' <summary>
    ''' The report date uses the same show, pick and hide cycle.
    ''' </summary>
    Private Sub txtEgreso_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEgreso.Click
        FechaEgreso.Visible = True
    End Sub

    Private Sub FechaEgreso_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles FechaEgreso.DateSelected
        FechaEgreso.Visible = False
        txtEgreso.Text = FechaEgreso.SelectionStart
    End Sub


    ''' <summary>
    ''' Sets a state text and its matching code as a pair, the same pairs
    ''' ComboBox1_SelectedIndexChanged uses, so the shown text and the saved code stay in step.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtEstado.Text = "APROBADO"
        txtIDEstado.Text = "1"
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtEstado.Text = "DEPOSITO"
        txtIDEstado.Text = "2"
    End Sub


    ''' <summary>
    ''' PENDIENTE here only sets the text and code, without the spare-parts deletion that the combo
    ''' performs.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtEstado.Text = "PENDIENTE"
        txtIDEstado.Text = "5"

    End Sub


    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtEstado.Text = "REPARADO"
        txtIDEstado.Text = "6"

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtEstado.Text = "ENTREGADO"
        txtIDEstado.Text = "7"
    End Sub

    Private Sub ComboClientes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboClientes.Click

        grdClientes.Visible = True

    End Sub

    ''' <summary>
    ''' Picking a client unbinds the order combo first so the previous client's orders do not
    ''' linger. The combo is then refilled with the orders of the client whose ID is in hidden
    ''' column 0, shown by the caption of the result's first column.
    ''' </summary>
    Private Sub grdClientes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClientes.CellContentClick
        Dim ID As Integer
        ComboOrden.DataSource = Nothing
        ComboOrden.DisplayMember = Nothing
        ComboOrden.Refresh()

        grdClientes.Visible = False


        ' FullRowSelect with MultiSelect off makes SelectedRows hold just the clicked row.
        ID = CInt(grdClientes.SelectedRows(0).Cells(0).Value)
        oOrden.IDCliente = ID
        ComboOrden.DataSource = oOrden.BuscarOrdenxCliente.Tables(0)
        ComboOrden.DisplayMember = ComboOrden.DataSource.Columns(0).Caption.ToString
        ComboClientes.Text = grdClientes.SelectedRows(0).Cells(1).Value
        ComboOrden.Focus()


        ' With no orders a repair cannot be attached, so everything is locked again, including the
        ' client combo. Otherwise the entry fields open, while the costs, report date, state combo
        ' and technician stay locked.
        If ComboOrden.Items.Count = 0 Then

            Call MsgBox("El Cliente seleccionado no posee ninguna Orden de Ingreso a la cual agregar una reparación. Debe realizar la Orden de Ingreso desde el menu Ordenes de Ingreso.", MsgBoxStyle.Exclamation, "Información del Sistema")
            txtCN.Enabled = False
            ComboSector.Enabled = False
            txtSerie.Enabled = False
            ComboEquipo.Enabled = False
            txtFalla.Enabled = False
            txtTarea.Enabled = False
            txtPesos.Enabled = False
            txtDolares.Enabled = False
            txtDolar.Enabled = False
            txtEstado.Enabled = False
            txtIngreso.Enabled = False
            txtEgreso.Enabled = False
            txtObservacion.Enabled = False
            ComboBox1.Enabled = False
            ComboOrden.Enabled = False
            ComboClientes.Enabled = False
            ComboTecnico.Enabled = False
            txtId.Enabled = False
            txtId.Visible = False
            Label2.Visible = False
            btnGuardar.Visible = False
        Else
            txtCN.Enabled = True
            ComboSector.Enabled = True
            txtSerie.Enabled = True
            ComboEquipo.Enabled = True
            txtFalla.Enabled = True
            txtTarea.Enabled = True
            txtPesos.Enabled = False
            txtDolares.Enabled = False
            txtDolar.Enabled = False
            txtEstado.Enabled = True
            txtIngreso.Enabled = True
            txtEgreso.Enabled = False
            txtObservacion.Enabled = True
            ComboBox1.Enabled = False
            ComboOrden.Enabled = True
            ComboClientes.Enabled = True
            ComboTecnico.Enabled = False
            txtId.Enabled = False
            txtId.Visible = False
            Label2.Visible = False
            btnGuardar.Visible = True
        End If
    End Sub

#End Region

#Region " 5. Métodos "

    ''' <summary>
    ''' Rebinds grdClientes to a fresh DataSet from oclientes and its Clientes table; the columns
    ''' built in Load remain because AutoGenerateColumns is off.
    ''' </summary>
    Friend Sub ActualizarClientes()

        grdClientes.Refresh()
        grdClientes.DataBindings.Clear()
        grdClientes.ClearSelection()
        grdClientes.DataSource = oclientes.MostrarClientes()
        grdClientes.DataMember = "Clientes"

    End Sub

    Friend Sub ActualizarEquipos()

        grdEquipos.Refresh()
        grdEquipos.DataBindings.Clear()
        grdEquipos.ClearSelection()
        grdEquipos.DataSource = oequipos.MostrarEquipos()
        grdEquipos.DataMember = "Equipos"

    End Sub

    ''' <summary>
    ''' This is the same rebinding as ActualizarEquipos but with the search result for
    ''' oequipos.Equipo, so the grid lists only matches; btnGuardar reads its selected row right
    ''' after.
    ''' </summary>
    Friend Sub BuscarEquipo()

        grdEquipos.Refresh()
        grdEquipos.DataBindings.Clear()
        grdEquipos.ClearSelection()
        grdEquipos.DataSource = oequipos.BuscarEquipo
        grdEquipos.DataMember = "Equipos"

    End Sub

#End Region


    Private Sub GroupEquipo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupEquipo.Click
        grdClientes.Visible = False
        grdEquipos.Visible = False
    End Sub

    ''' <summary>
    ''' Stores the picked equipment ID on oequipos for the save and copies the model into
    ''' ComboEquipo. The client combo is then disabled, so grdClientes can no longer be opened.
    ''' </summary>
    Private Sub grdEquipos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEquipos.CellContentClick
        Dim ID As Integer

        grdEquipos.Visible = False
        ID = CInt(grdEquipos.SelectedRows(0).Cells(0).Value)
        oequipos.mId = ID
        ComboEquipo.Text = grdEquipos.SelectedRows(0).Cells(1).Value
        ComboClientes.Enabled = False
        txtSerie.Focus()
    End Sub

    Private Sub ComboEquipo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboEquipo.Click
        grdEquipos.Visible = True

    End Sub


    ''' <summary>
    ''' Same text and code pairing, for PRESUPUESTADO.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtEstado.Text = "PRESUPUESTADO"
        txtIDEstado.Text = "8"
    End Sub

    ''' <summary>
    ''' Each state text maps to one code: APROBADO 1, DEPOSITO 2, PENDIENTE 5, REPARADO 6, ENTREGADO
    ''' 7, PRESUPUESTADO 8, DESAPROBADO 9, DESARME 10. Any other text changes nothing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.Text = "APROBADO" Then
            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "1"
        End If

        If ComboBox1.Text = "DEPOSITO" Then
            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "2"
        End If

        If ComboBox1.Text = "PENDIENTE" Then

            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "5"
            ' While Load is copying the stored state the handler stops here, after the text and
            ' code above have already been set.
            If mCargando Then Exit Sub


            ' Choosing PENDIENTE at once deletes the RepuestosUtilizados rows for this order text
            ' and serial. This happens before any save and stands even if the form is later
            ' cancelled. Single quotes are doubled so the values stay inside the SQL string
            ' literals.
            Try
                Dim consultaSQL As String = Nothing
                consultaSQL = _
                    "DELETE FROM RepuestosUtilizados WHERE Orden = '" & ComboOrden.Text.Replace("'", "''") & _
                    "' AND Serie ='" & txtSerie.Text.Replace("'", "''") & "'"

                ' The task and cost fields are cleared before the query runs, so they end up empty
                ' even when the delete fails.
                txtTarea.Text = ""
                txtPesos.Value = 0
                txtDolares.Value = 0
                txtDolar.Value = 0

                CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery(consultaSQL)

            Catch ex As Exception
                ' Any failure is rethrown with a message, keeping the original exception as the
                ' inner one.
                Throw New ApplicationException("Fallo al borrar los repuestos utilizados", ex)
            End Try
        End If

        If ComboBox1.Text = "REPARADO" Then
            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "6"
        End If

        If ComboBox1.Text = "ENTREGADO" Then
            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "7"
        End If

        If ComboBox1.Text = "PRESUPUESTADO" Then
            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "8"
        End If

        If ComboBox1.Text = "DESAPROBADO" Then
            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "9"
        End If

        If ComboBox1.Text = "DESARME" Then
            txtEstado.Text = ComboBox1.Text
            txtIDEstado.Text = "10"
        End If

    End Sub

    Private Sub ComboClientes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboClientes.SelectedIndexChanged

    End Sub

    Private Sub FechaIngreso_DateChanged(ByVal sender As Object, ByVal e As DateRangeEventArgs) Handles FechaIngreso.DateChanged

    End Sub
End Class
