' Lists clients in a grid, lets the user filter them by business name or trade name, and opens a
' contacts dialog for the selected client. Load builds a fixed set of columns, then fills the grid
' through ActualizarGrilla. Each filter handler writes the typed text into the shared oclientes
' object and clears its datasetCliente. It then calls a rebinding method that binds that object's
' query result to the grid. The view button passes the selected row's id and name to ContactosBAS
' and fills its contact fields from a Contacto lookup.
Imports CapaNegocio

Public Class FormConsultaVendedor

    ''' <summary>
    ''' Every search handler shares this object, and the filter text reaches its queries only
    ''' through its properties, so each property must be assigned before the matching search method
    ''' is called.
    ''' </summary>
    Private oclientes As New Clientes

    Private Sub FormConsultaVendedor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Propiedades de la grilla para controlar la seleccion
        With grdReparaciones

            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            ' With auto-generation off, only the nine columns added below appear, each tied to a
            ' source field by its DataPropertyName.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            With .Columns
                .Add("cId", "Id")
                ' Item indexes follow the order of the Add calls, so inserting a column shifts
                ' every index here and in btnVer_Click, which reads cells 0 and 1.
                .Item(0).DataPropertyName = "IDCliente"
                ' The id column is hidden, but btnVer_Click still reads its value from the
                ' selected row.
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cNombre", "Razón Social")
                .Item(1).DataPropertyName = "Nombre"
                .Item(1).Width = 400

                .Add("cFantasia", "Nómbre Fantasia")
                .Item(2).DataPropertyName = "Fantasia"
                .Item(2).Width = 400


                .Add("cDomicilio", "Domicilio")
                .Item(3).DataPropertyName = "Domicilio"
                .Item(3).Width = 300


                .Add("cLocalidad", "Localidad")
                .Item(4).DataPropertyName = "Localidad"
                .Item(4).Width = 250


                .Add("cTelefono", "Telefono")
                .Item(5).DataPropertyName = "Telefono"
                .Item(5).Width = 200

                .Add("cVendedor", "Vendedor")
                .Item(6).DataPropertyName = "Vendedor"
                .Item(6).Width = 200

                .Add("cEmail", "Email")
                .Item(7).DataPropertyName = "Email"
                .Item(7).Width = 200

                .Add("cFechaAlta", "FechaAlta")
                .Item(8).DataPropertyName = "FechaAlta"
                .Item(8).Width = 160
            End With
        End With

        ActualizarGrilla()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim respuesta As MsgBoxResult

        ' Adding Critical to YesNo shows the critical icon with Yes and No buttons, and any answer
        ' but Yes leaves the form open.
        respuesta = MsgBox("¿Esta seguro que desea regresar al menu principal ?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Información del Sistema")

        If respuesta = MsgBoxResult.Yes Then

            Me.Close()
            Me.Dispose()
            ' The main menu is re-enabled only after a Yes answer, once this form has been closed.
            MenuPrincipal.Enabled = True

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


    End Sub
    Friend Sub ActualizarGrilla()

        ' The three rebinding methods are identical except for which oclientes query supplies the
        ' DataSource.
        grdReparaciones.Refresh()
        grdReparaciones.DataBindings.Clear()
        grdReparaciones.ClearSelection()
        grdReparaciones.DataSource = oclientes.MostrarClientesBAS
        ' All three rebinding methods use this same member name to pick the data inside the
        ' returned source.
        grdReparaciones.DataMember = "ClientesBAS, Vendedor"

    End Sub
    Friend Sub BuscarClienteBAS()

        grdReparaciones.Refresh()
        grdReparaciones.DataBindings.Clear()
        grdReparaciones.ClearSelection()
        grdReparaciones.DataSource = oclientes.BuscarClienteBAS
        grdReparaciones.DataMember = "ClientesBAS, Vendedor"

    End Sub
    Friend Sub BuscarClienteBASFantasia()

        grdReparaciones.Refresh()
        grdReparaciones.DataBindings.Clear()
        grdReparaciones.ClearSelection()
        grdReparaciones.DataSource = oclientes.BuscarClienteBASFantasia
        grdReparaciones.DataMember = "ClientesBAS, Vendedor"

    End Sub

    Private Sub txtCliente_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCliente.TextChanged

        oclientes.RazonSocial = txtCliente.Text
        ' This handler runs on every keystroke, so the grid refilters as the user types, and even
        ' an empty box still triggers a search.
        oclientes.datasetCliente.Clear()


        BuscarClienteBAS()

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' These are the same steps as typing in txtCliente, run on demand.
        oclientes.RazonSocial = txtCliente.Text
        oclientes.datasetCliente.Clear()


        BuscarClienteBAS()

    End Sub

    Private Sub btnBuscar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar2.Click

        oclientes.Fantasia = txtFantasia.Text
        oclientes.datasetCliente.Clear()

        BuscarClienteBASFantasia()
    End Sub

    Private Sub txtFantasia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFantasia.TextChanged
        ' This mirrors txtCliente_TextChanged but sets Fantasia and uses the trade name query.
        oclientes.Fantasia = txtFantasia.Text
        oclientes.datasetCliente.Clear()
        BuscarClienteBASFantasia()

    End Sub

    Private Sub btnVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVer.Click
        ' When no row is selected nothing happens, and with MultiSelect off at most one row can be
        ' selected.
        If (grdReparaciones.SelectedRows.Count > 0) Then

            ContactosBAS.txtId.Text = grdReparaciones.SelectedRows(0).Cells(0).Value
            ContactosBAS.txtCliente.Text = grdReparaciones.SelectedRows(0).Cells(1).Value

            Dim ContactosBASS As New CapaNegocio.Contacto
            ' The contact lookup is keyed on the id text just copied from the hidden column.
            ContactosBASS.mId = ContactosBAS.txtId.Text
            ContactosBASS.BuscarContactosBAS()
            ContactosBAS.txtNombre.Text = ContactosBASS.Nombre
            ContactosBAS.txtEmail.Text = ContactosBASS.Email
            ContactosBAS.txtTelefono.Text = ContactosBASS.Telefono
            ContactosBAS.txtObservacion.Text = ContactosBASS.Observacion
            ContactosBAS.StartPosition = FormStartPosition.CenterParent
            ' The dialog opens modally, owned by and centred over this form, so this form waits
            ' until it closes.
            ContactosBAS.ShowDialog(Me)

        End If
    End Sub
End Class
