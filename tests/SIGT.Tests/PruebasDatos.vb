' The SQL Server stand-in exercised through the program's own data classes (CapaAccesoDatos,
' CapaNegocio) and, where a form sends the SQL itself, the form's SQL text.

Imports System.Data.SqlClient
Imports CapaAccesoDatos
Imports CapaAccesoDatos.ProveedorDeDatos
Imports Xunit

''' <summary>
''' Like the others here, this class belongs to the "BaseDeDatos" collection, whose classes run one
''' after another.
''' </summary>
<Collection("BaseDeDatos")>
Public Class Lecturas
    Public Sub New(bd As BaseDeDatos)
    End Sub

    <Fact>
    Public Sub FillConParametroTraeLasFilasConSusTipos()
        BaseDeDatos.Ejecutar("INSERT INTO Usuarios (IDUsuario, Nombre, Apellido, Email, Usuario, Clave) VALUES (901, 'Ana', 'Paz', 'ana@x', 'anap', 'x')")
        ' SqlDataAdapter.Fill with @Usuario.
        Dim u As New CapaNegocio.Usuarios With {.Usuario = "anap"}
        ' CargarNombreApellido fills the dataset through the @Usuario parameter and also copies
        ' the name into u, as Apellido shows.
        Dim filas = u.CargarNombreApellido().Tables(0).Rows
        Assert.Equal(1, filas.Count)
        ' Assert.Equal compares boxed values with Equals, so IDUsuario must come back as an
        ' Integer 901; a Long would not match.
        Assert.Equal(901, filas(0)("IDUsuario"))
        Assert.Equal("Paz", u.Apellido)
    End Sub

    <Fact>
    Public Sub MaximoDeCastAIntegerVuelveComoEntero()
        BaseDeDatos.Ejecutar("INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado) VALUES (901, '999998', '01/02/2024', 'R')")
        ' As text, '999998' sorts after '1000000'. Only the integer cast makes 1000000 the
        ' maximum.
        BaseDeDatos.Ejecutar("INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado) VALUES (902, '1000000', '01/02/2024', 'R')")
        Dim ds = Conexion.ExecuteDataset(ABMOrdenes.StringNumeroOrdenes)
        Assert.IsType(Of Integer)(ds.Tables(0).Rows(0)("NumeroOrden"))
        ' 1000000 + 1 = 1000001, returned typed as Integer.
        Assert.Equal(1000001, CInt(ds.Tables(0).Rows(0)("NumeroOrden")))
        Assert.Equal("1000000", Conexion.ExecuteDataset(ABMOrdenes.StringMostrarOrdenes).Tables(0).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub TextoSeComparaSinMayusculasNiBlancosFinales()
        BaseDeDatos.Ejecutar("INSERT INTO Equipos (IDEquipo, Modelo, Descripcion, IDEstado) VALUES (901, 'Lector QR     ', 'x', '1' )")
        ' Case and trailing blanks are ignored: 'Lector QR     ' matches "LECTOR qr", while
        ' "Lector" is no match since only the full text counts.
        Assert.True(Integridad.ComprobarEquipo("LECTOR qr"))
        Assert.False(Integridad.ComprobarEquipo("Lector"))
    End Sub
End Class

<Collection("BaseDeDatos")>
Public Class Escrituras
    Public Sub New(bd As BaseDeDatos)
    End Sub

    <Fact>
    Public Sub ExecuteNonQueryDevuelveLasFilasAfectadas()
        ' The quote runs straight into WHERE with no space, and the statement still parses. It
        ' affects the one existing row, and none for id 999.
        Assert.Equal(1, Conexion.ExecuteNonQuery("UPDATE ManoObra SET Dolares='25', Fecha='02/03/2024'WHERE IDManoObra= 1"))
        Assert.Equal(0, Conexion.ExecuteNonQuery("UPDATE ManoObra SET Dolares='25', Fecha='02/03/2024'WHERE IDManoObra= 999"))
    End Sub

    <Fact>
    Public Sub CotizacionSeGuardaYSeLee()
        Dim m As New CapaNegocio.Moneda With {.Cotizacion = "1234,50", .Fecha = "02/03/2024"}
        m.InsertarCotizacion()
        ' The table name comes from ABMReparaciones.StringMoneda, the name the program itself
        ' reads.
        Dim fila = New CapaNegocio.Moneda().CotizacionDolar().Tables(ABMReparaciones.StringMoneda).Rows(0)
        Assert.Equal("1234,50", fila("Cotizacion"))
        Assert.Equal("02/03/2024", fila("Fecha"))
    End Sub

    <Fact>
    Public Sub InsertSinIdentidadNumeraLaFila()
        ' The id before the insert is kept so the new row's id can be checked as one more.
        Dim anterior = ABMNPI.ObtenerId("NPI")
        ' The INSERT of FormNPI: the NPI goes unquoted into an nvarchar column.
        Assert.Equal(1, Conexion.ExecuteNonQuery(" INSERT INTO NPI (Fecha,NPI) VALUES ('01/02/2024',4711)"))
        Dim id = ABMNPI.ObtenerId("NPI")
        Assert.Equal(anterior + 1, id)
        Assert.Equal("4711", Conexion.ExecuteDataset("SELECT NPI FROM NPI WHERE IDNPI=" & id).Tables(0).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub ImagenSeGuardaYSeLeeComoBytes()
        BaseDeDatos.Ejecutar("INSERT INTO Equipos (IDEquipo, Modelo, Descripcion, IDEstado) VALUES (902, 'Con foto', 'x', '1' )")
        ' 10 000 bytes (indexes 0 to 9999) from a seeded Random, so every run writes the same
        ' image.
        Dim foto(9999) As Byte
        Dim azar As New Random(7)
        azar.NextBytes(foto)
        ' The SQL of the program's ABMEquipos form (the id comes from a text box).
        Using con As New SqlConnection(Conexion.StrConnection)
            con.Open()
            Dim cmd As New SqlCommand("UPDATE Equipos SET BLOBData=@BLOBData WHERE IDEquipo=@IDEquipo", con)
            cmd.Parameters.Add("@BLOBData", SqlDbType.Image).Value = foto
            ' The id is passed as the string "902", as a text box gives it.
            cmd.Parameters.AddWithValue("@IDEquipo", "902")
            Assert.Equal(1, cmd.ExecuteNonQuery())
            Dim leer As New SqlCommand("SELECT IDEquipo, BLOBData FROM Equipos WHERE IDEquipo=@IDEquipo ORDER BY IDEquipo", con)
            leer.Parameters.AddWithValue("@IDEquipo", "902")
            Using lector = leer.ExecuteReader()
                Assert.True(lector.Read())
                ' The bytes read back must equal those written, one by one.
                Assert.Equal(foto, CType(lector("BLOBData"), Byte()))
            End Using
        End Using
    End Sub
End Class

<Collection("BaseDeDatos")>
Public Class Errores
    Public Sub New(bd As BaseDeDatos)
    End Sub

    <Fact>
    Public Sub ErrorDelServidorLlegaComoSqlException()
        Using con As New SqlConnection(Conexion.StrConnection)
            con.Open()
            Dim lote As New SqlCommand("SELECT Nada FROM TablaQueNoEsta", con)
            ' A plain batch and a parameterized command, which SqlClient sends as an RPC, both
            ' surface the server error as SqlException naming the table.
            Assert.Contains("TablaQueNoEsta", Assert.Throws(Of SqlException)(Function() lote.ExecuteScalar()).Message)
            Dim rpc As New SqlCommand("UPDATE TablaQueNoEsta SET Nada=@x", con)
            rpc.Parameters.AddWithValue("@x", 1)
            Assert.Contains("TablaQueNoEsta", Assert.Throws(Of SqlException)(Function() rpc.ExecuteNonQuery()).Message)
            ' The connection still serves after the errors.
            Assert.Equal(1, CInt(New SqlCommand("SELECT COUNT(*) FROM Moneda WHERE IDMoneda=1", con).ExecuteScalar()))
        End Using
    End Sub
End Class

<Collection("BaseDeDatos")>
Public Class Respaldo
    ''' <summary>
    ''' The fixture is kept for its Carpeta, where the backup file goes.
    ''' </summary>
    Private ReadOnly bd As BaseDeDatos

    Public Sub New(bd As BaseDeDatos)
        Me.bd = bd
    End Sub

    <Fact>
    Public Sub RestoreDevuelveLosDatosDelBackup()
        ' BackupRestore sends the path as nvarchar(50): it must stay short.
        Dim respaldo As New CapaNegocio.Backup With {.StringRutaBackup = IO.Path.Combine(bd.Carpeta, "r.bak")}
        ' One row is updated to 100,00 before the backup is taken.
        Assert.Equal(1, BaseDeDatos.Ejecutar("UPDATE Moneda SET Cotizacion='100,00' WHERE IDMoneda=1"))
        Assert.True(respaldo.HacerBackupBase())
        Assert.True(IO.File.Exists(respaldo.StringRutaBackup))
        ' The row changes to 200,00 after the backup; the restore must bring back 100,00.
        Assert.Equal(1, BaseDeDatos.Ejecutar("UPDATE Moneda SET Cotizacion='200,00' WHERE IDMoneda=1"))
        respaldo.StringRutaRestore = respaldo.StringRutaBackup
        ' The restore reads the same file the backup wrote.
        Assert.True(respaldo.HacerRestoreBase())
        Assert.Equal("100,00", Conexion.ExecuteDataset(ABMReparaciones.StringCotizacionDolar).Tables(0).Rows(0)("Cotizacion"))
    End Sub
End Class
