' Shows a service report for one order in a Crystal Reports viewer, keeping only repairs in state
' 2 that have DVInforme = 1 and match the contact surname and phone. The caller sets the public
' flags and fields before the form loads; Load reads them once to build the filter, blank labels
' and suppress one of the totals. Closing the form disposes the report, deletes the order's
' TEMP_Repuestos rows and then resets DVInforme on the order's repairs, in that order.
Imports CapaAccesoDatos

Public Class InformeServicios
    Public Completa As Boolean
    ''' <summary>
    ''' Garantia, Facturar and SinCargo each blank the other two labels, so with one set only its
    ''' own label remains; Garantia alone, for example, leaves only txtGarantia. With none set all
    ''' three labels stay, and with two set all three end up blank.
    ''' </summary>
    Public Garantia As Boolean = False
    Public Facturar As Boolean = False
    Public SinCargo As Boolean = False
    Public VerDolar As Boolean = False
    Public TotalDolares As Boolean = False
    Public TotalPesos As Boolean = False

    Public Serie As String
    Public orden As String
    Public Telefono As String
    Public Contacto As String

    Private Sub InformeServicios_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' Load always assigns the report to the viewer, so here it is normally present and gets
        ' disposed.
        Dim Documento As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.VisorServicio.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If Documento IsNot Nothing Then
            Me.VisorServicio.ReportSource = Nothing
            Documento.Dispose()
        End If

        ' Borramos los repuestos temporales utilizados en la reparacion
        Try
            Dim Sql2 As String = "DELETE FROM TEMP_Repuestos WHERE Orden = '" & Replace(orden, "'", "''") & "'"
            ProveedorDeDatos.Conexion.ExecuteNonQuery(Sql2)
        Catch ex As Exception
            ' Rethrowing leaves the handler, so when the DELETE fails the DVInforme reset below
            ' does not run and those flags stay at 1.
            Throw New ApplicationException("Fallo al borrar la los repuestos temporales uilizados en la reparacion", ex)
        End Try

        Try
            ' This clears the flag on this order's repairs only; another order flagged for its own
            ' report keeps it. The report selects DVInforme = 1, so repairs must be flagged again
            ' before the next report.
            Dim Sql As String = "UPDATE Reparaciones SET DVInforme=0 WHERE DVInforme=1 AND IDOrden IN (SELECT IDOrden FROM OrdenServicio WHERE Numero = @Numero)"
            ' A separate connection is built from the same connection string; Using closes it even
            ' when ExecuteNonQuery throws.
            Using cn As New SqlClient.SqlConnection(ProveedorDeDatos.Conexion.StrConnection)
                Dim cmd As New SqlClient.SqlCommand(Sql, cn)
                ' The order number goes in as a parameter, so no quote doubling is needed here,
                ' unlike in the DELETE above.
                cmd.Parameters.AddWithValue("@Numero", orden)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            Throw New ApplicationException("Fallo al borrar los Digitos Verificadores de los equipos incluidos en Informes de Servicio", ex)
        End Try

    End Sub

    Private Sub InformeServicios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Reporte As New ReporteServicios
        Reporte.Load("ReporteServicios.rpt")
        ' The report logs on with the server, user and password of the program's connection string.
        Dim Datos As New SqlClient.SqlConnectionStringBuilder(ProveedorDeDatos.Conexion.StrConnection)
        Reporte.DataSourceConnections(0).SetConnection(Datos.DataSource, "SIGT", False)
        Reporte.DataSourceConnections(0).SetLogon(Datos.UserID, Datos.Password)

        With Reporte

            ' DVInforme = 1 ties the report to the repairs flagged for it, and the close handler
            ' resets those flags for this order. Each value has its single quotes doubled to stay
            ' inside its literal.
            .RecordSelectionFormula = "{OrdenServicio.Numero} = '" & Replace(orden, "'", "''") & "' And {Reparaciones.IDEstado} = 2 And {Reparaciones.DVInforme} = 1 And {ContactoClientes.Apellido}= '" & Replace(Contacto, "'", "''") & "' And {TelefonoClientes.Numero}= '" & Replace(Telefono, "'", "''") & "'"

        End With

        ' Unlike the budget report, there is no empty-result check: the viewer gets the report
        ' even when no row matches.
        Me.VisorServicio.ReportSource = Reporte

        Dim txtTecnico As CrystalDecisions.CrystalReports.Engine.TextObject
        txtTecnico = Reporte.ReportDefinition.ReportObjects("txtTecnico")
        ' Prints whatever VariablesGlobales.Tecnico holds when the form loads.
        txtTecnico.Text = VariablesGlobales.Tecnico

        If VerDolar = False Then
            Dim Ocultar As CrystalDecisions.CrystalReports.Engine.TextObject
            Ocultar = Reporte.ReportDefinition.ReportObjects("text19")
            Ocultar.Text = ""

            Dim OcultarDolar1 As CrystalDecisions.CrystalReports.Engine.ReportObject
            OcultarDolar1 = Reporte.ReportDefinition.ReportObjects("Dolar1")
            OcultarDolar1.ObjectFormat.EnableSuppress = True
        End If

        If Facturar = True Then
            Dim txtGarantia As CrystalDecisions.CrystalReports.Engine.TextObject
            txtGarantia = Reporte.ReportDefinition.ReportObjects("txtGarantia")
            txtGarantia.Text = ""
            Dim txtSinCargo As CrystalDecisions.CrystalReports.Engine.TextObject
            txtSinCargo = Reporte.ReportDefinition.ReportObjects("txtSinCargo")
            txtSinCargo.Text = ""
        End If

        If Garantia = True Then
            Dim txtFacturar As CrystalDecisions.CrystalReports.Engine.TextObject
            txtFacturar = Reporte.ReportDefinition.ReportObjects("txtFacturar")
            txtFacturar.Text = ""
            Dim txtSinCargo As CrystalDecisions.CrystalReports.Engine.TextObject
            txtSinCargo = Reporte.ReportDefinition.ReportObjects("txtSinCargo")
            txtSinCargo.Text = ""
        End If

        If SinCargo = True Then
            Dim txtFacturar As CrystalDecisions.CrystalReports.Engine.TextObject
            txtFacturar = Reporte.ReportDefinition.ReportObjects("txtFacturar")
            txtFacturar.Text = ""
            Dim txtGarantia As CrystalDecisions.CrystalReports.Engine.TextObject
            txtGarantia = Reporte.ReportDefinition.ReportObjects("txtGarantia")
            txtGarantia.Text = ""
        End If

        ' Only TotalDolares decides: True blanks txtPesos and suppresses SumaTotalPesos1,
        ' otherwise the dollar label and sum are hidden, so one of the two totals is left.
        If TotalDolares = True Then
            ' Mostar el Total En Dolares
            Dim txtPesos As CrystalDecisions.CrystalReports.Engine.TextObject
            txtPesos = Reporte.ReportDefinition.ReportObjects("txtPesos")
            txtPesos.Text = ""
            Dim OcultarTotalPesos As CrystalDecisions.CrystalReports.Engine.ReportObject
            OcultarTotalPesos = Reporte.ReportDefinition.ReportObjects("SumaTotalPesos1")
            OcultarTotalPesos.ObjectFormat.EnableSuppress = True
        Else
            ' Mostar el Total En Pesos
            Dim txtDolar As CrystalDecisions.CrystalReports.Engine.TextObject
            txtDolar = Reporte.ReportDefinition.ReportObjects("txtDolares")
            txtDolar.Text = ""
            Dim OcultarTotalDolares As CrystalDecisions.CrystalReports.Engine.ReportObject
            OcultarTotalDolares = Reporte.ReportDefinition.ReportObjects("SumaTotalDolares1")
            OcultarTotalDolares.ObjectFormat.EnableSuppress = True
        End If


    End Sub
End Class
