' Intake of devices, the repair list with its manual edits, repair or quote, the internal
' note and the NPI, through the program's own forms as the menu opens them.

Imports System.Reflection
Imports CapaAccesoDatos.ProveedorDeDatos
Imports CapaNegocio
Imports Sistema_de_Gestion_Tecnica
Imports Xunit

''' <summary>
''' xUnit runs the tests of one collection one after another and passes that collection's shared
''' fixture to the constructor. Every test here writes to the same database and drives the same
''' default form instances, so they must not overlap.
''' </summary>
<Collection("BaseDeDatos")>
Public Class ReparacionesTests
    Implements IDisposable
    Public Sub New(bd As BaseDeDatos)
        ' Repairs made by Orden carry IDUsuario 1. The part request checked in the quote test
        ' expects "admin" as its Solicito, and that name comes from the global set here.
        VariablesGlobales.IDUsuario = 1
        VariablesGlobales.UsuarioLogueado = "admin"
    End Sub

    ''' <summary>Each test leaves the menu closed, so the next one opens it afresh with the rate in the database.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Formularios.MenuPrincipal.Close()
    End Sub

    ''' <summary>
    ''' These are the program's My.Forms default instances. Each property hands back the form the
    ''' menu opened, as long as it is not disposed, so a test can reach the very form a menu click
    ''' showed.
    ''' </summary>
    Private Shared ReadOnly Property Formularios As Sistema_de_Gestion_Tecnica.My.MyProject.MyForms
        Get
            Return Sistema_de_Gestion_Tecnica.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs a query through the program's own data access and returns the rows of its first table.
    ''' The tests use it to check what a form actually stored.
    ''' </summary>
    Private Shared Function Filas(ByVal sql As String) As DataRowCollection
        Return Conexion.ExecuteDataset(sql).Tables(0).Rows
    End Function

    ''' <summary>
    ''' Reads one cell of every row as text. Convert.ToString gives an empty string for a missing
    ''' value, and Trim drops padding, so comparisons with plain literals hold.
    ''' </summary>
    Private Shared Function Columna(ByVal grilla As DataGridView, ByVal indice As Integer) As List(Of String)
        Return grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(indice).Value).Trim()).ToList()
    End Function

    ''' <summary>Selects the row whose column 'indice' reads 'texto' and returns its index.</summary>
    Private Shared Function Elegir(ByVal grilla As DataGridView, ByVal indice As Integer, ByVal texto As String) As Integer
        ' IndexOf finds the first matching row, or -1 when there is none. The assert then fails
        ' with the text and the grid's name rather than an index error.
        Dim fila = Columna(grilla, indice).IndexOf(texto)
        Assert.True(fila >= 0, texto & " no está en " & grilla.Name)
        ' Clearing first leaves exactly this one row selected, whatever the grid had selected
        ' before.
        grilla.ClearSelection()
        grilla.Rows(fila).Selected = True
        Return fila
    End Function

    ''' <summary>Raises a protected On... event method of a control, as a click or key would.</summary>
    Private Shared Sub Evento(ByVal control As Control, ByVal metodo As String, ByVal e As EventArgs)
        ' GetMethod looks the method up by name and by the exact runtime type of the argument. The
        ' argument must be the type the On... method declares, such as MouseEventArgs for
        ' OnMouseDown. If no method matches, Invoke is called on Nothing and the test fails there.
        control.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>A client with address, contact, phone and discounts, one model with a CN code and an order of devices in the given states.</summary>
    Private Shared Sub Cliente(ByVal id As Integer, ByVal nombre As String)
        ' Every row uses the same id as its key and as the client key, so one number ties the
        ' client to its address, contact, phone, discount, model and CN code. nombre goes into the
        ' SQL between quotes as given, so it must not contain an apostrophe.
        BaseDeDatos.Ejecutar("INSERT INTO Clientes (IDCliente, RazonSocial, IDEstado) VALUES (" & id & ", '" & nombre & "', 1)")
        BaseDeDatos.Ejecutar("INSERT INTO DireccionClientes (IDDireccion, IDCliente, Calle, Nro, Localidad) VALUES (" & id & ", " & id & ", 'Av. Mitre', '100', 'Avellaneda')")
        BaseDeDatos.Ejecutar("INSERT INTO ContactoClientes (IDContacto, IDCliente, Nombre, Apellido, Email, Sector) VALUES (" & id & ", " & id & ", 'Ana', 'Gómez', 'ana@x', 'Depósito')")
        ' With id 710 the phone reads 4444-710, the value the intake test expects in its phone
        ' combo.
        BaseDeDatos.Ejecutar("INSERT INTO TelefonoClientes (IDTelefono, IDCliente, Tipo, Numero) VALUES (" & id & ", " & id & ", 'Fijo', '4444-" & id & "')")
        ' DescMO 10 and DescRep 5 are the labour and part discounts that the quote and repair
        ' tests apply as 0.9 and a 5 % cut.
        BaseDeDatos.Ejecutar("INSERT INTO DescuentoCliente (IDDescuentos, IDCliente, DescMO, DescRep) VALUES (" & id & ", " & id & ", '10', '5')")
        BaseDeDatos.Ejecutar("INSERT INTO Equipos (IDEquipo, Modelo, Descripcion, IDEstado) VALUES (" & id & ", 'I7M" & id & "', 'Terminal', 1)")
        BaseDeDatos.Ejecutar("INSERT INTO EquiposCN (IDEquipoCN, IDEquipo, Codigo) VALUES (" & id & ", " & id & ", 'CN" & id & "')")
    End Sub

    ''' <summary>Spare part I7P'id' of model 'equipo' with its stock and list price in U$S.</summary>
    Private Shared Sub Repuesto(ByVal id As Integer, ByVal equipo As Integer, ByVal stock As Integer, ByVal venta As Integer)
        ' A stock of 0 makes a part one without stock. Venta is the list price that, less the
        ' client's 5 %, ends up as PrecioVenta.
        BaseDeDatos.Ejecutar("INSERT INTO Repuestos (IDRepuesto, NroParte, Descripcion, IDEstado, IDEquipo, Stock) VALUES (" & id & ", 'I7P" & id & "', 'Parte', 1, " & equipo & ", " & stock & ")")
        BaseDeDatos.Ejecutar("INSERT INTO PrecioRepuesto (IDPrecio, IDRepuesto, IDEquipo, Costo, Venta, Fecha, Multi) VALUES (" & id & ", " & id & ", " & equipo & ", '1', '" & venta & "', '01/01/2014', '')")
        ' This links the part to the model, next to the model id already stored on the part and
        ' its price.
        BaseDeDatos.Ejecutar("INSERT INTO EquRep (IDRepuesto, IDEquipo) VALUES (" & id & ", " & equipo & ")")
    End Sub

    ''' <summary>
    ''' The order takes IDOrden and IDCliente from id, so Cliente must have run with the same id
    ''' first. fecha only fills FechaReparacion, while FechaIngreso is fixed. Each state adds one
    ''' repair with IDReparacion id*10+i+1 and serial I7S followed by id and i. Since &amp; binds
    ''' looser than + and *, Orden(720, "7200", "", 5, 5) gives repairs 7201/I7S7200 and
    ''' 7202/I7S7201.
    ''' </summary>
    Private Shared Sub Orden(ByVal id As Integer, ByVal numero As String, ByVal fecha As String, ParamArray estados As Integer())
        BaseDeDatos.Ejecutar("INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado, IDCliente) VALUES (" & id & ", '" & numero & "', '01/03/2024', 'A', " & id & ")")
        For i = 0 To estados.Length - 1
            BaseDeDatos.Ejecutar("INSERT INTO Reparaciones (IDReparacion, IDOrden, Serie, IDEstado, IDEquipo, IDUsuario, Falla, Observaciones, ModeloCN, FechaReparacion) VALUES (" & id * 10 + i + 1 & ", " & id & ", 'I7S" & id & i & "', " & estados(i) & ", " & id & ", 1, 'No enciende', '', 'CN" & id & "', '" & fecha & "')")
        Next
    End Sub

    Private Shared Function Reparaciones() As FormReparaciones
        ' The list is opened through the menu item, as a user would, so the form is the one the
        ' menu sets up. The test then works on that same default instance.
        Formularios.MenuPrincipal.Show()
        Formularios.MenuPrincipal.RealizarReparacionesToolStripMenuItem.PerformClick()
        Return Formularios.FormReparaciones
    End Function

    Private Shared Sub CerrarReparaciones()
        ' The close button raises a question. Yes is given as its answer, so the list closes even
        ' when a test has failed inside its Try.
        Dialogos.Responder(Sub() Formularios.FormReparaciones.Button2.PerformClick(), {DialogResult.Yes})
    End Sub

    <Fact>
    Public Sub IngresoDeDosEquiposGuardaLaOrdenYRechazaUnaSerieMalFormada()
        Cliente(710, "I7 Ingreso SA")
        Formularios.MenuPrincipal.Show()
        Formularios.MenuPrincipal.IngresarEquiposToolStripMenuItem.PerformClick()
        Dim f = Formularios.IngresarEquipos
        ' The order number the form proposes is read before saving. It is the only way to find the
        ' saved order afterwards.
        Dim numero = f.TxtNroOrden.Text
        f.ComboClientes.SelectedIndex = f.ComboClientes.FindStringExact("I7 Ingreso SA")
        For Each combo In {f.ComboSucursal, f.ComboContacto, f.ComboTelefono}
            ' Each combo is pressed with the left button, as a click would. The asserts below
            ' check that this filled in the client's address, contact and phone.
            Evento(combo, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Next
        Assert.Equal("Av. Mitre", f.TxtDireccion.Text)
        Assert.Equal("Gómez", f.TxtApellido.Text)
        Assert.Equal("4444-710", f.ComboTelefono.Text)
        ' The model grid is clicked on column 1 and the CN grid on column 2, each on the row that
        ' Elegir selected.
        Evento(f.grdEquipos, "OnCellContentClick", New DataGridViewCellEventArgs(1, Elegir(f.grdEquipos, 1, "I7M710")))
        Evento(f.grdCN, "OnCellContentClick", New DataGridViewCellEventArgs(2, Elegir(f.grdCN, 2, "CN710")))
        f.TxtSerial.Text = "I7-01"
        ' The hyphen in I7-01 makes the serial non-alphanumeric. Exactly one message is expected,
        ' and no row is added.
        Dim d = Dialogos.Responder(Sub() f.Button1.PerformClick())
        Assert.Equal({"El numero de serie del equipo solo puede contener caracteres alfanumericos y no puede estar vacio"}, d.Textos)
        For Each serie In {"I7ING01", "I7ING02"}
            f.TxtSerial.Text = serie
            f.Button1.PerformClick()
        Next
        ' Two valid serials give two rows waiting to be saved.
        Assert.Equal(2, f.grdEquiposIngresados.Rows.Count)
        f.btnGuardar.PerformClick()
        ' Both forms are closed here so none of this intake stays open for the second intake
        ' below.
        Formularios.FrmOrdenIngreso.Close()
        Formularios.FrmEtiquetaIngreso.Close()
        Dim orden = Filas("SELECT R.Serie, R.IDEstado, O.Estado, O.IDCliente FROM Reparaciones as R, OrdenServicio as O WHERE R.IDOrden=O.IDOrden AND O.Numero='" & numero & "' ORDER BY R.Serie")
        Assert.Equal({"I7ING01", "I7ING02"}, orden.Cast(Of DataRow).Select(Function(r) CStr(r("Serie"))).ToArray())
        ' Every repair is stored as state 5, the state the service form shows as PENDIENTE. The
        ' order keeps state A, trimmed because the column may come back padded, and the chosen
        ' client 710.
        Assert.All(orden.Cast(Of DataRow), Sub(r) Assert.Equal({"5", "A", "710"}, {CStr(r("IDEstado")), CStr(r("Estado")).Trim(), CStr(r("IDCliente"))}))
        ' The main menu must be enabled again once the intake is done.
        Assert.True(Formularios.MenuPrincipal.MainMenuStrip.Enabled)

        ' Another workstation then stores the next order and repair; the next intake here takes ids
        ' above theirs.
        Dim ids = Filas("SELECT O.IDOrden, MAX(R.IDReparacion) FROM Reparaciones as R, OrdenServicio as O WHERE R.IDOrden=O.IDOrden AND O.Numero='" & numero & "' GROUP BY O.IDOrden")(0)
        ' This order takes the next IDOrden and, as its Numero, the number after the one just
        ' saved. Its repair takes the next IDReparacion. The second intake therefore has to move
        ' past rows it did not write itself.
        BaseDeDatos.Ejecutar("INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado, IDCliente) VALUES (" & CInt(ids(0)) + 1 & ", '" & CInt(numero) + 1 & "', '01/03/2024', 'A', 710)")
        BaseDeDatos.Ejecutar("INSERT INTO Reparaciones (IDReparacion, IDOrden, Serie, IDEstado, IDEquipo, IDUsuario, Falla, Observaciones) VALUES (" & CInt(ids(1)) + 1 & ", " & CInt(ids(0)) + 1 & ", 'I7OTRA', 5, 710, 1, '', '')")
        ' Reopening the intake must show no message at all.
        Assert.Empty(Dialogos.Responder(Sub() Formularios.MenuPrincipal.IngresarEquiposToolStripMenuItem.PerformClick()).Textos)
        f = Formularios.IngresarEquipos
        numero = f.TxtNroOrden.Text
        f.ComboClientes.SelectedIndex = f.ComboClientes.FindStringExact("I7 Ingreso SA")
        For Each combo In {f.ComboSucursal, f.ComboContacto, f.ComboTelefono}
            Evento(combo, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Next
        Evento(f.grdEquipos, "OnCellContentClick", New DataGridViewCellEventArgs(1, Elegir(f.grdEquipos, 1, "I7M710")))
        Evento(f.grdCN, "OnCellContentClick", New DataGridViewCellEventArgs(2, Elegir(f.grdCN, 2, "CN710")))
        f.TxtSerial.Text = "I7ING03"
        f.Button1.PerformClick()
        Assert.Empty(Dialogos.Responder(Sub() f.btnGuardar.PerformClick()).Textos)
        Formularios.FrmOrdenIngreso.Close()
        Formularios.FrmEtiquetaIngreso.Close()
        ' The order number read afresh at 126 must hold exactly the new serial, so the new order
        ' and repair did not reuse the ids inserted above.
        Assert.Equal("I7ING03", CStr(Filas("SELECT R.Serie FROM Reparaciones as R, OrdenServicio as O WHERE R.IDOrden=O.IDOrden AND O.Numero='" & numero & "'")(0)(0)))
    End Sub

    <Fact>
    Public Sub ListaBuscaPorSerieOrdenYClienteYUnaReparacionSeModificaAMano()
        Cliente(720, "I7 Lista SA")
        Orden(720, "7200", "", 5, 5)
        Dim f = Reparaciones()
        Try
            Assert.Contains("I7S7200", Columna(f.grdReparaciones, 1))
            ' The hyphen is refused with a single message before any search runs.
            f.txtSerie.Text = "I7-S7200"
            Dim d = Dialogos.Responder(Sub() f.btnBuscar.PerformClick())
            Assert.Equal({"Por Favor verifique que el Numero de Serie ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres"}, d.Textos)
            f.txtSerie.Text = "I7S7201"
            f.btnBuscar.PerformClick()
            ' A serial search leaves only the matching repair; the other one from order 7200 drops
            ' out.
            Assert.Equal({"I7S7201"}, Columna(f.grdReparaciones, 1))
            ' The order search runs from its own tab, so the tab is selected first.
            f.TabControl1.SelectedTab = f.TpOrden
            ' An order number beyond the Integer range is refused with the message.
            f.txtOrden.Text = "99999999999"
            Assert.Single(Dialogos.Responder(Sub() f.Button4.PerformClick()).Textos)
            f.txtOrden.Text = "7200"
            f.Button4.PerformClick()
            ' The two repairs are sorted here because the test does not depend on the grid's
            ' order.
            Assert.Equal({"I7S7200", "I7S7201"}, Columna(f.grdReparaciones, 1).OrderBy(Function(s) s))
            ' Picking the client filters the list and hands its name to the intake form.
            Evento(f.grdClientes, "OnCellContentClick", New DataGridViewCellEventArgs(1, Elegir(f.grdClientes, 1, "I7 Lista SA")))
            ' Both repairs of the client stay in the list after the client filter.
            Assert.Equal(2, f.grdReparaciones.Rows.Count)
            Assert.Equal("I7 Lista SA", IngresarEquipos.cliente)

            ' Modificar: new state and repair date. Opening the PENDIENTE repair keeps its task.
            BaseDeDatos.Ejecutar("UPDATE Reparaciones SET Tarea = 'Cambio de placa' WHERE IDReparacion = 7201")
            ' I7S7200 is repair 7201, the one given the task above, by Orden's numbering
            ' 720*10+0+1.
            Elegir(f.grdReparaciones, 1, "I7S7200")
            f.btnModificar.PerformClick()
            Dim a = Application.OpenForms.OfType(Of ABMReparaciones).Single()
            Assert.Equal("Cambio de placa", a.txtTarea.Text)
            a.ComboBox1.SelectedIndex = a.ComboBox1.FindStringExact("DEPOSITO")
            a.txtEgreso.Text = "02/03/2024"
            Dialogos.Responder(Sub() a.btnGuardar.PerformClick())
            Dim fila = Filas("SELECT IDEstado, FechaReparacion FROM Reparaciones WHERE IDReparacion=7201")(0)
            ' DEPOSITO is stored as state 2, and the new egress date goes into FechaReparacion.
            Assert.Equal(2, CInt(fila(0)))
            Assert.Equal("02/03/2024", CStr(fila(1)))
            Dim i = Columna(f.grdReparaciones, 1).IndexOf("I7S7200")
            ' Column 7 of the list shows the state name. It is expected to update after saving
            ' without reopening the list.
            Assert.Equal("DEPOSITO", CStr(f.grdReparaciones.Rows(i).Cells(7).Value))
        Finally
            CerrarReparaciones()
        End Try
    End Sub

    <Fact>
    Public Sub PresupuestoConTareaYRepuestoSinStockYLuegoAprobado()
        Cliente(730, "I7 Servicio SA")
        ' Part I7P730 has no stock and a list price of 40 U$S. Order 7300 yields repair 7301 with
        ' serial I7S7300 in state 5.
        Repuesto(730, 730, 0, 40)
        Orden(730, "7300", "", 5)
        Dim f = Reparaciones()
        Try
            ' The expected amounts use the dollar rate from the menu's text box, so they follow
            ' whatever rate the database gave the menu when it opened.
            Dim dolar = CDbl(Formularios.MenuPrincipal.txtDolar.Text)
            ' Double-clicking the repair opens the service form for it.
            Evento(f.grdReparaciones, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(f.grdReparaciones, 1, "I7S7300")))
            Dim s = Formularios.FormServicio
            Assert.Equal("PENDIENTE", s.txtEstadoReparacion.Text)
            s.rdPresupuestar.Checked = True
            Evento(s.grdTareas, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(s.grdTareas, 1, "Mano de Obra (1 hora)")))
            Evento(s.grdRepuestos, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(s.grdRepuestos, 1, "I7P730")))
            Dim d = Dialogos.Responder(Sub() s.btnGuardar.PerformClick())
            Assert.Equal({"La reparacion ha sido cargada con exito en el sistema.! "}, d.Textos)

            ' Labour: the hourly rate in U$S at the menu's dollar rate, less the client's 10 %; part: 40 U$S less 5 %.
            Dim tarifa = CDbl(New ManoObra().VerManoObra().Tables(0).Rows(0)(0))
            Dim manoObra = tarifa * dolar * 0.9
            Dim fila = Filas("SELECT IDEstado, FechaReparacion, ManoObra, Repuestos, TotalPesos, TotalDolares FROM Reparaciones WHERE IDReparacion=7301")(0)
            ' Quoting moves the repair to state 8, which the list shows as PRESUPUESTADO.
            ' FechaReparacion takes today's date in dd/MM/yyyy form.
            Assert.Equal(8, CInt(fila(0)))
            Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), CStr(fila(1)))
            ' The last argument compares to 2 decimal places. ManoObra is in pesos and Repuestos
            ' is in U$S. With a rate of 10 and a rate per hour of 5, labour would be 45 pesos,
            ' TotalPesos 45+380=425 and TotalDolares 4.5+38=42.5.
            Assert.Equal(manoObra, CDbl(fila(2)), 2)
            Assert.Equal(38, CDbl(fila(3)), 2)
            Assert.Equal(manoObra + 38 * dolar, CDbl(fila(4)), 2)
            Assert.Equal(manoObra / dolar + 38, CDbl(fila(5)), 2)
            Assert.Equal("38", CStr(Filas("SELECT PrecioVenta FROM RepuestosUtilizados WHERE Serie='I7S7300'")(0)(0)))
            ' The part has stock 0, and a request for it is recorded under the user name set in
            ' the constructor.
            Assert.Equal("admin", CStr(Filas("SELECT Solicito FROM SolicitudRepuestos WHERE NroParte='I7P730'")(0)(0)))
            Dim i = Columna(f.grdReparaciones, 1).IndexOf("I7S7300")
            Assert.Equal("PRESUPUESTADO", CStr(f.grdReparaciones.Rows(i).Cells(7).Value))

            ' Approval changes only the state; the repair stays in the list.
            Evento(f.grdReparaciones, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(f.grdReparaciones, 1, "I7S7300")))
            s = Formularios.FormServicio
            s.rdAprobar.Checked = True
            Dialogos.Responder(Sub() s.btnGuardar.PerformClick())
            ' Approval stores state 1. Amounts are not checked again, only the state and the row's
            ' place in the list.
            Assert.Equal(1, CInt(Filas("SELECT IDEstado FROM Reparaciones WHERE IDReparacion=7301")(0)(0)))
            i = Columna(f.grdReparaciones, 1).IndexOf("I7S7300")
            Assert.True(i >= 0, "la reparación aprobada no está en la lista")
            Assert.Equal("APROBADO", CStr(f.grdReparaciones.Rows(i).Cells(7).Value))
        Finally
            CerrarReparaciones()
        End Try
    End Sub

    <Fact>
    Public Sub ReparacionDirectaConVariosRepuestosGuardaLaSumaDeSusPrecios()
        Cliente(760, "I7 Directa SA")
        ' Three parts of model 760 are set up: 761 without stock at 40, 762 and 763 with stock 3
        ' at 60 and 20. Less 5 %, these give 38+57+19=114 U$S.
        Repuesto(761, 760, 0, 40)
        Repuesto(762, 760, 3, 60)
        Repuesto(763, 760, 3, 20)
        Orden(760, "7600", "", 5)
        Dim f = Reparaciones()
        Try
            Dim dolar = CDbl(Formularios.MenuPrincipal.txtDolar.Text)
            Evento(f.grdReparaciones, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(f.grdReparaciones, 1, "I7S7600")))
            Dim s = Formularios.FormServicio
            s.rdReparacion.Checked = True
            Evento(s.grdTareas, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(s.grdTareas, 1, "Mano de Obra (3 horas)")))
            ' The part without stock and one with stock by Enter, the third by double-click; each less the client's 5 %.
            Elegir(s.grdRepuestos, 1, "I7P761")
            ' Only the part without stock is wrapped in Dialogos.Responder, so only its Enter is
            ' expected to raise a dialog.
            Dialogos.Responder(Sub() Evento(s.grdRepuestos, "OnKeyPress", New KeyPressEventArgs(ChrW(13))))
            Elegir(s.grdRepuestos, 1, "I7P762")
            Evento(s.grdRepuestos, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            Evento(s.grdRepuestos, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(s.grdRepuestos, 1, "I7P763")))
            Dialogos.Responder(Sub() s.btnGuardar.PerformClick())

            ' Three hours of labour: the rate per hour times 3, at the menu's rate, less 10 %.
            Dim manoObra = CDbl(New ManoObra().VerManoObra().Tables(0).Rows(0)(0)) * 3 * dolar * 0.9
            Dim fila = Filas("SELECT IDEstado, ManoObra, Repuestos, TotalPesos, TotalDolares FROM Reparaciones WHERE IDReparacion=7601")(0)
            ' A direct repair stores state 6, which the service form shows as REPARADO when opened
            ' again.
            Assert.Equal(6, CInt(fila(0)))
            Assert.Equal(manoObra, CDbl(fila(1)), 2)
            Assert.Equal(114, CDbl(fila(2)), 2)
            Assert.Equal(manoObra + 114 * dolar, CDbl(fila(3)), 2)
            Assert.Equal(manoObra / dolar + 114, CDbl(fila(4)), 2)
            ' One RepuestosUtilizados row per part picked, three in all.
            Assert.Equal(3, Filas("SELECT PrecioVenta FROM RepuestosUtilizados WHERE Serie='I7S7600'").Count)

            ' Now REPARADO: choosing a new repair and leaving without saving keeps the stored parts;
            ' saving the new one replaces them.
            For Each guardar In {False, True}
                ' Opening a REPARADO repair raises a question. Yes is given as its answer so the
                ' service form opens.
                Dialogos.Responder(Sub() Evento(f.grdReparaciones, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(f.grdReparaciones, 1, "I7S7600"))), {DialogResult.Yes})
                s = Formularios.FormServicio
                Assert.Equal("REPARADO", s.txtEstadoReparacion.Text)
                s.rdReparacion.Checked = True
                If guardar Then
                    Evento(s.grdRepuestos, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, Elegir(s.grdRepuestos, 1, "I7P763")))
                    Dialogos.Responder(Sub() s.btnGuardar.PerformClick())
                Else
                    ' Leaving without saving also asks, and Yes confirms the exit.
                    Dialogos.Responder(Sub() s.Button1.PerformClick(), {DialogResult.Yes})
                End If
                ' Leaving keeps the three stored parts. Saving a repair with only I7P763 replaces
                ' them with that one row.
                Assert.Equal(If(guardar, 1, 3), Filas("SELECT PrecioVenta FROM RepuestosUtilizados WHERE Serie='I7S7600'").Count)
            Next
        Finally
            CerrarReparaciones()
        End Try
    End Sub

    <Fact>
    Public Sub ObservacionInternaSeGuardaYLaReparacionQuedaVista()
        Cliente(740, "I7 Nota SA")
        ' Order 7400 yields repair 7401, serial I7S7400, in state 5.
        Orden(740, "7400", "", 5)
        Dim f = Reparaciones()
        Try
            Elegir(f.grdReparaciones, 1, "I7S7400")
            f.btnVisto.PerformClick()
            Dim n = Application.OpenForms.OfType(Of InformeFrmRep).Single()
            ' The note form shows the order, serial, model, client and state of the selected
            ' repair.
            Assert.Equal({"7400", "I7S7400", "I7M740", "I7 Nota SA", "PENDIENTE"}, {n.txtOrden.Text, n.txtSerie.Text, n.txtEquipo.Text, n.txtCliente.Text, n.txtEstado.Text})
            n.txtVisto.Text = "Falta el tornillo de la tapa"
            Dim d = Dialogos.Responder(Sub() n.btnGuardar.PerformClick())
            Assert.Equal({"La observación interna ha sido ingresada correctamente al sistema. "}, d.Textos)
            Dim fila = Filas("SELECT Visto, IDEstado FROM Reparaciones WHERE IDReparacion=7401")(0)
            Assert.Equal("Falta el tornillo de la tapa", CStr(fila(0)))
            ' Saving the note sets state 11, which the list then shows as VISTO.
            Assert.Equal(11, CInt(fila(1)))
            Dim i = Columna(f.grdReparaciones, 1).IndexOf("I7S7400")
            Assert.Equal("VISTO", CStr(f.grdReparaciones.Rows(i).Cells(7).Value))
        Finally
            CerrarReparaciones()
        End Try
    End Sub

    <Fact>
    Public Sub NPIPorCodigoDeInformeSeAsignaAlEquipoEnDeposito()
        Cliente(750, "I7 Deposito SA")
        ' State 2 puts the repair in DEPOSITO. FechaReparacion 05/03/2024 is the date the accepted
        ' code below carries.
        Orden(750, "7500", "05/03/2024", 2)
        Formularios.MenuPrincipal.Show()
        Formularios.MenuPrincipal.NPIToolStripMenuItem.PerformClick()
        Dim f = Formularios.FormNPI
        ' In this grid the serial is column 3, and column 1 holds the NPI.
        Assert.Contains("I7S7500", Columna(f.grdReparaciones, 3))
        ' The code is checked when Enter is pressed in the text box, so each try raises OnKeyPress
        ' with character 13.
        Dim enter = Sub() Evento(f.txtCodigo, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        ' Too short, or letters where the order number goes.
        For Each codigo In {"7500", "AB50005-03-2024"}
            f.txtCodigo.Text = codigo
            Assert.Equal({"Por Favor verifique que el Código de Informe ingresado sea el correcto."}, Dialogos.Responder(enter).Textos)
        Next
        ' The accepted code carries the order number 7500 and the repair date 05-03-2024 given to
        ' Orden above.
        f.txtCodigo.Text = "0750005-03-2024"
        ' The dialog is answered OK, and 4711 is supplied as the NPI number asked for.
        Dim d = Dialogos.Responder(enter, {DialogResult.OK}, {"4711"})
        Assert.Contains("El número de NPI se asigno correctamente.", d.Textos)
        ' The number goes into NPI, and the repair points to it through IDNPI.
        Assert.Equal("4711", CStr(Filas("SELECT N.NPI FROM NPI as N, Reparaciones as R WHERE R.IDNPI=N.IDNPI AND R.IDReparacion=7501")(0)(0)))
        Dim i = Columna(f.grdReparaciones, 3).IndexOf("I7S7500")
        Assert.Equal("4711", CStr(f.grdReparaciones.Rows(i).Cells(1).Value))
        ' The NPI form closes through a question, answered Yes, so it does not stay open for the
        ' next test.
        Dialogos.Responder(Sub() f.Button8.PerformClick(), {DialogResult.Yes})
    End Sub
End Class
