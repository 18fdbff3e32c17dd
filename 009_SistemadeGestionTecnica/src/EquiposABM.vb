Public Class EquiposABM

    Private oEquipos As New CapaNegocio.Equipos

    'Procedimiento que se ejecuta al inicializar el formulario
    Private Sub Equipos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Establecer el formulario como hijo del Formulario principal
        If Me.MdiParent Is Nothing Then Me.MdiParent = MenuPrincipal

        ' Configurando la grilla
        With grdEquipos
            ' Manipulacion de columnas y filas
            .AllowDrop = False
            .AllowUserToAddRows = False 'No permitir agregar filas
            .AllowUserToDeleteRows = False 'No permitir elim. filas
            .AllowUserToResizeColumns = False 'No permitir cambiar el tamaño de las columnas
            .AllowUserToResizeRows = False 'No permitir camb. tam. filas
            ' Only the three columns added below are shown; this must be set before
            ' ActualizarGrilla assigns DataSource, or every field of the source gets its own
            ' column.
            .AutoGenerateColumns = False 'No se crean automaticamente las columnas
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect 'Selecciona la fila completa al hacer click
            .MultiSelect = False ' No permitir selección de multiples filas
            With .Columns
                .Add("cId", "Id")
                ' Edit, delete and view read the Id from Cells(0), so this hidden IDEquipo column
                ' must stay first.
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cEquipo", "Modelo de Equipo")
                .Item(1).DataPropertyName = "Modelo"
                .Item(1).Width = 150

                .Add("cDescripcion", "Descripción")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Width = 300

            End With
        End With

        ' deshabilitar los botones de borrar y modificar
        btnEliminar.Enabled = False
        btnModificar.Enabled = False
        btnNuevo.Enabled = True

        ' Llenar la grilla
        Me.ActualizarGrilla()

        ' Garantizar que no hay filas seleccionadas
        grdEquipos.ClearSelection()

    End Sub

    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Mensaje de salida del Formulario con Mensaje de Confirmación
        If MsgBox("¿Esta seguro que desea Salir del Formulario Equipos?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Información del Sistema") = MsgBoxResult.Yes Then
            ' The form closes only on Yes, and only then is the main menu shown and its menu strip
            ' enabled again.
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.MainMenuStrip.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Friend makes this callable from other forms in the same assembly. Clearing the selection
    ''' fires SelectionChanged, which disables Eliminar and Modificar until a row is picked.
    ''' </summary>
    Friend Sub ActualizarGrilla()
        grdEquipos.Refresh()
        grdEquipos.DataBindings.Clear()
        grdEquipos.ClearSelection()
        grdEquipos.DataSource = oEquipos.MostrarEquipos
        ' The grid shows rows only if the source holds a list named "Equipos".
        grdEquipos.DataMember = "Equipos"
    End Sub
    Private Sub grdEquipos_SelectionChanged(sender As Object, e As System.EventArgs) Handles grdEquipos.SelectionChanged

        ' deshabilitar o habilitar los botones de borrar y modificar
        If grdEquipos.SelectedRows.Count > 0 Then
            ' With MultiSelect off and full-row selection, at most one row is selected, so
            ' SelectedRows(0) is the row acted on.
            btnEliminar.Enabled = True
            btnModificar.Enabled = True
            btnNuevo.Enabled = True
        Else
            btnEliminar.Enabled = False
            btnModificar.Enabled = False
            ' Nuevo stays enabled whether or not a row is selected, since adding needs no current
            ' record.
            btnNuevo.Enabled = True
        End If

    End Sub

    Private Sub btnNuevo_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        ' Crear un nuevo formularioEdicionEquipo y usar vista de alta
        Dim oFormularioEdicion As New ABMEquipos
        ' Alta sets no EquipoAEditar because there is no existing record to load.
        oFormularioEdicion.Operacion = ABMEquipos.TipoOperacion.Alta

        oFormularioEdicion.MdiParent = MenuPrincipal
        oFormularioEdicion.StartPosition = FormStartPosition.CenterScreen
        ' Show is not modal, so this screen does not wait for the edit form to finish.
        oFormularioEdicion.Show()

    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim indice As Integer

        If grdEquipos.SelectedRows.Count > 0 Then
            ' Obtengo el Identificador del registro a borrar
            indice = grdEquipos.SelectedRows(0).Cells(0).Value

            ' Crear un nuevo formularioEdicionEquipo e iniciar la vista Baja (aviso de eliminacion)
            Dim oFormEquipoABM As New ABMEquipos
            oFormEquipoABM.Operacion = ABMEquipos.TipoOperacion.Baja
            ' The record to delete is rebuilt from its Id alone, not from the grid's row values.
            oFormEquipoABM.EquipoAEditar = New CapaNegocio.Equipos(indice)

            oFormEquipoABM.MdiParent = MenuPrincipal
            oFormEquipoABM.StartPosition = FormStartPosition.CenterScreen
            oFormEquipoABM.Show()

        End If

    End Sub

    Private Sub btnModificar_Click(sender As Object, e As EventArgs) Handles btnModificar.Click
        Dim indice As Integer

        If grdEquipos.SelectedRows.Count > 0 Then
            Try
                ' Crear un nuevo formularioEdicionEquipo e iniciar la vista Modificacion
                indice = grdEquipos.SelectedRows(0).Cells(0).Value

                Dim oFormEquipoABM As New ABMEquipos
                oFormEquipoABM.Operacion = ABMEquipos.TipoOperacion.Modificacion
                oFormEquipoABM.EquipoAEditar = New CapaNegocio.Equipos(indice)

                oFormEquipoABM.MdiParent = MenuPrincipal
                oFormEquipoABM.StartPosition = FormStartPosition.CenterScreen
                oFormEquipoABM.Show()

            Catch exc As InvalidCastException
                MsgBox("Error al establecer el identificador del Equipo seleccionado")
            Catch ex As Exception
                MsgBox("Error al intentar modificar el Equipo seleccionado")
            End Try

        End If

    End Sub
    ' Vista Detallada Equipos

    Private Sub btnVer_Click(sender As Object, e As EventArgs)

        If grdEquipos.SelectedRows.Count > 0 Then

            Try
                ' Crear un nuevo formularioEdicionEquipo e iniciar la vista detallada
                Dim indice As Integer = grdEquipos.SelectedRows(0).Cells(0).Value

                Dim oFormEquipoABM As New ABMEquipos
                oFormEquipoABM.Operacion = ABMEquipos.TipoOperacion.Vista
                oFormEquipoABM.EquipoAEditar = New CapaNegocio.Equipos(indice)

                oFormEquipoABM.MdiParent = MenuPrincipal
                oFormEquipoABM.StartPosition = FormStartPosition.CenterScreen
                oFormEquipoABM.Show()

            Catch exc As InvalidCastException
                MsgBox("Error al establecer el identificador del Equipo seleccionado")
            Catch ex As Exception
                MsgBox("Error al intentar ver el Equipo seleccionado")
            End Try

        End If

    End Sub

End Class
