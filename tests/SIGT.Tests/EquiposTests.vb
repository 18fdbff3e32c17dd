' Equipment models (with CN codes), spare parts and frequent tasks, through the program's
' own forms as the menu opens them.

Imports System.IO
Imports System.Reflection
Imports CapaAccesoDatos.ProveedorDeDatos
Imports CapaNegocio
Imports Sistema_de_Gestion_Tecnica
Imports Xunit

''' <summary>
''' The Collection attribute places this class in the "BaseDeDatos" xUnit collection. xUnit runs the
''' classes of one collection one after another, so these form tests never share the database or
''' My.Forms in parallel.
''' </summary>
<Collection("BaseDeDatos")>
Public Class EquiposTests
    Public Sub New(bd As BaseDeDatos)
    End Sub

    ''' <summary>
    ''' My.Forms hands out one default instance per form type. Every use of Formularios.EquiposABM,
    ''' MenuPrincipal, etc. therefore reaches the same window the ABM forms update after saving.
    ''' </summary>
    Private Shared ReadOnly Property Formularios As Sistema_de_Gestion_Tecnica.My.MyProject.MyForms
        Get
            Return Sistema_de_Gestion_Tecnica.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Filas(ByVal sql As String) As DataRowCollection
        ' Only the first table of the dataset is read, so the query is expected to be a single
        ' SELECT.
        Return Conexion.ExecuteDataset(sql).Tables(0).Rows
    End Function

    ''' <summary>Column 'indice' of every row of a grid, as text.</summary>
    Private Shared Function Columna(ByVal grilla As DataGridView, ByVal indice As Integer) As List(Of String)
        ' Convert.ToString turns an empty cell (Nothing) into "", so a blank cell yields "" rather
        ' than failing the Contains checks.
        Return grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(indice).Value)).ToList()
    End Function

    ''' <summary>Shows an ABM form inside the menu, as the list forms do.</summary>
    Private Shared Function Abrir(Of T As Form)(ByVal f As T) As T
        ' MdiParent is set before Show so the form opens inside the menu window. Callers therefore
        ' show MenuPrincipal first.
        f.MdiParent = Formularios.MenuPrincipal
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub EquipoSeDaDeAltaModificaConSusCodigosYSeElimina()
        Formularios.MenuPrincipal.Show()
        ' The list form is opened first so that its grid, grdEquipos, exists to be checked after
        ' each save.
        Abrir(Formularios.EquiposABM)
        Dim f = Abrir(New ABMEquipos With {.Operacion = ABMEquipos.TipoOperacion.Alta})
        f.txtModelo.Text = "I6-CK3"
        f.txtDescripcion.Text = "Colector de datos"
        f.btnGuardar.PerformClick()
        ' Column 1 of grdEquipos holds the model and column 2 the description (see the check after
        ' the edit).
        Assert.Contains("I6-CK3", Columna(Formularios.EquiposABM.grdEquipos, 1))
        ' The id is read back from the table because the alta form does not hand it back. The edit
        ' and delete below all work on this row.
        Dim id = CInt(Filas("SELECT IDEquipo FROM Equipos WHERE Modelo = 'I6-CK3'")(0)(0))

        ' The same model again is a duplicate.
        f = Abrir(New ABMEquipos With {.Operacion = ABMEquipos.TipoOperacion.Alta})
        f.txtModelo.Text = "I6-CK3"
        ' The second argument-less Responder collects the message texts the save shows. The exact
        ' duplicate warning, trailing space included, is the only text expected.
        Dim d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"El Modelo de equipo ingresado ya existe en el sistema. Por favor verifique los datos e intentelo nuevamente "}, d.Textos)
        f.Close()

        ' Edit: a CN code, then Guardar shows once the model differs.
        f = Abrir(New ABMEquipos With {.Operacion = ABMEquipos.TipoOperacion.Modificacion, .EquipoAEditar = New Equipos(id)})
        ' With the model still equal to the saved one, Guardar starts hidden.
        Assert.False(f.btnGuardar.Visible)
        ' OnClick is protected and a TextBox has no PerformClick, so it is invoked by reflection.
        ' This raises the text box's Click event as a real click would, before the code is typed.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.txtCN, {EventArgs.Empty})
        f.txtCN.Text = "CK3-A1"
        d = Dialogos.Responder(Sub() f.btnAgregar.PerformClick())
        ' Agregar saves the CN code at once and reports it. The grid's column 2 then shows the
        ' code.
        Assert.Equal({"El codigo 'CK3-A1' ha sido ingresado correctamente "}, d.Textos)
        Assert.Equal({"CK3-A1"}, Columna(f.grdCN, 2))
        f.txtModelo.Text = "I6-CK3X"
        f.txtDescripcion.Text = "Colector de datos X"
        ' Changing the model is what makes Guardar visible again.
        Assert.True(f.btnGuardar.Visible)
        f.btnGuardar.PerformClick()
        Assert.Contains("Colector de datos X", Columna(Formularios.EquiposABM.grdEquipos, 2))
        ' The database row keeps the same IDEquipo and now holds the new model.
        Assert.Equal("I6-CK3X", CStr(Filas("SELECT Modelo FROM Equipos WHERE IDEquipo = " & id)(0)(0)))
        ' The description alone is saved too, and the unchanged model is no duplicate.
        f = Abrir(New ABMEquipos With {.Operacion = ABMEquipos.TipoOperacion.Modificacion, .EquipoAEditar = New Equipos(id)})
        f.txtDescripcion.Text = "Colector de datos Y"
        d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        ' No text at all: the unchanged model I6-CK3X is not taken for a duplicate of itself, and
        ' no other message appears.
        Assert.Empty(d.Textos)
        Assert.Equal("Colector de datos Y", CStr(Filas("SELECT Descripcion FROM Equipos WHERE IDEquipo = " & id)(0)(0)))

        f = Abrir(New ABMEquipos With {.Operacion = ABMEquipos.TipoOperacion.Baja, .EquipoAEditar = New Equipos(id)})
        ' The delete goes through Guardar in Baja mode. Its messages are answered and ignored.
        Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.DoesNotContain("I6-CK3X", Columna(Formularios.EquiposABM.grdEquipos, 1))
        ' Deleting the model also leaves no rows in EquiposCN for it, so the CK3-A1 code added
        ' above goes with it.
        Assert.Equal(0, CInt(Filas("SELECT COUNT(*) FROM EquiposCN WHERE IDEquipo = " & id)(0)(0)))
    End Sub

    <Fact>
    Public Sub CodigoCNNuevoTrasReiniciarTomaElIdSiguienteAlMayorCodigo()
        ' A model with more codes than there are models, then the counter afresh, as after a restart.
        BaseDeDatos.Ejecutar("INSERT INTO Equipos (IDEquipo, Modelo, Descripcion, IDEstado) VALUES (9601, 'I6-CK3R', 'Colector', 1)")
        ' Codes 9601 and 9602 both belong to model 9601, so the largest code id is above the model
        ' id.
        BaseDeDatos.Ejecutar("INSERT INTO EquiposCN (IDEquipoCN, IDEquipo, Codigo) VALUES (9601, 9601, 'CK3R-A'), (9602, 9601, 'CK3R-B')")
        ' The private shared counter ProximoId is reset to 0 through reflection, leaving CNEquipo
        ' to work out the next id from the table. Here it must land after 9602 without clashing.
        GetType(CNEquipo).GetField("ProximoId", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, 0)
        Formularios.MenuPrincipal.Show()
        Abrir(Formularios.EquiposABM)
        Dim f = Abrir(New ABMEquipos With {.Operacion = ABMEquipos.TipoOperacion.Modificacion, .EquipoAEditar = New Equipos(9601)})
        ' As in the first test, raising Click on txtCN by reflection before typing the code.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.txtCN, {EventArgs.Empty})
        f.txtCN.Text = "CK3R-C"
        Dim d = Dialogos.Responder(Sub() f.btnAgregar.PerformClick())
        Assert.Equal({"El codigo 'CK3R-C' ha sido ingresado correctamente "}, d.Textos)
        ' The grid order is not part of the check, so the codes are sorted before comparing.
        Assert.Equal({"CK3R-A", "CK3R-B", "CK3R-C"}, Columna(f.grdCN, 2).OrderBy(Function(c) c))
        ' Exactly one CK3R-C row exists for model 9601, so the insert went through once with a
        ' fresh id.
        Assert.Equal(1, CInt(Filas("SELECT COUNT(*) FROM EquiposCN WHERE IDEquipo = 9601 AND Codigo = 'CK3R-C'")(0)(0)))
        f.Close()
    End Sub

    <Fact>
    Public Sub RepuestoSeDaDeAltaActualizaModificaYElimina()
        ' Repuestos.Guardar reads C:\FOTOS REPUESTOS_2011\default.jpg for every new part; under
        ' MONO_IOMAP=all that is this folder below the working directory (run.sh puts it there too).
        Directory.CreateDirectory("C:/FOTOS REPUESTOS_2011")
        ' The image is copied only when missing, so repeated runs reuse the one already there.
        If Not File.Exists("C:/FOTOS REPUESTOS_2011/default.jpg") Then
            File.Copy(Path.Combine(BaseDeDatos.RaizDelRepositorio(), "009_SistemadeGestionTecnica", "src", "Resources", "Placeholder.png"), "C:/FOTOS REPUESTOS_2011/default.jpg")
        End If
        Dim modelo As New Equipos With {.Equipo = "I6-CN70", .Descripcion = "Terminal"}
        ' Guardar gives modelo its Id, which the repuesto form's combo then selects.
        modelo.Guardar()
        Formularios.MenuPrincipal.Show()
        Abrir(Formularios.FormRepuestos)
        Dim lista = Formularios.FormRepuestos.grdRepuestos

        ' List price = cost plus the percentage.
        Dim f = Abrir(New ABMRepuestos With {.Operacion = ABMRepuestos.TipoOperacion.Alta})
        ' SelectedValue chooses the model by its id, not by its displayed text.
        f.cmbEquipo.SelectedValue = modelo.Id
        f.txtNumeroParte.Text = "I6-203-001"
        f.txtDescripcion.Text = "Bateria"
        f.txtCosto.Text = "10,50"
        f.txtPorcentaje.Value = 30
        ' The public price is worked out as soon as cost and percentage are set. For example,
        ' 10,50 × 1,30 = 13,65, written with a decimal comma.
        Assert.Equal("13,65", f.txtPublico.Text)
        f.btnGuardar.PerformClick()
        Dim fila = lista.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = "I6-203-001")
        ' Cells 2, 3, 5, 6 and 8 of the saved row are description, "0" stock, cost 10,5, public
        ' price 13,65 and percentage 30.
        Assert.Equal({"Bateria", "0", "10,5", "13,65", "30"}, {2, 3, 5, 6, 8}.Select(Function(i) CStr(fila.Cells(i).Value)))
        Dim id = CInt(fila.Cells(0).Value)
        ' EquRep links the new part to the model chosen in the combo.
        Assert.Equal(modelo.Id, CInt(Filas("SELECT IDEquipo FROM EquRep WHERE IDRepuesto = " & id)(0)(0)))

        ' The same part number again is a duplicate.
        f = Abrir(New ABMRepuestos With {.Operacion = ABMRepuestos.TipoOperacion.Alta})
        f.cmbEquipo.SelectedValue = modelo.Id
        f.txtNumeroParte.Text = "I6-203-001"
        f.txtCosto.Text = "1"
        ' Only the model, part number and a cost are filled in. The duplicate check on the part
        ' number answers before anything else is saved.
        Dim d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"El Numero de Parte ingresado ya existe en el sistema. Por favor verifique los datos e intentelo nuevamente "}, d.Textos)
        f.Close()

        ' Update the price, then edit the part, each opened with the grid's values as FormRepuestos does.
        For Each op In {ABMRepuestos.TipoOperacion.Actualizar, ABMRepuestos.TipoOperacion.Modificacion}
            ' The row is looked up again by id on each pass rather than reused, since the grid is
            ' read afresh after every save.
            fila = lista.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id)
            f = New ABMRepuestos With {.Operacion = op, .RepuestoAEditar = New Repuestos(id)}
            ' Cost, price and percentage are copied from the grid before Abrir shows the form, in
            ' the order FormRepuestos fills them.
            f.txtCosto.Text = fila.Cells(5).Value
            f.txtPublico.Text = fila.Cells(6).Value
            f.txtPorcentaje.Value = fila.Cells(8).Value
            Abrir(f)
            If op = ABMRepuestos.TipoOperacion.Actualizar Then
                ' Actualizar changes the price. A cost of 8 with 25 % gives 8 × 1,25 = 10 as the
                ' public price.
                f.txtCosto.Text = "8"
                f.txtPorcentaje.Value = 25
            Else
                f.txtDescripcion.Text = "Bateria de litio"
            End If
            ' The Modificacion pass changes only the description, so the prices from the
            ' Actualizar pass must survive it.
            f.btnGuardar.PerformClick()
        Next
        fila = lista.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells(0).Value) = id)
        ' The final row combines both passes: the new description, cost 8, price 10 and percentage
        ' 25.
        Assert.Equal({"I6-203-001", "Bateria de litio", "8", "10", "25"}, {1, 2, 5, 6, 8}.Select(Function(i) CStr(fila.Cells(i).Value)))

        f = Abrir(New ABMRepuestos With {.Operacion = ABMRepuestos.TipoOperacion.Baja, .RepuestoAEditar = New Repuestos(id)})
        d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        ' The delete is confirmed by its message, and the part number disappears from the list
        ' grid.
        Assert.Equal({"El repuesto ha sido eliminado del sistema. "}, d.Textos)
        Assert.DoesNotContain("I6-203-001", Columna(lista, 1))
    End Sub

    <Fact>
    Public Sub TareaSeDaDeAltaModificaYElimina()
        Formularios.MenuPrincipal.Show()
        Abrir(Formularios.FormTareas)
        Dim lista = Formularios.FormTareas.grdTareas

        Dim f = Abrir(New ABMTareas With {.Operacion = ABMTareas.TipoOperacion.Alta})
        ' Saving with an empty description shows only the warning.
        Dim d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"Por Favor ingrese la descripción de la Tarea."}, d.Textos)
        f.txtTarea.Text = "Calibrar el lector (I6)"
        f.btnGuardar.PerformClick()
        ' Single requires exactly one row with the text, so the rejected first save added nothing.
        Assert.Single(Columna(lista, 1).Where(Function(t) t = "Calibrar el lector (I6)"))
        ' The new task's id is read from column 0 of its grid row.
        Dim id = CInt(lista.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(1).Value) = "Calibrar el lector (I6)").Cells(0).Value)

        f = New ABMTareas With {.Operacion = ABMTareas.TipoOperacion.Modificacion, .TareaAEditar = New Tareas(id)}
        ' The text is set before Abrir, as the list form fills the edit form before showing it.
        f.txtTarea.Text = "Calibrar el lector láser (I6)"
        Abrir(f).btnGuardar.PerformClick()
        Assert.Contains("Calibrar el lector láser (I6)", Columna(lista, 1))
        ' The edit replaces the old text in the list rather than adding a second row.
        Assert.DoesNotContain("Calibrar el lector (I6)", Columna(lista, 1))

        f = New ABMTareas With {.Operacion = ABMTareas.TipoOperacion.Baja, .TareaAEditar = New Tareas(id)}
        ' Baja also receives the task's text before opening, as the list form gives it.
        f.txtTarea.Text = "Calibrar el lector láser (I6)"
        d = Dialogos.Responder(Sub() Abrir(f).btnGuardar.PerformClick())
        Assert.Equal({"La tarea ha sido eliminada del sistema. "}, d.Textos)
        Assert.DoesNotContain("Calibrar el lector láser (I6)", Columna(lista, 1))
    End Sub
End Class
