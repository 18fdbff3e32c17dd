' Clients (register, rename, delete), their addresses, contacts and phones, and their
' discounts, through the program's own forms as the menu opens them.

Imports CapaAccesoDatos.ProveedorDeDatos
Imports CapaNegocio
Imports Sistema_de_Gestion_Tecnica
Imports System.Reflection
Imports Xunit

''' <summary>
''' The collection attribute ties this class to the BaseDeDatos fixture, so its tests use the
''' database that fixture started and xUnit does not run them in parallel with other classes in that
''' collection.
''' </summary>
<Collection("BaseDeDatos")>
Public Class ClientesTests
    ''' <summary>
    ''' The fixture is taken only so xUnit builds it before the first test. Nothing is kept, because
    ''' every query goes through Conexion, whose connection string the fixture has already set.
    ''' </summary>
    Public Sub New(bd As BaseDeDatos)
    End Sub

    ''' <summary>
    ''' My.Forms hands out one default instance per form type and builds a new one after that
    ''' instance is disposed. The tests and the program's own code therefore share the same
    ''' FormClientes and MenuPrincipal.
    ''' </summary>
    Private Shared ReadOnly Property Formularios As Sistema_de_Gestion_Tecnica.My.MyProject.MyForms
        Get
            Return Sistema_de_Gestion_Tecnica.My.MyProject.Forms
        End Get
    End Property

    Private Shared Function Filas(ByVal sql As String) As DataRowCollection
        ' Only the first table is read. Callers take (0)(0) as a single value such as an id or a
        ' COUNT(*), so a query that returns no rows throws there.
        Return Conexion.ExecuteDataset(sql).Tables(0).Rows
    End Function

    ''' <summary>The rows FormClientes lists for a name (name, labour %, parts %).</summary>
    Private Shared Function EnLista(ByVal razonSocial As String) As List(Of String)
        ' Rows are matched on column 1 and returned as "name|MO|REP", one string per grid row. A
        ' client listed twice would give two entries. A new client without discounts reads "Taller
        ' Issue5|0|0".
        Return Formularios.FormClientes.grdClientes.Rows.Cast(Of DataGridViewRow) _
            .Where(Function(r) CStr(r.Cells(1).Value) = razonSocial) _
            .Select(Function(r) Convert.ToString(r.Cells(1).Value & "|" & r.Cells(2).Value & "|" & r.Cells(3).Value)).ToList()
    End Function

    ''' <summary>Opens ABMClientes for an operation inside the menu, as FormClientes does.</summary>
    Private Shared Function Abm(ByVal operacion As ABMClientes.TipoOperacion, Optional ByVal id As Integer = 0) As ABMClientes
        Dim f As New ABMClientes With {.Operacion = operacion}
        ' With the default id of 0, ClienteAEditar stays unset, which is how Alta is opened.
        ' Modificacion and Baja pass the id so that New Clientes(id) loads the stored client.
        If id > 0 Then f.ClienteAEditar = New Clientes(id)
        ' MdiParent is set before Show so the form is an MDI child of the menu. Hijo finds the
        ' child forms this one opens among the menu's MdiChildren.
        f.MdiParent = Formularios.MenuPrincipal
        f.Show()
        Return f
    End Function

    ''' <summary>The last form of a type opened inside the menu (the child forms ABMClientes opens).</summary>
    Private Shared Function Hijo(Of T As Form)() As T
        ' Last() takes the newest child of type T. It throws when none is open, so a button that
        ' failed to open its child fails the test at this point.
        Return Formularios.MenuPrincipal.MdiChildren.OfType(Of T).Last()
    End Function

    <Fact>
    Public Sub ClienteSeDaDeAltaRenombraYEliminaConSusControles()
        ' The menu and FormClientes are shown first so that EnLista reads a live grid after each
        ' save.
        Formularios.MenuPrincipal.Show()
        Formularios.FormClientes.MdiParent = Formularios.MenuPrincipal
        Formularios.FormClientes.Show()

        ' An empty name is refused with the code's own message.
        Dim f = Abm(ABMClientes.TipoOperacion.Alta)
        ' With no answers given, every modal box is closed with OK and its text is returned. The
        ' assertion therefore proves both that a box appeared and what it said.
        Dim d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"Por Favor verifique que el Nombre de la Razon Social ingresada posea solo caracteres Alfanumerico "}, d.Textos)
        f.txtRazonSocial.Text = "Taller Issue5"
        d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"El cliente ha sido dado de alta en el Sistema.!!!"}, d.Textos)
        Assert.Equal({"Taller Issue5|0|0"}, EnLista("Taller Issue5"))
        ' The new id is read from the table, and the Modificacion and Baja steps below need it.
        Dim id = CInt(Filas("SELECT IDCliente FROM Clientes WHERE RazonSocial = 'Taller Issue5'")(0)(0))

        ' The same name again is a duplicate.
        f = Abm(ABMClientes.TipoOperacion.Alta)
        f.txtRazonSocial.Text = "Taller Issue5"
        d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"La Razon Social ingresada ya existe en el sistema. Por favor verifique los datos e intentelo nuevamente "}, d.Textos)
        ' The refused alta form is closed here so it does not stay open among the menu's children.
        f.Close()

        ' Rename: Guardar shows once the name differs.
        f = Abm(ABMClientes.TipoOperacion.Modificacion, id)
        ' While the loaded name is unchanged, Guardar stays hidden.
        Assert.False(f.btnGuardar.Visible)
        f.txtRazonSocial.Text = "Taller Issue5 SRL"
        Assert.True(f.btnGuardar.Visible)
        Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"Taller Issue5 SRL|0|0"}, EnLista("Taller Issue5 SRL"))

        ' Baja is carried out by clicking Guardar on the loaded client. The checks below cover the
        ' list, Clientes and DescuentoCliente, so deleting a client must also remove its discount
        ' row.
        f = Abm(ABMClientes.TipoOperacion.Baja, id)
        d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"El cliente ha sido eliminado del Sistema.!!!"}, d.Textos)
        Assert.Empty(EnLista("Taller Issue5 SRL"))
        Assert.Equal(0, CInt(Filas("SELECT COUNT(*) FROM Clientes WHERE IDCliente = " & id)(0)(0)))
        Assert.Equal(0, CInt(Filas("SELECT COUNT(*) FROM DescuentoCliente WHERE IDCliente = " & id)(0)(0)))
    End Sub

    <Fact>
    Public Sub DireccionesContactosYTelefonosDesdeLaFichaDelCliente()
        ' The client is created through the business class rather than a form. GuardarCliente
        ' fills IdCliente, which is used on the next lines.
        Dim c As New Clientes With {.RazonSocial = "Ficha Issue5"}
        c.GuardarCliente()
        Formularios.MenuPrincipal.Show()
        Dim f = Abm(ABMClientes.TipoOperacion.Modificacion, c.IdCliente)

        f.btnAgregarDireccion.PerformClick()
        ' While DireccionABM is open, the client form is hidden. Saving the address shows the
        ' client form again, as the later assertion checks.
        Assert.False(f.Visible)
        With Hijo(Of DireccionABM)()
            .txtCalle.Text = "Av. Corrientes"
            .txtNumero.Text = "1234"
            .CmbPiso.Text = "3"
            .cmbDpto.Text = "B"
            .txtLocalidad.Text = "CABA"
            .cmbProvincia.Text = "Capital Federal"
            .btnGuardar.PerformClick()
        End With
        Assert.True(f.Visible)
        f.grdDireccion.ClearSelection()
        ' Clearing the selection and then picking row 0 makes Modificar act on that row, whatever
        ' row was selected by default.
        f.grdDireccion.Rows(0).Selected = True
        f.btnModificarDireccion.PerformClick()
        With Hijo(Of DireccionABM)()
            Assert.Equal("Av. Corrientes", .txtCalle.Text)
            .txtNumero.Text = "1500"
            .btnGuardar.PerformClick()
        End With
        ' Grid columns 1 to 6 are read, with Dpto placed before Piso in the grid's own order.
        Assert.Equal({"Av. Corrientes", "1500", "B", "3", "CABA", "Capital Federal"},
                     Enumerable.Range(1, 6).Select(Function(i) CStr(f.grdDireccion.Rows(0).Cells(i).Value)))

        f.btnAgregarContacto.PerformClick()
        With Hijo(Of ContactosABM)()
            .txtNombre.Text = "Laura"
            ' The apostrophe checks that a quote typed into the form is stored and read back
            ' unchanged.
            .txtApellido.Text = "O'Neill"
            .txtSector.Text = "Compras"
            .txtEmail.Text = "laura@taller.com.ar"
            .btnGuardar.PerformClick()
        End With
        Assert.Equal({"Laura", "O'Neill", "Compras", "laura@taller.com.ar"},
                     Enumerable.Range(1, 4).Select(Function(i) CStr(f.grdContactos.Rows(0).Cells(i).Value)))

        ' A phone without a number is refused; then two phones, and one of them deleted.
        f.btnAgregarTelefono.PerformClick()
        Dim t = Hijo(Of TelefonosABM)()
        Dim d = Dialogos.Responder(Sub() t.btnGuardar.PerformClick())
        ' After the refusal TelefonosABM stays open, so the same instance t is filled in and
        ' saved.
        Assert.Equal({"Por Favor ingrese el Numero de teléfono."}, d.Textos)
        t.cmbTipo.Text = "Celular"
        t.txtNumero.Text = "11-5555-1234"
        t.btnGuardar.PerformClick()
        f.btnAgregarTelefono.PerformClick()
        t = Hijo(Of TelefonosABM)()
        t.cmbTipo.Text = "Fijo"
        t.txtNumero.Text = "4444-0000"
        t.btnGuardar.PerformClick()
        Assert.Equal(2, f.grdTelefonos.Rows.Count)
        f.grdTelefonos.ClearSelection()
        ' The phone is chosen by its number in column 2 rather than by row position, so the order
        ' of the grid does not matter.
        f.grdTelefonos.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = "4444-0000").Selected = True
        f.btnEliminarTelefono.PerformClick()
        ' Eliminar opens TelefonosABM again, and the phone is removed only when that form's
        ' Guardar is clicked.
        Hijo(Of TelefonosABM)().btnGuardar.PerformClick()
        Assert.Equal({"Celular|11-5555-1234"}, f.grdTelefonos.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(1).Value & "|" & r.Cells(2).Value)))
        f.Close()
    End Sub

    <Fact>
    Public Sub DescuentosSeGuardanYUnRenombreNoDuplicaLaFila()
        Formularios.MenuPrincipal.Show()
        Formularios.FormClientes.MdiParent = Formularios.MenuPrincipal
        Formularios.FormClientes.Show()
        Dim f = Abm(ABMClientes.TipoOperacion.Alta)
        f.txtRazonSocial.Text = "Descuentos Issue5"
        Dialogos.Responder(Sub() f.btnGuardar.PerformClick())

        Dim lista = Formularios.FormClientes.grdClientes
        ' Selecting the row tells btnDescuentos which client to open ABMDescuentos for.
        lista.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "Descuentos Issue5").Selected = True
        Formularios.FormClientes.btnDescuentos.PerformClick()
        Dim desc = Formularios.ABMDescuentos
        Assert.Equal("Descuentos Issue5", desc.txtCliente.Text)
        desc.txtMO.Value = 10
        ' A negative parts discount is accepted, stored, and listed as -5.
        desc.txtREP.Value = -5
        Dim d = Dialogos.Responder(Sub() desc.btnGuardar.PerformClick())
        Assert.Equal({"Los descuentos del cliente han sido actualizados.!!!"}, d.Textos)
        Assert.Equal({"Descuentos Issue5|10|-5"}, EnLista("Descuentos Issue5"))

        ' A rename keeps the client's one discount row, so the list still shows one line.
        Dim id = CInt(Filas("SELECT IDCliente FROM Clientes WHERE RazonSocial = 'Descuentos Issue5'")(0)(0))
        f = Abm(ABMClientes.TipoOperacion.Modificacion, id)
        f.txtRazonSocial.Text = "Descuentos Issue5 SA"
        Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"Descuentos Issue5 SA|10|-5"}, EnLista("Descuentos Issue5 SA"))

        ' After a restart, the first discount of a client that has none takes an id above every
        ' stored discount id, also where a stored row's id is above its client id.
        Dim n = CInt(Filas("SELECT MAX(IDDescuentos) FROM DescuentoCliente")(0)(0)) + CInt(Filas("SELECT MAX(IDCliente) FROM Clientes")(0)(0)) + 1
        Conexion.ExecuteNonQuery("INSERT INTO Clientes (IDCliente, RazonSocial, IDEstado) VALUES (" & n & ", 'Viejo Issue5', '1')")
        Conexion.ExecuteNonQuery("INSERT INTO DescuentoCliente (IDDescuentos, IDCliente, DescMO, DescRep) VALUES (" & n + 1 & ", " & n & ", '0', '0')")
        Conexion.ExecuteNonQuery("INSERT INTO Clientes (IDCliente, RazonSocial, IDEstado) VALUES (" & n + 1 & ", 'Sin Descuento Issue5', '1')")
        ' Zeroing the cached next-id counters has the same effect as a restart. For Descuentos the
        ' ?. operator skips the reset when the type has no mProximoId field, instead of failing.
        GetType(Clientes).GetField("ProximoId", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, 0)
        GetType(Descuentos).GetField("mProximoId", BindingFlags.NonPublic Or BindingFlags.Static)?.SetValue(Nothing, 0)
        ' The grid is reloaded so the clients inserted through SQL are listed.
        Formularios.FormClientes.ActualizarGrilla()
        lista.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = "Sin Descuento Issue5").Selected = True
        Formularios.FormClientes.btnDescuentos.PerformClick()
        desc = Formularios.ABMDescuentos
        desc.txtMO.Value = 3
        Dialogos.Responder(Sub() desc.btnGuardar.PerformClick())
        ' Exactly one line with 3 for labour and 0 for parts shows that the new discount row was
        ' stored under its own id.
        Assert.Equal({"Sin Descuento Issue5|3|0"}, EnLista("Sin Descuento Issue5"))
    End Sub
End Class
