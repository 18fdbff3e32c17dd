' Shows a budget report for one service order in a Crystal Reports viewer, filtered by order
' number, contact surname and phone, and, when Completa is False, also by serial number. The
' caller fills the public fields before the form loads. Load reads them once to build the
' selection formula and to blank or suppress parts of the report. On close, the document held by
' the viewer is disposed and the order's rows in TEMP_Repuestos are deleted, whether or not a
' report was shown.
Imports CapaAccesoDatos

Public Class InformePresupuestos
    ''' <summary>
    ''' True picks the whole-order branch in Load; False takes the single-repair branch, which also
    ''' filters on Serie, so Serie must then be set.
    ''' </summary>
    Public Completa As Boolean
    Public Serie As String
    Public orden As String
    Public Telefono As String
    Public Contacto As String
    ''' <summary>
    ''' When left False, Load blanks the object text19 and suppresses Dolar1, in both branches.
    ''' </summary>
    Public VerDolar As Boolean = False
    ''' <summary>
    ''' Only this flag chooses the total. True blanks txtPesos and suppresses SumaTotalPesos1; False
    ''' blanks txtDolares and suppresses SumaTotalDolares1. Exactly one of the two sums stays
    ''' visible.
    ''' </summary>
    Public TotalDolares As Boolean = False
    Public TotalPesos As Boolean = False


    ''' <summary>
    ''' When the window closes, the report is released and the temporary parts of this order are
    ''' deleted.
    ''' </summary>
    Private Sub InformePresupuestos_FormClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosed
        ' TryCast yields Nothing when the viewer never received a report, as in the empty-result
        ' path of Load, and then Dispose is skipped.
        Dim Documento As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.VisorPresupuesto.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If Documento IsNot Nothing Then
            ' The viewer's source is cleared first so the viewer does not keep pointing at the
            ' disposed document.
            Me.VisorPresupuesto.ReportSource = Nothing
            Documento.Dispose()
        End If

        ' Borramos los repuestos temporales utilizados en la reparacion
        Try
            ' Single quotes are doubled so the order number stays inside the SQL literal. For
            ' example, A'1 becomes 'A''1'. This delete runs even when no report was shown.
            Dim Sql2 As String = "DELETE FROM TEMP_Repuestos WHERE Orden = '" & Replace(orden, "'", "''") & "'"
            ProveedorDeDatos.Conexion.ExecuteNonQuery(Sql2)
        Catch ex As Exception
            ' The database error is kept as InnerException and the wrapped exception leaves the
            ' FormClosed handler.
            Throw New ApplicationException("Fallo al borrar la los repuestos temporales uilizados en la reparacion", ex)
        End Try

    End Sub

    Private Sub InformePresupuestos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Completa = True Then
            Dim Reporte As New ReportePresupuesto
            ' Load with a bare file name reads the .rpt from a path relative to the process's
            ' current directory.
            Reporte.Load("ReportePresupuesto.rpt")
            ' The report logs on with the server, user and password of the program's connection string.
            Dim Datos As New SqlClient.SqlConnectionStringBuilder(ProveedorDeDatos.Conexion.StrConnection)
            ' Only the first data source connection is reconfigured: SIGT is passed as the
            ' database and False turns off integrated security, so the logon below is used.
            Reporte.DataSourceConnections(0).SetConnection(Datos.DataSource, "SIGT", False)
            Reporte.DataSourceConnections(0).SetLogon(Datos.UserID, Datos.Password)

            With Reporte
                ' Keeps only rows in state 8 for this order, contact surname and phone. Each value
                ' has its quotes doubled so it cannot end the quoted literal; for example, a
                ' contact a'b is written as 'a''b'. The formula is set before Rows.Count is read
                ' below, so the count reflects this filter.
                .RecordSelectionFormula = "{OrdenServicio.Numero} = '" & Replace(orden, "'", "''") & "' AND {Reparaciones.IDEstado} = 8 And {ContactoClientes.Apellido}= '" & Replace(Contacto, "'", "''") & "' And {TelefonoClientes.Numero}= '" & Replace(Telefono, "'", "''") & "'"
            End With
            ' With no matching rows, the viewer gets no source, the window closes (once shown;
            ' closed inside Load, Show fails under Mono) and the selection form is shown
            ' again with a warning.
            If Reporte.Rows.Count = 0 Then
                ' Load still runs to its end in this branch, so the label and suppression edits
                ' below are applied to a report that the viewer never receives.
                AddHandler Me.Shown, Sub() Me.Close()
                FormImpresionPresupuestos.Show()
                MsgBox("La Orden seleccionada no posee equipos presupuestados.", MsgBoxStyle.Exclamation, "Informacion del Sistema")
            Else
                Me.VisorPresupuesto.ReportSource = Reporte
            End If

            ' Asignacion del tecnico a la reparacion
            Dim txtTecnico As CrystalDecisions.CrystalReports.Engine.TextObject
            txtTecnico = Reporte.ReportDefinition.ReportObjects("txtTecnico")
            ' Prints whatever VariablesGlobales.Tecnico holds when the form loads; it is read only
            ' here.
            txtTecnico.Text = VariablesGlobales.Tecnico

            'Ocultar leyenda precio en dolares
            If VerDolar = False Then
                Dim Ocultar As CrystalDecisions.CrystalReports.Engine.TextObject
                Ocultar = Reporte.ReportDefinition.ReportObjects("text19")
                Ocultar.Text = ""

                Dim OcultarDolar1 As CrystalDecisions.CrystalReports.Engine.ReportObject
                OcultarDolar1 = Reporte.ReportDefinition.ReportObjects("Dolar1")
                OcultarDolar1.ObjectFormat.EnableSuppress = True
            End If

            ' Same total selection as described for TotalDolares; TotalPesos is not consulted.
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


        Else

            ' Presupuesto Unico

            Dim Reporte As New ReportePresupuesto
            ' Same steps as the whole-order branch; the only difference is the Serie condition in
            ' the selection formula.
            Reporte.Load("ReportePresupuesto.rpt")
            ' The report logs on with the server, user and password of the program's connection string.
            Dim Datos As New SqlClient.SqlConnectionStringBuilder(ProveedorDeDatos.Conexion.StrConnection)
            Reporte.DataSourceConnections(0).SetConnection(Datos.DataSource, "SIGT", False)
            Reporte.DataSourceConnections(0).SetLogon(Datos.UserID, Datos.Password)

            With Reporte
                ' The extra Serie condition narrows the result to one repair. A Serie with no
                ' matching row sends Load into the empty-result path below.
                .RecordSelectionFormula = "{OrdenServicio.Numero} = '" & Replace(orden, "'", "''") & "' AND {Reparaciones.IDEstado} = 8 And {ContactoClientes.Apellido}= '" & Replace(Contacto, "'", "''") & "' And {TelefonoClientes.Numero}= '" & Replace(Telefono, "'", "''") & "' And {Reparaciones.Serie}= '" & Replace(Serie, "'", "''") & "'"
            End With
            If Reporte.Rows.Count = 0 Then
                AddHandler Me.Shown, Sub() Me.Close()
                FormImpresionPresupuestos.Show()
                MsgBox("La Orden seleccionada no posee equipos presupuestados.", MsgBoxStyle.Exclamation, "Informacion del Sistema")
            Else
                Me.VisorPresupuesto.ReportSource = Reporte
            End If

            ' Asignacion del tecnico a la reparacion
            Dim txtTecnico As CrystalDecisions.CrystalReports.Engine.TextObject
            txtTecnico = Reporte.ReportDefinition.ReportObjects("txtTecnico")
            txtTecnico.Text = VariablesGlobales.Tecnico

            'Ocultar leyenda precio en dolares
            If VerDolar = False Then
                Dim Ocultar As CrystalDecisions.CrystalReports.Engine.TextObject
                Ocultar = Reporte.ReportDefinition.ReportObjects("text19")
                Ocultar.Text = ""

                Dim OcultarDolar1 As CrystalDecisions.CrystalReports.Engine.ReportObject
                OcultarDolar1 = Reporte.ReportDefinition.ReportObjects("Dolar1")
                OcultarDolar1.ObjectFormat.EnableSuppress = True
            End If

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

        End If

    End Sub

End Class
