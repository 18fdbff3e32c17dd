' Lists the frequently performed tasks in a read-only grid and opens the ABMTareas form to add,
' delete or modify one. The grid is filled from oTareas.VerTareas by ActualizarGrilla, and
' selecting a row enables the delete and modify buttons. Delete and modify read the selected row's
' hidden Id and its description, then hand them to ABMTareas before showing it as a child of
' MenuPrincipal.
Imports CapaNegocio

Public Class FormTareas

    Private oTareas As New Tareas
    Private oEquipos As New Equipos

    Private Sub Tareas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When the form is opened with no MDI parent, it attaches itself to the MenuPrincipal
        ' default instance.
        If Me.MdiParent Is Nothing Then Me.MdiParent = MenuPrincipal

        With grdTareas
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            ' With auto-generation off, only the two columns declared below appear, bound through
            ' DataPropertyName to the IDTarea and Descripcion fields.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False

            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDTarea"
                ' The Id column is hidden but still holds the key that the delete and modify
                ' handlers read through Cells(0).
                .Item(0).Visible = False
                .Item(0).Width = 30


                .Add("cDescripcion", "Tarea realizada de manera frecuente")
                .Item(1).DataPropertyName = "Descripcion"
                .Item(1).Width = 550

            End With
        End With

        ' Buttons start disabled, and the ClearSelection after loading leaves no row selected, so
        ' they stay off until the user picks a row.
        btnEliminar.Enabled = False
        btnModificar.Enabled = False
        btnNuevo.Enabled = True

        ActualizarGrilla()

        grdTareas.ClearSelection()

    End Sub

    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' After closing and disposing this form, the main menu is shown again and its menu strip
        ' re-enabled.
        If MsgBox("¿Esta seguro que desea Salir del Formulario Tareas?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.MainMenuStrip.Enabled = True
        End If

    End Sub

    Friend Sub ActualizarGrilla()
        grdTareas.Refresh()
        grdTareas.DataBindings.Clear()
        grdTareas.ClearSelection()
        ' DataMember "Tareas" names the table or list inside the VerTareas result that the grid
        ' displays.
        grdTareas.DataSource = oTareas.VerTareas
        grdTareas.DataMember = "Tareas"
    End Sub

    Private Sub grdTareas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdTareas.SelectionChanged
        ' Nuevo stays enabled in both branches; only delete and modify depend on a selection.
        If grdTareas.SelectedRows.Count > 0 Then
            btnEliminar.Enabled = True
            btnModificar.Enabled = True
            btnNuevo.Enabled = True
        Else
            btnEliminar.Enabled = False
            btnModificar.Enabled = False
            btnNuevo.Enabled = True
        End If
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click

        Dim frmTareasNue As New ABMTareas
        With frmTareasNue
            ' Alta sets no TareaAEditar, unlike Baja and Modificacion.
            .Operacion = ABMTareas.TipoOperacion.Alta
            .MdiParent = MenuPrincipal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        ' MultiSelect is off, so at most one row is selected; this guard only stops the handler
        ' when nothing is selected.
        If grdTareas.Rows.Count > 0 AndAlso grdTareas.SelectedRows.Count = 1 Then
            Dim nIDTareas As Integer = CInt(grdTareas.SelectedRows(0).Cells(0).Value)
            Dim fTareas As New ABMTareas
            With fTareas
                .Operacion = ABMTareas.TipoOperacion.Baja
                .TareaAEditar = New Tareas(nIDTareas)

                ' The description is copied from the grid into the form's text box so it shows the
                ' current text.
                .txtTarea.Text = CStr(grdTareas.SelectedRows(0).Cells(1).Value)

                .MdiParent = MenuPrincipal
                .StartPosition = FormStartPosition.CenterScreen
                .Show()
            End With
        End If
    End Sub

    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click
        If grdTareas.Rows.Count > 0 AndAlso grdTareas.SelectedRows.Count = 1 Then
            Dim nIDTareas As Integer = CInt(grdTareas.SelectedRows(0).Cells(0).Value)
            Dim fTareas As New ABMTareas
            With fTareas
                .Operacion = ABMTareas.TipoOperacion.Modificacion
                .TareaAEditar = New Tareas(nIDTareas)
                .txtTarea.Text = CStr(grdTareas.SelectedRows(0).Cells(1).Value)

                .MdiParent = MenuPrincipal
                .StartPosition = FormStartPosition.CenterScreen
                .Show()
            End With
        End If

    End Sub

End Class
