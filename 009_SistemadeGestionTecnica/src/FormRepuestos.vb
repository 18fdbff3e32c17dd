' Lists spare parts in a grid beside a grid of equipment models, and lets the user narrow the
' parts by model or by part number, or show them all. From the selected part it opens ABMRepuestos
' to view, add, update, modify or delete. Both grids are bound through the shared oRepuestos and
' oEquipos objects: a query method returns a data source, and one of the Friend subs rebinds the
' grid to it. The handlers clear oRepuestos.DatasetRepuestos before asking for a new result, then
' repaint rows whose Stock is "0" in pink. Column positions set up at load are read by index
' elsewhere, so their order must not change.
Imports CapaNegocio
Imports System.Text.RegularExpressions
Public Class FormRepuestos
    ''' <summary>
    ''' Shared business object; its mId and NumeroParte are set just before ActualizarGrilla and
    ''' BuscarNumeroParte query through it, and its DatasetRepuestos is emptied before new queries.
    ''' </summary>
    Dim oRepuestos As New Repuestos
    ''' <summary>
    ''' Source for the equipment grid, queried by ActualizarEquipos from the Load handler.
    ''' </summary>
    Dim oEquipos As New Equipos

    ''' <summary>
    ''' Configures both grids, loads the model list, then shows every part with out-of-stock rows
    ''' highlighted and no part selected.
    ''' </summary>
    Private Sub Tareas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When opened on its own, the form attaches itself to the main MDI window.
        If Me.MdiParent Is Nothing Then Me.MdiParent = MenuPrincipal

        With Me.grdEquipos
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            ' With AutoGenerateColumns off, only the columns added below appear, and each
            ' DataPropertyName must match a field name in the bound table.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Read-only and single-select, so SelectedRows(0) is the one chosen model.
            .MultiSelect = False

            ' Indexes 0 to 2 follow the order of Add; grdEquipos_CellClick reads the id from cell
            ' 0 and the model text from cell 1.
            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Visible = False
                .Item(0).Width = 30


                .Add("cEquipo", "Modelo Equipo")
                .Item(1).DataPropertyName = "Modelo"
                .Item(1).Width = 120

                .Add("cDescripcion", "Descripción")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Visible = False
                .Item(2).Width = 300
            End With

        End With

        ' Bind the models first and drop the default selection, so no model looks chosen while all
        ' parts are listed.
        ActualizarEquipos()
        grdEquipos.ClearSelection()


        'Configurando la grilla de datos del clientes

        With Me.grdRepuestos
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' Several rows may be selected, but the handlers act only on SelectedRows(0).
            .MultiSelect = True

            ' Index order matters: 0 is the id passed to New Repuestos, 3 is Stock tested for "0",
            ' 5 and 6 are the prices, and 8 is the Multi value copied into ABMRepuestos.
            With .Columns
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDRepuesto"
                .Item(0).Visible = False
                .Item(0).Width = 30

                .Add("cNumeroparte", "P/N")
                .Item(1).DataPropertyName = "NroParte"
                .Item(1).Width = 140

                .Add("cDescripcion", "Descripcion")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Width = 320

                .Add("cStock", "Stock")
                .Item(3).DataPropertyName = "Stock"
                .Item(3).Visible = False
                .Item(3).Width = 70

                .Add("cCompra", "Compra")
                .Item(4).DataPropertyName = "Compra"
                .Item(4).Visible = False
                .Item(4).Width = 70

                .Add("cCosto", "Precio Costo")
                .Item(5).DataPropertyName = "Costo"
                .Item(5).Width = 105

                .Add("cVenta", "Precio Lista")
                .Item(6).DataPropertyName = "Venta"
                .Item(6).Width = 105

                .Add("cFecha", "Fecha")
                .Item(7).DataPropertyName = "Fecha"
                .Item(7).Width = 90


                .Add("cMulti", "Multi")
                .Item(8).DataPropertyName = "Multi"
                .Item(8).Visible = False
                .Item(8).Width = 20

            End With

        End With
       
        ' With no part selected yet, only Nuevo is usable; grdRepuestos_SelectionChanged toggles
        ' the rest later.
        btnEliminar.Enabled = False
        btnModificar.Enabled = False
        btnActualizar.Enabled = False
        btnVista.Enabled = False
        btnNuevo.Enabled = True

        ' This by-equipment binding is replaced straight away: the dataset is emptied and
        ' MostrarTodos binds the full list, which is what the user sees on opening.
        ActualizarGrilla()
        grdRepuestos.ClearSelection()
        oRepuestos.DatasetRepuestos.Clear()

        MostrarTodos()
        grdRepuestos.ClearSelection()

        ' Rebinding recreates the grid rows with default styles, so the marking is reapplied after
        ' each load; for example, a row with Stock 0 turns LightPink while one with Stock 5 keeps
        ' the default colour.
        Dim cuenta1 As Integer
        cuenta1 = grdRepuestos.RowCount

        Dim I As Integer
        Dim col As Color
        For I = 0 To cuenta1 - 1
            If grdRepuestos.Rows(I).Cells(3).Value = "0" Then
                grdRepuestos.Rows(I).DefaultCellStyle.BackColor = Color.LightPink 'cambiando el color de la fila
            End If
        Next

    End Sub

    Private Sub Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only a Yes answer closes the form; the main window is then shown and its menu strip
        ' enabled so the user can navigate again.
        If MsgBox("¿Esta seguro que desea Salir del Formulario Equipos?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.MainMenuStrip.Enabled = True
        End If

    End Sub

    Private Sub grdEquipos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEquipos.CellClick
        Dim id As Integer

        If grdEquipos.SelectedRows.Count > 0 Then
            If grdEquipos.SelectedRows(0).Cells(1).Value = "TODOS     " Then '"TODOS       "
                oRepuestos.DatasetRepuestos.Clear()
                MostrarTodos()
            Else
                ' CInt raises an exception here if cell 0 cannot be converted, and this handler
                ' has no Try.
                id = CInt(grdEquipos.SelectedRows(0).Cells(0).Value)
                oRepuestos.DatasetRepuestos.Clear() 'borra los datos del dataset
                ' mId is assigned before ActualizarGrilla, which queries through the same
                ' oRepuestos object.
                oRepuestos.mId = id
                ActualizarGrilla()
            End If
        End If

        ' Runs even when no model row is selected, repainting whatever list is currently shown.
        Dim cuenta1 As Integer
        cuenta1 = grdRepuestos.RowCount

        Dim I As Integer
        Dim col As Color
        For I = 0 To cuenta1 - 1
            If grdRepuestos.Rows(I).Cells(3).Value = "0" Then
                grdRepuestos.Rows(I).DefaultCellStyle.BackColor = Color.LightPink 'cambiando el color de la fila
            End If
        Next
    End Sub

  
    ''' <summary>
    ''' Searches by part number when the text passes the pattern; otherwise it warns and empties the
    ''' box, leaving the previous list in the grid.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The anchored pattern accepts one or more letters, digits, hyphens or dots and nothing
        ' else: "AB-12.3" passes, while "AB 12" (space) or an empty box fails.
        Dim expresion As New Regex("^[a-zA-Z0-9\-\.]+$") 'expresión regular para validar código de barra alfanumerico y el punto
        Dim resultados As MatchCollection = expresion.Matches(TextBox1.Text) 'Verifica si hay coincidencias
        ' Anchored at both ends, the pattern yields at most one match, so a count above zero means
        ' the whole text is valid.
        If resultados.Count > 0 Then 'Si se cumple la expresion regular
            ' NumeroParte is set on oRepuestos before BuscarNumeroParte queries through it.
            oRepuestos.NumeroParte = TextBox1.Text
            oRepuestos.DatasetRepuestos.Clear()
            BuscarNumeroParte()
        Else
            MsgBox("Por Favor verifique que el Numero de Parte ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
            TextBox1.Text = ""
        End If


        Dim cuenta1 As Integer
        cuenta1 = grdRepuestos.RowCount

        Dim I As Integer
        Dim col As Color
        For I = 0 To cuenta1 - 1
            If grdRepuestos.Rows(I).Cells(3).Value = "0" Then
                grdRepuestos.Rows(I).DefaultCellStyle.BackColor = Color.LightPink 'cambiando el color de la fila
            End If
        Next
    End Sub

    ''' <summary>
    ''' Opens the selected part in Vista mode in a modal ABMRepuestos centred on this form, with its
    ''' cost, list price and Multi value copied from the grid row.
    ''' </summary>
    Private Sub btnVista_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVista.Click
        If grdRepuestos.SelectedRows.Count > 0 Then
            Try
                ' A non-convertible cell 0 raises InvalidCastException, reported by the first
                ' Catch; any other failure, including while the dialog is open, falls to the
                ' general Catch.
                Dim id As Integer = CInt(grdRepuestos.SelectedRows(0).Cells(0).Value)
                Dim frmNuevo As New ABMRepuestos
                frmNuevo.Operacion = ABMRepuestos.TipoOperacion.Vista
                frmNuevo.RepuestoAEditar = New Repuestos(id)
                frmNuevo.StartPosition = FormStartPosition.CenterParent
                ' Cells 5, 6 and 8 are the Costo, Venta and hidden Multi columns defined at load.
                frmNuevo.txtCosto.Text = grdRepuestos.SelectedRows(0).Cells(5).Value
                frmNuevo.txtPublico.Text = grdRepuestos.SelectedRows(0).Cells(6).Value
                frmNuevo.txtPorcentaje.Value = grdRepuestos.SelectedRows(0).Cells(8).Value
                frmNuevo.ShowDialog(Me)

            Catch ex As InvalidCastException
                MsgBox("Error al establecer el identificador del Repuesto seleccionado")
            Catch ex As Exception
                MsgBox("Error al intentar modificar el Repuesto seleccionado")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter in the search box runs the same validation and search as btnBuscar; other keys pass
    ''' through untouched.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Marking the key handled keeps the Enter character from reaching the text box.
            e.Handled = True 'para tratar el enter como la accion que queremos...
            Dim expresion As New Regex("^[a-zA-Z0-9\-\.]+$") 'expresión regular para validar código de barra alfanumerico y el punto
            Dim resultados As MatchCollection = expresion.Matches(TextBox1.Text) 'Verifica si hay coincidencias
            If resultados.Count > 0 Then 'Si se cumple la expresion regular
                oRepuestos.NumeroParte = TextBox1.Text
                oRepuestos.DatasetRepuestos.Clear() 'borra los datos del dataset
                BuscarNumeroParte()
            Else
                MsgBox("Por Favor verifique que el Numero de Parte ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                TextBox1.Text = ""
            End If

            Dim cuenta1 As Integer
            cuenta1 = grdRepuestos.RowCount

            Dim I As Integer
            Dim col As Color
            For I = 0 To cuenta1 - 1
                If grdRepuestos.Rows(I).Cells(3).Value = "0" Then
                    grdRepuestos.Rows(I).DefaultCellStyle.BackColor = Color.LightPink 'cambiando el color de la fila
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same as btnVista_Click but in Actualizar mode; the dialog is modal, so this handler resumes
    ''' only after it closes.
    ''' </summary>
    Private Sub btnActualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnActualizar.Click
        If grdRepuestos.SelectedRows.Count > 0 Then
            Try
                Dim id As Integer = CInt(grdRepuestos.SelectedRows(0).Cells(0).Value)
                Dim frmNuevo As New ABMRepuestos
                frmNuevo.Operacion = ABMRepuestos.TipoOperacion.Actualizar
                frmNuevo.RepuestoAEditar = New Repuestos(id)
                frmNuevo.StartPosition = FormStartPosition.CenterParent
                frmNuevo.txtCosto.Text = grdRepuestos.SelectedRows(0).Cells(5).Value
                frmNuevo.txtPublico.Text = grdRepuestos.SelectedRows(0).Cells(6).Value
                frmNuevo.txtPorcentaje.Value = grdRepuestos.SelectedRows(0).Cells(8).Value
                frmNuevo.ShowDialog(Me)

            Catch ex As InvalidCastException
                MsgBox("Error al establecer el identificador del Repuesto seleccionado")
            Catch ex As Exception
                MsgBox("Error al intentar actualizar el Repuesto seleccionado")
            End Try
        End If
    End Sub

    Private Sub grdEquipos_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdEquipos.KeyDown
        If grdEquipos.SelectedRows.Count > 0 Then
            Dim id As Integer = CInt(grdEquipos.SelectedRows(0).Cells(0).Value)
            oRepuestos.DatasetRepuestos.Clear() 'borra los datos del dataset
            oRepuestos.mId = id
            ActualizarGrilla()
        End If

        Dim I As Integer
        For I = 0 To grdRepuestos.RowCount - 1
            If grdRepuestos.Rows(I).Cells(3).Value = "0" Then
                grdRepuestos.Rows(I).DefaultCellStyle.BackColor = Color.LightPink 'cambiando el color de la fila
            End If
        Next
    End Sub

    ''' <summary>
    ''' The click handler never reads its event arguments, so passing Nothing is accepted.
    ''' </summary>
    Private Sub grdEquipos_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdEquipos.KeyUp
        ' Same as a click on the row just reached, the TODOS row and the stock colours included.
        grdEquipos_CellClick(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Unbinds the parts grid entirely, leaving it empty.
    ''' </summary>
    Friend Sub LimpiarGrilla()
        Me.grdRepuestos.Refresh()
        Me.grdRepuestos.DataBindings.Clear()
        Me.grdRepuestos.ClearSelection()
        Me.grdRepuestos.DataSource = Nothing
        Me.grdRepuestos.DataMember = Nothing
    End Sub

    ''' <summary>
    ''' Rebinds the parts grid to what VerRepuestoPorEquipo returns, once mId has been set;
    ''' DataSource is set before DataMember, which names the table inside that source.
    ''' </summary>
    Friend Sub ActualizarGrilla()
        Me.grdRepuestos.Refresh()
        Me.grdRepuestos.DataBindings.Clear()
        Me.grdRepuestos.ClearSelection()
        Me.grdRepuestos.DataSource = oRepuestos.VerRepuestoPorEquipo()
        Me.grdRepuestos.DataMember = "Repuestos, PrecioRepuestos, EquRep"
    End Sub

    Friend Sub MostrarTodos()
        Me.grdRepuestos.Refresh()
        Me.grdRepuestos.DataBindings.Clear()
        Me.grdRepuestos.ClearSelection()
        Me.grdRepuestos.DataSource = oRepuestos.TodosRepuestos()
        Me.grdRepuestos.DataMember = "Repuestos, PrecioRepuestos, EquRep"

    End Sub

    ''' <summary>
    ''' Binds the model grid to the Equipos table of the source MostrarEquipos returns.
    ''' </summary>
    Friend Sub ActualizarEquipos()
        Me.grdEquipos.Refresh()
        Me.grdEquipos.DataBindings.Clear()
        Me.grdEquipos.ClearSelection()
        Me.grdEquipos.DataSource = oEquipos.MostrarEquipos()
        Me.grdEquipos.DataMember = "Equipos"
    End Sub

    ''' <summary>
    ''' Same rebinding sequence, using MostrarNumeroParte after the caller has set
    ''' oRepuestos.NumeroParte.
    ''' </summary>
    Friend Sub BuscarNumeroParte()
        Me.grdRepuestos.Refresh()
        Me.grdRepuestos.DataBindings.Clear()
        Me.grdRepuestos.ClearSelection()
        Me.grdRepuestos.DataSource = oRepuestos.MostrarNumeroParte()
        Me.grdRepuestos.DataMember = "Repuestos, PrecioRepuestos, EquRep"

    End Sub

    ''' <summary>
    ''' Clicking a part reapplies the out-of-stock colouring to the current rows.
    ''' </summary>
    Private Sub grdRepuestos_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRepuestos.CellClick
        Dim cuenta3 As Integer
        cuenta3 = grdRepuestos.RowCount

        Dim I As Integer
        Dim col As Color
        For I = 0 To cuenta3 - 1
            If grdRepuestos.Rows(I).Cells(3).Value = "0" Then
                grdRepuestos.Rows(I).DefaultCellStyle.BackColor = Color.LightPink 'cambiando el color de la fila
            End If
        Next
    End Sub

    ''' <summary>
    ''' Double-clicking cell content opens the part in Vista mode like btnVista_Click, but without
    ''' copying the cost, list price or Multi value from the row.
    ''' </summary>
    Private Sub grdRepuestos_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdRepuestos.CellContentDoubleClick

        If grdRepuestos.SelectedRows.Count > 0 Then
            Try
                Dim id As Integer = CInt(grdRepuestos.SelectedRows(0).Cells(0).Value)

                Dim frmNuevo As New ABMRepuestos
                frmNuevo.Operacion = ABMRepuestos.TipoOperacion.Vista
                frmNuevo.RepuestoAEditar = New Repuestos(id)
                frmNuevo.StartPosition = FormStartPosition.CenterParent
                frmNuevo.ShowDialog(Me)

            Catch ex As InvalidCastException
                MsgBox("Error al establecer el identificador del Repuesto seleccionado")
            Catch ex As Exception
                MsgBox("Error al intentar modificar el Repuesto seleccionado")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Keeps the row-dependent buttons in step with the selection; Nuevo stays enabled either way
    ''' because adding a part needs no selection.
    ''' </summary>
    Private Sub grdRepuestos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdRepuestos.SelectionChanged
        If grdRepuestos.SelectedRows.Count > 0 Then
            btnEliminar.Enabled = True
            btnModificar.Enabled = True
            btnActualizar.Enabled = True
            btnVista.Enabled = True
            btnNuevo.Enabled = True

        Else
            btnEliminar.Enabled = False
            btnModificar.Enabled = False
            btnActualizar.Enabled = False
            btnVista.Enabled = False
            btnNuevo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens an empty ABMRepuestos in Alta mode as a non-modal MDI child; no part is passed, so
    ''' nothing from the grid is used.
    ''' </summary>
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Dim frmNuevo As New ABMRepuestos
        frmNuevo.Operacion = ABMRepuestos.TipoOperacion.Alta
        frmNuevo.MdiParent = MenuPrincipal
        frmNuevo.StartPosition = FormStartPosition.CenterScreen
        frmNuevo.Show()
    End Sub

    ''' <summary>
    ''' Opens the selected part in Baja mode as a non-modal MDI child, so this form stays usable
    ''' meanwhile and its grid is not rebound here afterwards.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        If grdRepuestos.SelectedRows.Count > 0 Then
            Try
                Dim id As Integer = CInt(grdRepuestos.SelectedRows(0).Cells(0).Value)
                Dim frmNuevo As New ABMRepuestos
                frmNuevo.Operacion = ABMRepuestos.TipoOperacion.Baja
                frmNuevo.RepuestoAEditar = New Repuestos(id)

                frmNuevo.StartPosition = FormStartPosition.CenterParent
                frmNuevo.txtCosto.Text = grdRepuestos.SelectedRows(0).Cells(5).Value
                frmNuevo.txtPublico.Text = grdRepuestos.SelectedRows(0).Cells(6).Value
                frmNuevo.txtPorcentaje.Value = grdRepuestos.SelectedRows(0).Cells(8).Value
                frmNuevo.MdiParent = MenuPrincipal
                ' This later assignment replaces the CenterParent set above, so the form is
                ' centred on screen.
                frmNuevo.StartPosition = FormStartPosition.CenterScreen
                frmNuevo.Show()

            Catch ex As InvalidCastException
                MsgBox("Error al establecer el identificador del Repuesto seleccionado")
            Catch ex As Exception
                MsgBox("Error al intentar eliminar el Repuesto seleccionado")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same as btnEliminar_Click but in Modificacion mode; the grid keeps its current rows until a
    ''' later query rebinds it.
    ''' </summary>
    Private Sub btnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click

        If grdRepuestos.SelectedRows.Count > 0 Then
            Try
                Dim id As Integer = CInt(grdRepuestos.SelectedRows(0).Cells(0).Value)
                Dim frmNuevo As New ABMRepuestos
                frmNuevo.Operacion = ABMRepuestos.TipoOperacion.Modificacion
                frmNuevo.RepuestoAEditar = New Repuestos(id)
                frmNuevo.StartPosition = FormStartPosition.CenterParent
                frmNuevo.txtCosto.Text = grdRepuestos.SelectedRows(0).Cells(5).Value
                frmNuevo.txtPublico.Text = grdRepuestos.SelectedRows(0).Cells(6).Value
                frmNuevo.txtPorcentaje.Value = grdRepuestos.SelectedRows(0).Cells(8).Value
                frmNuevo.MdiParent = MenuPrincipal
                frmNuevo.StartPosition = FormStartPosition.CenterScreen
                frmNuevo.Show()

            Catch ex As InvalidCastException
                MsgBox("Error al establecer el identificador del Repuesto seleccionado")
            Catch ex As Exception
                MsgBox("Error al intentar modificar el Repuesto seleccionado")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Shows the shared FormConsultas instance, then sets its height to 250 pixels.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        FormConsultas.Show()
        FormConsultas.Height = 250

    End Sub
End Class
