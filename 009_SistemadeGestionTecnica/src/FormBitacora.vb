Public Class FormBitacora
    Private oBitacora As CapaNegocio.Bitacora = New CapaNegocio.Bitacora
    Private oUsuarios As CapaNegocio.Usuarios = New CapaNegocio.Usuarios

    Public Sub Bitacora_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbUsuarios.DataSource = oUsuarios.MostrarUsuarios.Tables(0)
        ' The user list shows the first column of the users table.
        cmbUsuarios.DisplayMember = cmbUsuarios.DataSource.Columns(0).Caption.ToString

        With grdBitacora
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            ' AutoGenerateColumns is False, so the grid shows only the four columns added below,
            ' and each DataPropertyName must match a field name in the dataset.
            .AutoGenerateColumns = False                            ' Cuando es true, la grilla crea columnas automaticamente segun los datos que trae. Cuando es false, el progr. debe hacerlo
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect             ' Cuando selecciono un dato de la tabla, selecciono la fila entera
            .MultiSelect = False                                    ' Solo me permite seleccionar una fila a la vez
            With .Columns
                ' The Item indexes 0 to 3 follow the order of the Add calls, so reordering the
                ' Adds shifts which column each Item refers to.
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDBitacora"            ' Indico el campo del dataset que debe capturar
                .Item(0).Visible = False
                .Item(0).Width = 50

                .Add("cUsuario", "Usuario")
                .Item(1).DataPropertyName = "Usuario"            ' Indico el campo del dataset que debe capturar
                .Item(1).Width = 130

                .Add("cFecha", "Fecha Accion")
                .Item(2).DataPropertyName = "Fecha"
                .Item(2).Width = 150

                .Add("cObservacion", "Observacion de Acceso")
                .Item(3).DataPropertyName = "Observacion"
                .Item(3).Width = 400
            End With
        End With

        ActualizarBitacora()
        grdBitacora.ClearSelection()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("¿Esta seguro que desea Salir del Formulario de Registro de Bitacora?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True
        End If
    End Sub

    Private Sub BtnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        oBitacora.LimpiarBitacora()
        grdBitacora.DataSource = Nothing
        grdBitacora.DataMember = Nothing
        ' Nothing here re-enables this button, not even ActualizarBitacora.
        Button2.Enabled = False
    End Sub

    Private Sub btnFiltarFechas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltarFechas.Click
        grdBitacora.DataSource = Nothing
        grdBitacora.DataMember = Nothing
        grdBitacora.DataSource = oBitacora.ConsultaEntreFechas(CDate(TextBox1.Text), CDate(TextBox2.Text))
    End Sub

    Private Sub btnFiltrarUsuario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltrarUsuario.Click
        grdBitacora.DataSource = Nothing
        grdBitacora.DataMember = Nothing
        grdBitacora.DataSource = oBitacora.ConsultaFiltroUsuario(CInt(cmbUsuarios.SelectedItem("IDUsuario")))
    End Sub

    Friend Sub ActualizarBitacora()
        grdBitacora.Refresh()
        grdBitacora.DataBindings.Clear()
        grdBitacora.ClearSelection()
        grdBitacora.DataSource = oBitacora.MostrarBitacora()
        ' "Bitacora" must name a table in the dataset from MostrarBitacora, or the grid shows
        ' nothing.
        grdBitacora.DataMember = "Bitacora"
    End Sub
End Class
