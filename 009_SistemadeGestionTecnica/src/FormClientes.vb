' Lists clients with their labour and parts discount percentages in a grid, filters them by
' business name, and opens the other forms that add, delete, edit or set discounts for the
' selected client. The oclientes instance is the shared state: every search sets its RazonSocial,
' clears its datasetCliente and then calls BuscarCliente, which rebinds the grid. Changes in the
' grid selection switch the action buttons on and off. Most actions hide this form and open the
' target form without blocking under MenuPrincipal, while a double-click opens the edit form
' modally.
Imports CapaNegocio
Imports System.Text.RegularExpressions


Public Class FormClientes

    ''' <summary>
    ''' Shared by every search path: RazonSocial carries the filter text, and datasetCliente is
    ''' cleared before each rebind.
    ''' </summary>
    Private oclientes As New Clientes
    Private oDireccion As New Direccion

    ''' <summary>
    ''' Attaches the form to MenuPrincipal as an MDI child when it has no parent, then builds the
    ''' grid columns by hand and loads the unfiltered list.
    ''' </summary>
    Private Sub Clientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Me.MdiParent Is Nothing Then Me.MdiParent = MenuPrincipal

        With grdClientes
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            ' With AutoGenerateColumns off, the grid shows only the four columns added below,
            ' whatever other fields the bound source holds.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            With .Columns

                'COLUMNA 0
                .Add("cId", "Id")
                ' The hidden client id must stay in column 0 because every handler reads it
                ' through Cells(0) of the selected row.
                .Item(0).DataPropertyName = "IDCliente"
                .Item(0).Visible = False

                'COLUMNA 1
                .Add("cRazonSocial", "Razon Social")
                .Item(1).DataPropertyName = "RazonSocial"
                .Item(1).Width = 360

                'COLUMNA 2
                .Add("cManoObra", "Descuento (%) Mano Obra")
                .Item(2).DataPropertyName = "DescMO"
                .Item(2).Width = 140

                'COLUMNA 3
                .Add("cRepuestos", "Descuento (%) Repuestos")
                .Item(3).DataPropertyName = "DescRep"
                .Item(3).Width = 140
            End With
            Button1.Text = "Volver al Menu"
            Me.Text = "Formulario Clientes"
        End With

        ' Until a row is selected, only Nuevo is enabled. From then on, SelectionChanged keeps the
        ' buttons in step.
        btnEliminar.Enabled = False
        btnModificar.Enabled = False
        btnNuevo.Enabled = True
        btnVer.Enabled = False

        ' Load uses MostrarDescuentoClientes rather than BuscarCliente, so the first list does not
        ' depend on RazonSocial.
        ActualizarGrilla()

        ' Clearing the selection raises SelectionChanged with no rows selected, which leaves the
        ' action buttons disabled until the user picks a row.
        grdClientes.ClearSelection()

    End Sub

    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only a Yes answer closes the form. It then shows the main menu and turns its menu strip
        ' back on.
        Dim mensaje As MsgBoxResult = MsgBox("¿Esta seguro que desea Salir del Formulario Clientes?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Información del Sistema")
        If mensaje = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.MainMenuStrip.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Runs the same three steps as the Enter key and TextChanged: set the filter, clear the
    ''' dataset, rebind.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        oclientes.RazonSocial = TextBox1.Text
        oclientes.datasetCliente.Clear()
        BuscarCliente()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Chr(13) is Enter. Setting Handled stops the textbox from processing the key any further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            oclientes.RazonSocial = TextBox1.Text
            oclientes.datasetCliente.Clear()
            BuscarCliente()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Blanking the text also raises TextChanged, which runs a search with the empty filter
        ' before this handler runs its own.
        TextBox1.Text = ""
        oclientes.RazonSocial = TextBox1.Text
        oclientes.datasetCliente.Clear()
        BuscarCliente()
    End Sub

    Private Sub btnDescuentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDescuentos.Click
        ' Copies the selected client's id and name into ABMDescuentos and loads that client's
        ' stored discounts into its fields. This form stays hidden while ABMDescuentos is shown.
        If grdClientes.SelectedRows.Count > 0 Then
            Me.Visible = False
            ABMDescuentos.txtId.Text = (grdClientes.SelectedRows.Item(0).Cells(0).Value)
            ABMDescuentos.txtCliente.Text = (grdClientes.SelectedRows.Item(0).Cells(1).Value)

            Dim oDescuento As New Descuentos()
            ' The client id goes through txtId as text, so the CInt here depends on cell 0 holding
            ' a number.
            oDescuento.mIdDescCli = CInt(ABMDescuentos.txtId.Text)
            oDescuento.BuscarDescuento()
            ABMDescuentos.txtMO.Value = CDec(oDescuento.DescMO)
            ABMDescuentos.txtREP.Value = CDec(oDescuento.DescREP)

            ' The discount record's own id, mId, goes into txtIdDesc and is kept apart from the
            ' client id in txtId.
            ABMDescuentos.txtIdDesc.Text = CStr(oDescuento.mId)
            ABMDescuentos.MdiParent = MenuPrincipal
            ABMDescuentos.StartPosition = FormStartPosition.CenterScreen

            ABMDescuentos.Show()
        End If
    End Sub

    ''' <summary>
    ''' Unbinds the grid and leaves it empty. It is Friend, so it can be called from outside this
    ''' form.
    ''' </summary>
    Friend Sub LimpiarCliente()

        grdClientes.Refresh()
        grdClientes.DataBindings.Clear()
        grdClientes.ClearSelection()
        grdClientes.DataSource = Nothing
        grdClientes.DataMember = Nothing

    End Sub
    ''' <summary>
    ''' The filtered rows come from oclientes.BuscarCliente, so callers must set RazonSocial first.
    ''' DataMember must name a member that exists in the returned source.
    ''' </summary>
    Friend Sub BuscarCliente()
        'actualizo la grilla cada vez que modificamos algo :
        grdClientes.Refresh()
        ' limpiamos los enlaces con la base de datos
        grdClientes.DataBindings.Clear()
        grdClientes.ClearSelection()
        'traigo los datos nuevamente :
        grdClientes.DataSource = oclientes.BuscarCliente()
        'seteamos la tabla en la grilla:
        grdClientes.DataMember = "Clientes, DescuentoCliente"

    End Sub

    ''' <summary>
    ''' Works like BuscarCliente but binds the unfiltered MostrarDescuentoClientes source.
    ''' </summary>
    Friend Sub ActualizarGrilla()
        'actualizo la grilla cada vez que modificamos algo :
        grdClientes.Refresh()
        ' limpiamos los enlaces con la base de datos
        grdClientes.DataBindings.Clear()
        grdClientes.ClearSelection()
        'traigo los datos nuevamente :
        grdClientes.DataSource = oclientes.MostrarDescuentoClientes()
        'seteamos la tabla en la grilla:
        grdClientes.DataMember = "Clientes, DescuentoCliente"
    End Sub


    ''' <summary>
    ''' ShowDialog(Me) keeps this form visible but blocked until the edit form closes. btnModificar
    ''' instead hides this form and opens the edit form without blocking. The InvalidCastException
    ''' arises when cell 0 cannot be converted to Integer.
    ''' </summary>
    Private Sub grdClientes_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdClientes.CellContentDoubleClick
        If grdClientes.SelectedRows.Count > 0 Then
            Try
                Dim oIduser As Integer = CType(grdClientes.SelectedRows(0).Cells(0).Value, Integer)

                Dim ABMC As New ABMClientes
                ABMC.Operacion = ABMClientes.TipoOperacion.Modificacion
                ABMC.ClienteAEditar = New Clientes(oIduser)

                Dim ABMD As New DireccionABM
                ABMD.DireccionAEditar = New Direccion(oIduser)

                ABMC.MdiParent = MenuPrincipal
                ABMC.StartPosition = FormStartPosition.CenterParent
                ABMC.ShowDialog(Me)

            Catch ex As InvalidCastException
                MsgBox("Error al establecer el identificador del Cliente seleccionado")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Nuevo stays enabled in both branches. The other four buttons follow whether a row is
    ''' selected.
    ''' </summary>
    Private Sub grdclientes_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdClientes.SelectionChanged
        If grdClientes.SelectedRows.Count > 0 Then
            btnEliminar.Enabled = True
            btnModificar.Enabled = True
            btnNuevo.Enabled = True
            btnVer.Enabled = True
            btnDescuentos.Enabled = True
        Else
            btnEliminar.Enabled = False
            btnModificar.Enabled = False
            btnNuevo.Enabled = True
            btnVer.Enabled = False
            btnDescuentos.Enabled = False
        End If
    End Sub

    'Nuevo Cliente : 
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' Alta opens ABMClientes with no ClienteAEditar, since no existing client is involved.
        Me.Visible = False
        Dim ABM As New ABMClientes
        ABM.Operacion = ABMClientes.TipoOperacion.Alta
        ABM.MdiParent = MenuPrincipal
        ABM.StartPosition = FormStartPosition.CenterScreen
        ABM.Show()
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' The form is hidden before the work starts. Each catch block makes it visible again if
        ' opening the Baja form fails.
        Me.Visible = False
        If grdClientes.SelectedRows.Count > 0 Then
            Try
                Dim oIdTorn As Integer = CType(grdClientes.SelectedRows(0).Cells(0).Value, Integer)

                Dim ABM As New ABMClientes
                ABM.Operacion = ABMClientes.TipoOperacion.Baja


                ABM.ClienteAEditar = New Clientes(oIdTorn)
                ABM.MdiParent = MenuPrincipal
                ABM.StartPosition = FormStartPosition.CenterScreen
                ABM.Show()
            Catch ex As InvalidCastException
                Me.Visible = True
                MsgBox("Error al establecer el identificador del Cliente seleccionado")
            Catch ex As Exception
                Me.Visible = True
                MsgBox("Error al intentar eliminar el Cliente seleccionado")
            End Try
        End If
    End Sub

    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click

        Me.Visible = False
        If grdClientes.SelectedRows.Count > 0 Then
            Try
                Dim oIduser As Integer = CType(grdClientes.SelectedRows(0).Cells(0).Value, Integer)

                Dim ABMC As New ABMClientes
                ABMC.Operacion = ABMClientes.TipoOperacion.Modificacion
                ABMC.ClienteAEditar = New Clientes(oIduser)

                Dim ABMD As New DireccionABM
                ' The address is loaded with the same id as the client, so both records are looked
                ' up by the client id.
                ABMD.DireccionAEditar = New Direccion(oIduser)

                ABMC.MdiParent = MenuPrincipal
                ABMC.StartPosition = FormStartPosition.CenterScreen
                ABMC.Show()

            Catch ex As InvalidCastException
                Me.Visible = True
                MsgBox("Error al establecer el identificador del Cliente seleccionado")
            End Try
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' verifico que busqueda sea alfanumerica, la evaluación se efectúa luego de presionar cada tecla para evitar C.I. 
        '(comportamiento no deseado según el lenguaje)
        Dim Expresion As New Regex("^[a-zA-Z0-9]+$")
        Dim Resultado As MatchCollection = Expresion.Matches(TextBox1.Text)

        ' Because the pattern is anchored at both ends, a count above zero means the whole text
        ' matched. Empty text is let through separately, which reloads the list with a blank
        ' filter.
        If Resultado.Count > 0 OrElse TextBox1.Text = "" Then
            oclientes.RazonSocial = TextBox1.Text
            oclientes.datasetCliente.Clear()
            BuscarCliente()
        Else
            MsgBox("Por Favor verifique que el nombre ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
            ' Clearing the rejected text raises TextChanged again with an empty value, which
            ' passes the check and runs the search.
            TextBox1.Text = ""
        End If
    End Sub

End Class
