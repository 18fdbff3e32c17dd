' Issue 8: the reports through the Crystal Reports stand-in (stubs/CrystalDecisions), with the
' .rpt files that ship with the program and the selection formulas its forms build.

Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports Xunit

<Collection("BaseDeDatos")>
Public Class Issue8Informes
    Public Sub New(bd As BaseDeDatos)
    End Sub

    Private Shared Function Informe(archivo As String, formula As String) As ReportDocument
        Dim r As New ReportDocument
        r.Load(Path.Combine(BaseDeDatos.RaizDelRepositorio(), "009_SistemadeGestionTecnica", "src", archivo))
        r.RecordSelectionFormula = formula
        Return r
    End Function

    ''' <summary>An order 'numero' of client 'id' (contact Gómez, phone 4444) with one device per IDEstado.</summary>
    Private Shared Sub Orden(id As Integer, numero As String, ParamArray estados As Integer())
        BaseDeDatos.Ejecutar("INSERT INTO Clientes (IDCliente, RazonSocial, IDEstado) VALUES (" & id & ", 'Taller O''Brien " & id & "', 1)")
        BaseDeDatos.Ejecutar("INSERT INTO ContactoClientes (IDContacto, IDCliente, Nombre, Apellido) VALUES (" & id & ", " & id & ", 'Ana', 'Gómez')")
        BaseDeDatos.Ejecutar("INSERT INTO TelefonoClientes (IDTelefono, IDCliente, Tipo, Numero) VALUES (" & id & ", " & id & ", 'Fijo', '4444')")
        BaseDeDatos.Ejecutar("INSERT INTO Equipos (IDEquipo, Modelo, IDEstado) VALUES (" & id & ", 'CN51', 1)")
        BaseDeDatos.Ejecutar("INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado, IDCliente) VALUES (" & id & ", '" & numero & "', '01/03/2024', 'A', " & id & ")")
        For i = 0 To estados.Length - 1
            BaseDeDatos.Ejecutar("INSERT INTO Reparaciones (IDReparacion, IDOrden, Serie, IDEstado, IDEquipo, IDUsuario, Falla, TotalPesos, TotalDolares, Dolar) VALUES (" & id * 10 + i & ", " & id & ", 'S" & id & "-" & i & "', " & estados(i) & ", " & id & ", 1, 'Falla " & i & "', '1000,50', '1', '1000,50')")
        Next
    End Sub

    <Fact>
    Public Sub PresupuestoSeleccionaLosEquiposPresupuestadosDeLaOrden()
        Orden(801, "8801", 8, 8, 5)
        Orden(802, "8802", 5)
        ' The formula InformePresupuestos.vb builds, for the whole order and for one serial.
        Dim formula = "{OrdenServicio.Numero} = '8801' AND {Reparaciones.IDEstado} = 8 And {ContactoClientes.Apellido}= 'gómez' And {TelefonoClientes.Numero}= '4444'"
        Dim r = Informe("ReportePresupuesto.rpt", formula)
        Assert.Equal(2, r.Rows.Count)
        r.RecordSelectionFormula = formula & " And {Reparaciones.Serie}= 'S801-1'"
        Assert.Equal(1, r.Rows.Count)
        ' An order with no quoted device has no rows: InformePresupuestos then warns.
        Assert.Equal(0, Informe("ReportePresupuesto.rpt", formula.Replace("8801", "8802")).Rows.Count)
    End Sub

    <Fact>
    Public Sub InformeDeServicioMuestraLosEquiposMarcadosYSusTextos()
        Orden(803, "8803", 2, 2, 2)
        BaseDeDatos.Ejecutar("UPDATE Reparaciones SET DVInforme = 1 WHERE IDReparacion IN (8030, 8031)")
        Dim r = Informe("ReporteServicios.rpt", "{OrdenServicio.Numero} = '8803' And {Reparaciones.IDEstado} = 2 And {Reparaciones.DVInforme} = 1 And {ContactoClientes.Apellido}= 'Gómez' And {TelefonoClientes.Numero}= '4444'")
        Assert.Equal(2, r.Rows.Count)
        ' As InformeServicios does for SinCargo and TotalDolares.
        CType(r.ReportDefinition.ReportObjects("txtFacturar"), TextObject).Text = ""
        CType(r.ReportDefinition.ReportObjects("txtGarantia"), TextObject).Text = ""
        CType(r.ReportDefinition.ReportObjects("txtTecnico"), TextObject).Text = "Pérez"
        r.ReportDefinition.ReportObjects("SumaTotalPesos1").ObjectFormat.EnableSuppress = True
        Dim texto = String.Join(vbLf, r.Lineas())
        Assert.Contains("SIN CARGO", texto)
        Assert.DoesNotContain("A FACTURAR", texto)
        Assert.Contains("Pérez", texto)
        Assert.Contains("S803-1", texto)
        Assert.DoesNotContain("S803-2", texto)
        Assert.Contains((2D).ToString("N2"), texto)
        Assert.DoesNotContain((2001D).ToString("N2"), texto)
    End Sub

    <Fact>
    Public Sub OrdenYEtiquetaMuestranLosEquiposDeLaOrden()
        Orden(804, "8804", 5, 5)
        Dim ordenIngreso = Informe("OrdenIngreso.rpt", "{OrdenServicio.Numero} = '8804'")
        CType(ordenIngreso.ReportDefinition.ReportObjects("txtContacto"), TextObject).Text = "Gómez"
        Dim texto = String.Join(vbLf, ordenIngreso.Lineas())
        Assert.Equal(2, ordenIngreso.Rows.Count)
        Assert.Contains("Falla 1", texto)
        Assert.Contains("Gómez", texto)
        Dim etiqueta = Informe("EtiquetaIngreso.rpt", "{OrdenServicio.Numero} = '8804'")
        CType(etiqueta.ReportDefinition.ReportObjects("txtNumero"), TextObject).Text = "8804"
        Assert.Equal(2, etiqueta.Lineas().FindAll(Function(l) l.Contains("Orden N°: 8804")).Count)
    End Sub
End Class
