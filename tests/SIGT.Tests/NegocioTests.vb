' CapaNegocio calls that no screen reaches, run as the program would call them, with
' the rows they leave in the database. (Backup / restore: PruebasDatos.vb, class Respaldo.)

Imports CapaAccesoDatos.ProveedorDeDatos
Imports CapaNegocio
Imports Xunit

<Collection("BaseDeDatos")>
Public Class NegocioTests
    Public Sub New(bd As BaseDeDatos)
    End Sub

    Private Shared Function Filas(ByVal sql As String) As DataRowCollection
        Return Conexion.ExecuteDataset(sql).Tables(0).Rows
    End Function

    <Fact>
    Public Sub BitacoraGuardaUnaEntradaQueMuestraLaBitacora()
        ' Guardar shows no message when it succeeds.
        Dim d = Dialogos.Responder(Sub() Call New Bitacora With {.Usuario = "admin", .Fecha = "15/03/2024", .Observacion = "Ingreso al sistema (i10)"}.Guardar())
        Assert.Empty(d.Textos)
        ' MostrarBitacora returns a table named "Bitacora". Select finds the entry by its unique
        ' observation.
        Dim fila = New Bitacora().MostrarBitacora().Tables("Bitacora").Select("Observacion = 'Ingreso al sistema (i10)'").Single()
        Assert.Equal("admin", fila("Usuario"))
        Assert.Equal("15/03/2024", fila("Fecha"))
    End Sub

    <Fact>
    Public Sub BitacoraFiltraPorFechaComoFechaYPorUsuarioPorSuNombre()
        ' User 1001 has the login bea10, which is how the usuario filter below finds bea10's
        ' entries.
        BaseDeDatos.Ejecutar("INSERT INTO Usuarios (IDUsuario, Nombre, Apellido, Email, Usuario, Clave) VALUES (1001, 'Bea', 'Sol', '', 'bea10', 'x')")
        For Each e In {({"bea10", "05/03/2023", "f10a"}), ({"bea10", "01/02/2024", "f10b"}), ({"luis10", "10/02/2024", "f10c"})}
            Call New Bitacora With {.Usuario = e(0), .Fecha = e(1), .Observacion = e(2)}.Guardar()
        Next
        Dim b As New Bitacora()
        ' 05/03/2023 lies between the two dates as text, not as a date; both ends are included.
        Assert.Equal({"f10b", "f10c"}, Observaciones(b.ConsultaEntreFechas(#2/1/2024#, #2/10/2024#)))
        ' Filtering by IDUsuario 1001 returns both bea10 entries of either year, and not luis10's.
        Assert.Equal({"f10a", "f10b"}, Observaciones(b.ConsultaFiltroUsuario(1001)))
    End Sub

    Private Shared Function Observaciones(ByVal t As DataTable) As String()
        ' Only the f10 entries are kept, which leaves out other tests' rows. They are sorted for a
        ' stable comparison.
        Return t.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Observacion"))).Where(Function(o) o.StartsWith("f10")).OrderBy(Function(o) o).ToArray()
    End Function

    <Fact>
    Public Sub ManoObraGuardaLaTarifaQueLeeFormServicio()
        ' The rate b = 32.5 is stored as text.
        Dim d = Dialogos.Responder(Sub() Call New ManoObra With {.b = 32.5}.InsertarManoObra())
        Assert.Empty(d.Textos)
        Dim fila = New ManoObra().VerManoObra().Tables(0).Rows(0)
        ' The decimal comma in "32,5" matches the culture the program writes numbers in. The date
        ' is today's, as dd/MM/yyyy.
        Assert.Equal("32,5", fila("Dolares"))
        Assert.Equal(Format(Date.Today, "dd/MM/yyyy"), fila("Fecha"))
    End Sub

    <Fact>
    Public Sub DigitoVerificadorDetectaUnaFilaDeUsuariosAlterada()
        ' The row is inserted with DVH 7, adding 7 to the table's sum.
        BaseDeDatos.Ejecutar("INSERT INTO Usuarios (IDUsuario, Usuario, Clave, DVH) VALUES (1002, 'dv10', 'x', 7)")
        Dim dv As New DigitoVerificador.DV
        ' nCalcularUsuario shows the sum of DVH over Usuarios; the message is compared with the
        ' same sum from SQL.
        Dim d = Dialogos.Responder(Sub() dv.nCalcularUsuario())
        Dim suma = CInt(Filas("SELECT SUM(DVH) FROM Usuarios")(0)(0))
        Assert.Equal({" Suma DVH de la tabla Usuarios= " & suma}, d.Textos)
        ' nGuardarUsuario stores that sum as SDVH for Usuarios, and nCompararUsuario then finds
        ' them equal.
        dv.nGuardarUsuario()
        Assert.Equal(suma, CInt(Filas("SELECT SDVH FROM DigitosVerificadores WHERE Tablas='Usuarios'")(0)(0)))
        Assert.True(dv.nCompararUsuario())

        ' DVH goes from 7 to 8, so the recalculated sum is one more than the stored SDVH and the
        ' comparison fails.
        BaseDeDatos.Ejecutar("UPDATE Usuarios SET DVH = 8 WHERE IDUsuario = 1002")
        Dialogos.Responder(Sub() dv.nCalcularUsuario())
        Assert.False(dv.nCompararUsuario())
    End Sub

    <Fact>
    Public Sub UsuarioConTelefonoSeGuardaCargaListaYBorra()
        ' The apostrophe in D'Elia travels through the save and back.
        Dim nuevo As New Usuarios With {.Nombre = "Carla", .Apellido = "D'Elia", .Email = "c@x", .Usuario = "carla10", .Clave = "k",
                                        .Calle = "Mitre", .Nro = "10", .Dpto = "", .Piso = "", .Localidad = "Rosario", .Provincia = "Santa Fe"}
        nuevo.AgregarTelefono(New Telefono With {.Tipo = "Celular", .Nro = "341-555"})
        Dim d = Dialogos.Responder(Sub() nuevo.Guardar())
        Dim id = nuevo.Id

        Dim u As Usuarios = Nothing
        ' The texts of every call are gathered in d, so the Empty check below covers all five
        ' calls.
        d.Textos.AddRange(Dialogos.Responder(Sub() u = New Usuarios(id)).Textos)
        Assert.Equal({"Carla", "D'Elia", "carla10", "k", "Rosario"}, {u.Nombre, u.Apellido, u.Usuario, u.Clave, u.Localidad})
        Assert.Equal("341-555", u.Telefonos.Single().Nro)
        Dim lista As List(Of Usuarios) = Nothing
        d.Textos.AddRange(Dialogos.Responder(Sub() lista = New Usuarios().Listar()).Textos)
        Assert.Equal("Rosario", lista.Single(Function(x) x.Usuario = "carla10").Localidad)
        ' Saved active: in the program's user lists (Bitacora, Reparaciones, Patentes y Roles).
        Assert.Contains("carla10", New Usuarios().MostrarUsuarios().Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Usuario"))))
        Assert.Contains("carla10", New Usuarios().TraerFamiliasdeUsuario().Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Usuario"))))

        d.Textos.AddRange(Dialogos.Responder(Sub() u.Eliminar()).Textos)
        Assert.Empty(d.Textos)
        For Each tabla In {"Usuarios", "DireccionUsuarios", "TelefonoUsuarios"}
            ' Eliminar removes the user together with its address and phone rows.
            Assert.Equal(0, Filas("SELECT * FROM " & tabla & " WHERE IDUsuario = " & id).Count)
        Next
    End Sub

    <Fact>
    Public Sub RepuestoCargadoDeUnaFilaSeModificaEnSuFila()
        BaseDeDatos.Ejecutar("INSERT INTO Repuestos (IDRepuesto, NroParte, Descripcion, IDEstado, IDEquipo, Stock) VALUES (1010, 'P1010', 'Bateria', 1, 1, 2)")
        BaseDeDatos.Ejecutar("INSERT INTO PrecioRepuesto (IDPrecio, IDRepuesto, IDEquipo, Costo, Venta, Fecha, Multi) VALUES (1010, 1010, 1, '1', '40', '01/01/2014', '')")
        Dim fila = New Repuestos().TodosRepuestos().Tables(0).Select("IDRepuesto = 1010").Single()
        Dim r As New Repuestos(fila) With {.Descripcion = "Bateria de litio", .PrecioVenta = "45"}
        r.Guardar()
        Assert.Equal("Bateria de litio", CStr(Filas("SELECT Descripcion FROM Repuestos WHERE IDRepuesto = 1010")(0)(0)))
        Dim precio = Filas("SELECT IDRepuesto, Venta FROM PrecioRepuesto WHERE IDPrecio = 1010")(0)
        ' The price row 1010 still points to part 1010 and holds the new sale price 45.
        Assert.Equal({"1010", "45"}, {CStr(precio(0)), CStr(precio(1))})
    End Sub

    <Fact>
    Public Sub MercaderiaNumeraTrasElMayorIngreso()
        BaseDeDatos.Ejecutar("INSERT INTO IngresoMercaderia (ID) VALUES (41)")
        ' With 41 as the largest ID, the next one is 41 + 1 = 42.
        Assert.Equal(42, Mercaderia.ObtenerProximoId())
    End Sub

    <Fact>
    Public Sub ValidarAEBuscaElNumeroEnAE_Descripcion()
        BaseDeDatos.Ejecutar("INSERT INTO AE_Descripcion (AE) VALUES ('4711')")
        ' ValidarAE is true only for a number present in AE_Descripcion: 4711 is found, 4712 is
        ' not.
        Assert.True(New AE With {.NumAE = "4711"}.ValidarAE())
        Assert.False(New AE With {.NumAE = "4712"}.ValidarAE())
    End Sub
End Class
