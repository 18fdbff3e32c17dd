' The reports opened by the program's own forms, through the Crystal Reports stand-in
' (stubs/CrystalDecisions) and the .rpt files that ship with the program.

Imports System.Reflection
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms
Imports Sistema_de_Gestion_Tecnica
Imports Xunit

<Collection("BaseDeDatos")>
Public Class InformesTests
    Public Sub New(bd As BaseDeDatos)
    End Sub

    ''' <summary>An order 'numero' of client 'id' (contact Gómez, phone 4444) with one device per IDEstado.</summary>
    Private Shared Sub Orden(id As Integer, numero As String, ParamArray estados As Integer())
        ' The doubled quote in O''Brien is SQL's escape for one apostrophe, so the stored name is
        ' "Taller O'Brien 801" and so on.
        BaseDeDatos.Ejecutar("INSERT INTO Clientes (IDCliente, RazonSocial, IDEstado) VALUES (" & id & ", 'Taller O''Brien " & id & "', 1)")
        BaseDeDatos.Ejecutar("INSERT INTO ContactoClientes (IDContacto, IDCliente, Nombre, Apellido) VALUES (" & id & ", " & id & ", 'Ana', 'Gómez')")
        BaseDeDatos.Ejecutar("INSERT INTO TelefonoClientes (IDTelefono, IDCliente, Tipo, Numero) VALUES (" & id & ", " & id & ", 'Fijo', '4444')")
        BaseDeDatos.Ejecutar("INSERT INTO Equipos (IDEquipo, Modelo, IDEstado) VALUES (" & id & ", 'CN51', 1)")
        BaseDeDatos.Ejecutar("INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado, IDCliente) VALUES (" & id & ", '" & numero & "', '01/03/2024', 'A', " & id & ")")
        ' Each value in estados becomes one device row. For id 801 with 8, 8, 5, the repairs are
        ' 8010, 8011 and 8012, with series S801-0, S801-1 and S801-2, each worth 1 dollar.
        For i = 0 To estados.Length - 1
            BaseDeDatos.Ejecutar("INSERT INTO Reparaciones (IDReparacion, IDOrden, Serie, IDEstado, IDEquipo, IDUsuario, Falla, TotalPesos, TotalDolares, Dolar) VALUES (" & id * 10 + i & ", " & id & ", 'S" & id & "-" & i & "', " & estados(i) & ", " & id & ", 1, 'Falla " & i & "', '1000,50', '1', '1000,50')")
        Next
    End Sub

    ''' <summary>The report a viewer form shows (its only control is the viewer).</summary>
    Private Shared Function Informe(f As Form) As ReportDocument
        ' The first control is cast to the viewer; any other first control would throw
        ' InvalidCastException.
        Return CType(CType(f.Controls(0), CrystalReportViewer).ReportSource, ReportDocument)
    End Function

    <Fact>
    Public Sub PresupuestoMuestraLosEquiposPresupuestadosOAvisa()
        ' Order 8801 has two devices with IDEstado 8 and one with 5. Order 8802 has only a 5.
        Orden(801, "8801", 8, 8, 5)
        Orden(802, "8802", 5)
        VariablesGlobales.Tecnico = "Pérez"
        Dim f As New InformePresupuestos With {.orden = "8801", .Contacto = "Gómez", .Telefono = "4444", .Completa = True, .TotalDolares = True}
        f.Show()
        Dim texto = String.Join(vbLf, Informe(f).Lineas())
        ' Only the two devices with IDEstado 8 are reported: two rows, and a dollar total of 1 + 1
        ' = 2,00.
        Assert.Equal(2, Informe(f).Rows.Count)
        f.Close()
        Assert.Contains("S801-1", texto)
        Assert.Contains("Pérez", texto)
        Assert.Matches("Total U\$S: +2,00", texto)
        Assert.DoesNotContain("Total $:", texto)
        ' An order with no quoted device gets the code's own warning.
        Dim d = Dialogos.Responder(Sub() Call New InformePresupuestos With {.orden = "8802", .Contacto = "Gómez", .Telefono = "4444", .Completa = True}.Show())
        ' The default instance is closed before the assertion, so a failing check does not leave
        ' it open for the tests that share My.Forms.
        Sistema_de_Gestion_Tecnica.My.MyProject.Forms.FormImpresionPresupuestos.Close()
        Assert.Contains("La Orden seleccionada no posee equipos presupuestados.", d.Textos)
    End Sub

    <Fact>
    Public Sub InformeDeServicioMarcaYMuestraLosEquiposEnDeposito()
        ' Order 8803 has two devices with IDEstado 2 (S803-0, S803-1) and one with 5.
        Orden(803, "8803", 2, 2, 5)
        ' Another order's device already flagged for its own report keeps its flag.
        Orden(806, "8806", 2)
        ' The device of order 806 is flagged before either report runs, so its flag must still
        ' read 1 at the end.
        BaseDeDatos.Ejecutar("UPDATE Reparaciones SET DVInforme = 1 WHERE IDOrden = 806")
        Dim texto As String = Nothing
        ' The whole order without charge, then one device under warranty: the second report lists
        ' that device alone, not the ones flagged for the first.
        For Each serie In {Nothing, "S803-0"}
            Dim f As New FormImpresionServicios
            f.Show()
            f.comboOrden.SelectedIndex = f.comboOrden.FindStringExact("8803")
            ' Setting SelectedIndex from code does not raise SelectionChangeCommitted. The
            ' protected OnSelectionChangeCommitted is invoked so the form loads the order's series
            ' as after a user's choice.
            GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.comboOrden, {EventArgs.Empty})
            f.rdUnEquipo.Checked = serie IsNot Nothing
            f.comboSerie.SelectedIndex = f.comboSerie.FindStringExact(If(serie, ""))
            f.rdSinCargo.Checked = serie Is Nothing
            f.rdGarantia.Checked = serie IsNot Nothing
            f.btnImprimir.PerformClick()
            Dim informeServicios = Sistema_de_Gestion_Tecnica.My.MyProject.Forms.InformeServicios
            texto = String.Join(vbLf, Informe(informeServicios).Lineas())
            ' The whole order gives the two IDEstado 2 devices; the one-device pass gives one row.
            Assert.Equal(If(serie Is Nothing, 2, 1), Informe(informeServicios).Rows.Count)
            informeServicios.Close()
            Assert.Contains("S803-0", texto)
            Assert.Contains(If(serie Is Nothing, "SIN CARGO", "EN GARANTÍA"), texto)
            Assert.DoesNotContain("A FACTURAR", texto)
        Next
        ' texto holds the last pass only, so S803-1 must be absent from the one-device report.
        Assert.DoesNotContain("S803-1", texto)
        Assert.Equal(1, CInt(CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteDataset("SELECT DVInforme FROM Reparaciones WHERE IDOrden = 806").Tables(0).Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub OrdenYEtiquetaMuestranLosEquiposDeLaOrden()
        Orden(804, "8804", 5, 5)
        Dim o As New FrmOrdenIngreso With {.orden = "8804", .Contacto = "Gómez", .Telefono = "4444"}
        ' RazonSocial carries the apostrophe through to the labels.
        Dim e As New FrmEtiquetaIngreso With {.Numero = "8804", .RazonSocial = "Taller O'Brien 804"}
        o.Show()
        e.Show()
        Dim texto = String.Join(vbLf, Informe(o).Lineas())
        Dim etiquetas = Informe(e).Lineas().FindAll(Function(l) l.Contains("Taller O'Brien 804"))
        ' Both devices of order 8804 appear in the order report.
        Assert.Equal(2, Informe(o).Rows.Count)
        o.Close()
        e.Close()
        Assert.Contains("Falla 1", texto)
        Assert.Contains("Gómez", texto)
        ' Each device gets its own label, so the client's name appears on two lines.
        Assert.Equal(2, etiquetas.Count)
    End Sub
End Class
