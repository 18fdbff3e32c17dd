' Dollar rate, audit log, permissions, sales orders, sales clients, sold units and the
' intranet pages, through the program's own forms as the menu opens them.

Imports System.Reflection
Imports CapaAccesoDatos.ProveedorDeDatos
Imports Sistema_de_Gestion_Tecnica
Imports Xunit

''' <summary>
''' The same collection attribute shares the started database with the other test classes and keeps
''' these tests from running in parallel with them.
''' </summary>
<Collection("BaseDeDatos")>
Public Class CotizacionSeguridadYVentasTests
    Implements IDisposable
    ''' <summary>
    ''' The fixture is taken only so that it exists first. Queries use Conexion, whose connection
    ''' string the fixture has set.
    ''' </summary>
    Public Sub New(bd As BaseDeDatos)
    End Sub

    ''' <summary>Each test leaves the menu closed, so the next one opens it afresh with the rate in the database.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes each test's class instance. Closing the modeless menu disposes it, so
        ' My.Forms builds a new menu on the next access.
        Formularios.MenuPrincipal.Close()
    End Sub

    Private Shared ReadOnly Property Formularios As Sistema_de_Gestion_Tecnica.My.MyProject.MyForms
        Get
            Return Sistema_de_Gestion_Tecnica.My.MyProject.Forms
        End Get
    End Property

    Private Shared ReadOnly Property Menu As MenuPrincipal
        Get
            ' Each read of Menu shows the menu, so any test can start by clicking a menu item
            ' without a separate setup step.
            Formularios.MenuPrincipal.Show()
            Return Formularios.MenuPrincipal
        End Get
    End Property

    Private Shared Function Filas(ByVal sql As String) As DataRowCollection
        Return Conexion.ExecuteDataset(sql).Tables(0).Rows
    End Function

    Private Shared Function Columna(ByVal grilla As DataGridView, ByVal indice As Integer) As List(Of String)
        ' The grid's new-row placeholder is skipped and values are trimmed, so padded columns
        ' compare equal to plain strings. An empty cell becomes "".
        Return grilla.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(indice).Value).Trim()).ToList()
    End Function

    Private Shared Sub Evento(ByVal control As Control, ByVal metodo As String, ByVal e As EventArgs)
        ' The protected OnXxx method is found by name and exact argument type and invoked, which
        ' raises the event as user input would. A wrong name or type leaves GetMethod with Nothing
        ' and fails the test with a NullReferenceException.
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    <Fact>
    Public Sub CotizacionDelDolarSeGuardaYLaMuestraElMenu()
        Menu.DolarToolStripMenuItem.PerformClick()
        Dim f = Formularios.FormDolar
        f.txtDolar.Value = 21.5D
        Dim d = Dialogos.Responder(Sub() f.btnGuardar.PerformClick())
        Assert.Equal({"La cotizacion del Dolar ha sido actualizada.!!!!"}, d.Textos)
        ' The expected "21,5" and the dd/MM/yyyy date assume a culture that uses a decimal comma,
        ' both on screen and in the stored Moneda row.
        Assert.Equal("21,5", Menu.txtDolar.Text)
        Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), Menu.txtFecha.Text)
        Dim fila = Filas("SELECT Cotizacion, Fecha FROM Moneda WHERE IDMoneda=1")(0)
        Assert.Equal({"21,5", Date.Today.ToString("dd/MM/yyyy")}, {CStr(fila(0)), CStr(fila(1))})
        Assert.True(Menu.MainMenuStrip.Enabled)
    End Sub

    <Fact>
    Public Sub BitacoraFiltraPorUsuarioYFechasYSeLimpia()
        ' Ejecutar throws on error, so a bad setup row fails the test here. The ids in the 960s
        ' and the "i9 " prefix keep these rows apart from other data, and state 3 is what the
        ' clear is checked against below.
        BaseDeDatos.Ejecutar("INSERT INTO Bitacora (IDBitacora, Usuario, Fecha, Observacion, IDEstado) VALUES (960, 'admin', '05/04/2024 09:00', 'i9 a', 3)")
        BaseDeDatos.Ejecutar("INSERT INTO Bitacora (IDBitacora, Usuario, Fecha, Observacion, IDEstado) VALUES (961, 'admin', '20/04/2024 09:00', 'i9 b', 3)")
        BaseDeDatos.Ejecutar("INSERT INTO Bitacora (IDBitacora, Usuario, Fecha, Observacion, IDEstado) VALUES (962, 'i9otro', '06/04/2024 10:00', 'i9 c', 3)")
        Menu.BitacoraToolStripMenuItem.PerformClick()
        Dim f = Formularios.FormBitacora
        Try
            ' Each call re-reads the grid, keeps only this test's rows and sorts them, so the
            ' grid's order does not matter.
            Dim mias = Function() Columna(f.grdBitacora, 3).Where(Function(o) o.StartsWith("i9 ")).OrderBy(Function(o) o).ToArray()
            Assert.Equal({"i9 a", "i9 b", "i9 c"}, mias())
            f.cmbUsuarios.SelectedIndex = f.cmbUsuarios.FindStringExact("admin")
            f.btnFiltrarUsuario.PerformClick()
            Assert.Equal({"i9 a", "i9 b"}, mias())
            Assert.All(Columna(f.grdBitacora, 1), Sub(u) Assert.Equal("admin", u))
            f.TextBox1.Text = "01/04/2024"
            f.TextBox2.Text = "10/04/2024"
            ' The range 01/04 to 10/04 keeps a (05/04) and c (06/04, another user) and drops b
            ' (20/04). The date filter therefore replaces the user filter rather than narrowing
            ' it.
            f.btnFiltarFechas.PerformClick()
            Assert.Equal({"i9 a", "i9 c"}, mias())
            f.TextBox2.Text = "10/04/24x"
            Dim d = Dialogos.Responder(Sub() f.btnFiltarFechas.PerformClick())
            Assert.Equal({"Por Favor verifique que las fechas Desde y Hasta sean fechas validas (dd/mm/aaaa)."}, d.Textos)
            ' Button2 removes every state-3 row and then disables itself.
            f.Button2.PerformClick()
            Assert.Equal(0, CInt(Filas("SELECT COUNT(*) FROM Bitacora WHERE IDEstado = 3")(0)(0)))
            Assert.False(f.Button2.Enabled)
        Finally
            ' The form is closed in Finally with Yes to the confirmation, so a failed assertion
            ' does not leave it open for the next test.
            Dialogos.Responder(Sub() f.Button1.PerformClick(), {DialogResult.Yes})
        End Try
        Assert.True(Menu.Enabled)
    End Sub

    <Fact>
    Public Sub FamiliaSeAsignaAUnUsuarioYSusPermisosSeVen()
        BaseDeDatos.Ejecutar("INSERT INTO Usuarios (IDUsuario, Nombre, Apellido, Usuario, Clave, Estado, Familia) VALUES (960, 'Iris', 'Nueve', 'i9fam', 'x', '1', 'Tecnico')")
        Menu.PatentesToolStripMenuItem.PerformClick()
        Dim f = Formularios.ABMFamilias
        ' RadioButton2 is the assigning mode used here, and RadioButton1 further down is the
        ' viewing mode.
        f.RadioButton2.Checked = True
        f.CmbUsuarios.SelectedIndex = f.CmbUsuarios.FindStringExact("i9fam")
        ' Choosing the user fills txtRol with the family it has now.
        Assert.Equal("Tecnico", f.txtRol.Text)
        f.cmbFamilias.SelectedIndex = f.cmbFamilias.FindStringExact("Ventas")
        Dim d = Dialogos.Responder(Sub() f.btnModificar.PerformClick())
        Assert.Equal({"Las asignacion de la Familia se ha realizado con exito."}, d.Textos)
        Assert.Equal("Ventas", CStr(Filas("SELECT Familia FROM Usuarios WHERE Usuario = 'i9fam'")(0)(0)))
        Assert.True(Menu.Enabled)

        ' Viewing: the tree shows the flags of the family's Patente row (Ventas is the fourth).
        Menu.PatentesToolStripMenuItem.PerformClick()
        f = Formularios.ABMFamilias
        Try
            f.RadioButton1.Checked = True
            f.cmbFamilias.SelectedIndex = f.cmbFamilias.FindStringExact("Ventas")
            ' The expected flags come from the Patente table instead of fixed values, so the test
            ' follows whatever the schema stores. "1" means checked.
            Dim ventas = New CapaNegocio.Patente().MostrarPatentesFamilia().Tables(0).Rows(3)
            ' Tree positions are tied to columns: node 0.1 to RealizarReparaciones, and node 2.3
            ' to SeguridadBitacora.
            Assert.Equal(ventas("RealizarReparaciones").ToString = "1", f.TreeView1.Nodes(0).Nodes(1).Checked)
            Assert.Equal(ventas("SeguridadBitacora").ToString = "1", f.TreeView1.Nodes(2).Nodes(3).Checked)
        Finally
            Dialogos.Responder(Sub() f.BtnVolver.PerformClick(), {DialogResult.Yes})
        End Try
    End Sub

    <Fact>
    Public Sub OrdenesDeVentaMuestranSusLineasYSeBuscanPorNumeroDeParte()
        ' There are two orders. 9601 has one line, with I9-PN and a quantity of 2. 9602 has two
        ' lines, one of them also I9-PN.
        BaseDeDatos.Ejecutar("INSERT INTO AEVentas (NUMERO) VALUES (9601)")
        BaseDeDatos.Ejecutar("INSERT INTO AEVentas (NUMERO) VALUES (9602)")
        BaseDeDatos.Ejecutar("INSERT INTO AEVentas_DESCRIPCION (ID, AE, PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO) VALUES (9601, '9601', 'I9-PN', 'Bateria', 2, '50', '100', '01/02/2024', 'Completa')")
        BaseDeDatos.Ejecutar("INSERT INTO AEVentas_DESCRIPCION (ID, AE, PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO) VALUES (9602, '9602', 'I9-PN', 'Bateria', 1, '50', '50', '05/02/2024', 'Transito')")
        BaseDeDatos.Ejecutar("INSERT INTO AEVentas_DESCRIPCION (ID, AE, PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO) VALUES (9603, '9602', 'I9-PX', 'Cargador', 3, '10', '30', '05/02/2024', 'Incompleta')")
        Menu.AEVentasToolStripMenuItem.PerformClick()
        Dim f = Formularios.FormAEVentas
        Try
            ' 9602 is clicked first and 9601 last, so a single 9601 line in the detail grid shows
            ' that each click replaces the lines instead of adding to them.
            For Each ae In {"9602", "9601"}
                Dim fila = Columna(f.grdAE, 0).IndexOf(ae)
                f.grdAE.ClearSelection()
                f.grdAE.Rows(fila).Cells(0).Selected = True
                ' The cell is selected and then a left single click at (5,5) on column 0 of that
                ' row is raised, because PerformClick does not exist for grid cells.
                Evento(f.grdAE, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(0, fila, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
            Next
            Assert.Equal({"I9-PN"}, Columna(f.grdReparaciones, 0))
            Assert.Equal({"2"}, Columna(f.grdReparaciones, 2))
            f.TabControl1.SelectedTab = f.TpPN
            ' The space makes the part number fail the form's character check.
            f.txtPN.Text = "I9 PN"
            Dim d = Dialogos.Responder(Sub() f.btnBuscar.PerformClick())
            Assert.Equal({"Por Favor verifique que el Numero de Parte ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres"}, d.Textos)
            f.txtPN.Text = "I9-PN"
            f.btnBuscar.PerformClick()
            ' The search returns both orders that hold I9-PN, in the order 9602 then 9601.
            Assert.Equal({"9602", "9601"}, Columna(f.grdAExPN, 0))
        Finally
            Dialogos.Responder(Sub() f.Button2.PerformClick(), {DialogResult.Yes})
        End Try
    End Sub

    <Fact>
    Public Sub ClientesDeVentasSeBuscanYMuestranSuContacto()
        ' The seller and two clients share seller 960, and only client 960 has a contact row.
        BaseDeDatos.Ejecutar("INSERT INTO Vendedor (Codigo, Nombre) VALUES (960, 'I9 Vendedor')")
        BaseDeDatos.Ejecutar("INSERT INTO ClientesBAS (IDCliente, Nombre, Fantasia, Domicilio, Localidad, Telefono, Email, FechaAlta, IDVendedor) VALUES (960, 'I9 Beta SRL', 'I9 Betita', 'Calle 1', 'CABA', '4000', 'b@x', '01/01/2010', 960)")
        BaseDeDatos.Ejecutar("INSERT INTO ClientesBAS (IDCliente, Nombre, Fantasia, Domicilio, Localidad, Telefono, Email, FechaAlta, IDVendedor) VALUES (961, 'I9 Gamma SA', 'I9 Gammix', 'Calle 2', 'Rosario', '4001', 'g@x', '02/02/2011', 960)")
        BaseDeDatos.Ejecutar("INSERT INTO ContactosBAS (IDCliente, Nombre, Email, Observacion, Telefono) VALUES (960, 'Laura Gómez', 'laura@x', 'Compras', '4000-1')")
        Menu.VendedoresToolStripMenuItem.PerformClick()
        Dim f = Formularios.FormConsultaVendedor
        Try
            Assert.Contains("I9 Vendedor", Columna(f.grdReparaciones, 6))
            ' Typing into the text box filters the grid with no button. "I9 Gam" is a partial name
            ' that matches only Gamma.
            f.txtCliente.Text = "I9 Gam"
            Assert.Equal({"I9 Gamma SA"}, Columna(f.grdReparaciones, 1))
            f.TabControl1.SelectedTab = f.TabPage1
            f.txtFantasia.Text = "I9 Beti"
            Assert.Equal({"I9 Beta SRL"}, Columna(f.grdReparaciones, 1))
            f.grdReparaciones.Rows(0).Selected = True
            ' Responder answers with OK any modal window that btnVer opens, so the test does not
            ' block.
            Dialogos.Responder(Sub() f.btnVer.PerformClick())
            Dim c = Formularios.ContactosBAS
            Assert.Equal({"960", "I9 Beta SRL", "Laura Gómez", "laura@x", "4000-1", "Compras"}, {c.txtId.Text, c.txtCliente.Text, c.txtNombre.Text, c.txtEmail.Text, c.txtTelefono.Text, c.txtObservacion.Text})
            ' The contact is shown read-only.
            Assert.True(c.txtNombre.ReadOnly)
        Finally
            Dialogos.Responder(Sub() f.Button2.PerformClick(), {DialogResult.Yes})
        End Try
    End Sub

    <Fact>
    Public Sub EquiposVendidosAbreYSuConsultaVaPorOleDb()
        Menu.EquiposVendidosToolStripMenuItem.PerformClick()
        Dim f = Formularios.FormConsultaEquipoVendido
        Try
            Assert.True(f.Visible)
            Assert.Contains("TODOS", Columna(f.grdEquipos, 1))
            ' The BAS system is reached through OLE DB, which Mono does not implement.
            f.TabControl2.SelectedTab = f.TabPage1
            f.txtSerie.Text = "SN1"
            ' ThrowsAny accepts any exception type. It only fixes that the failing search escapes
            ' the click instead of being handled inside the form.
            Assert.ThrowsAny(Of Exception)(Sub() f.btnBuscar.PerformClick())
        Finally
            Dialogos.Responder(Sub() f.Button2.PerformClick(), {DialogResult.Yes})
        End Try
    End Sub

    <Fact>
    Public Sub PaginasDelDolarLibreYDeLaIntranetAbren()
        Menu.DolarToolStripMenuItem.PerformClick()
        ' Button1 of FormDolar opens FormDolarLibre.
        Formularios.FormDolar.Button1.PerformClick()
        Try
            Assert.True(Formularios.FormDolarLibre.Visible)
            ' Mono has no browser engine here: the page (the designer's address) is not reached.
            Assert.True(Formularios.FormDolarLibre.WebBrowser1.Visible)
            ' FormConsultas is shown directly rather than through a menu item.
            Formularios.FormConsultas.Show()
            Assert.True(Formularios.FormConsultas.Visible)
            Assert.True(Formularios.FormConsultas.WebBrowser1.Visible)
            Formularios.FormDolarLibre.Close()
            Formularios.FormConsultas.Close()
        Finally
            ' Cancel closes FormDolar even when an assertion above failed.
            Formularios.FormDolar.btnCancelar.PerformClick()
        End Try
    End Sub
End Class
