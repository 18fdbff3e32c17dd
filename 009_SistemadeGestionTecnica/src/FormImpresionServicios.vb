Imports CapaNegocio
Imports CapaAccesoDatos
Imports System.Data.SqlClient

''' <summary>
''' Picks the order, contact, phone, device and options of a service report, clears the flags of
''' earlier reports, flags the chosen repairs in deposit with DVInforme = 1 and opens
''' InformeServicios, which selects the flagged repairs.
''' </summary>
Public Class FormImpresionServicios

    Dim oOrden As New Ordenes


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If MsgBox("¿Esta seguro que desea Salir del Formulario Impresion de Informes de Servicio?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True

        End If

    End Sub

    Private Sub FormImpresionServicios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.comboOrden.DataSource = oOrden.MostrarOrdenes.Tables(0)
        Me.comboOrden.DisplayMember = Me.comboOrden.DataSource.Columns(0).Caption.ToString
        ' Printing stays off until an order is picked.
        Me.btnImprimir.Enabled = False

    End Sub

    ''' <summary>
    ''' Client, date, contacts, phones and the serials in deposit refresh when an order is picked.
    ''' </summary>
    Private Sub comboOrden_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboOrden.SelectionChangeCommitted
        Me.btnImprimir.Enabled = True
        Dim oCliente As New Clientes

        oCliente.Numero = Me.comboOrden.Text
        oCliente.BuscarClientexOrden()
        Clientes.mIDcli = oCliente.IdCliente

        Me.txtEmpresa.Text = oCliente.RazonSocial
        Me.txtFechaIngreso.Text = oCliente.FechaAlta

        ' The report filters on the contact's surname and the phone number, the fourth columns.
        Me.comboContacto.DataSource = oCliente.MostrarContactosOrdenIngreso.Tables(0)
        Me.comboContacto.DisplayMember = Me.comboContacto.DataSource.Columns(3).Caption.ToString
        Me.comboTelefono.DataSource = oCliente.MostrarTelefonosContacto.Tables(0)
        Me.comboTelefono.DisplayMember = Me.comboTelefono.DataSource.Columns(3).Caption.ToString

        ' Serials of the order's devices in deposit (IDEstado 2, as the report selects).
        Dim Series As New DataTable
        Dim da As New SqlDataAdapter("SELECT R.Serie FROM Reparaciones R INNER JOIN OrdenServicio O ON R.IDOrden = O.IDOrden WHERE O.Numero = @Numero AND R.IDEstado = 2 ORDER BY R.Serie", ProveedorDeDatos.Conexion.StrConnection)
        da.SelectCommand.Parameters.AddWithValue("@Numero", Me.comboOrden.Text)
        da.Fill(Series)
        Me.comboSerie.DataSource = Series
        Me.comboSerie.DisplayMember = "Serie"

    End Sub

    Private Sub rdUnEquipo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdUnEquipo.CheckedChanged
        Me.comboSerie.Enabled = Me.rdUnEquipo.Checked
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        ' A report still open would not load again on Show: it is closed and a new one is made.
        InformeServicios.Close()

        ' Flags left on this order by an earlier report are cleared (other orders keep theirs),
        ' then the order's repairs in deposit, or only the chosen serial, are flagged for the report.
        Dim Marcados As Integer
        Dim Sql As String = "UPDATE Reparaciones SET DVInforme = 1 WHERE IDEstado = 2 AND IDOrden IN (SELECT IDOrden FROM OrdenServicio WHERE Numero = @Numero)"
        If Me.rdUnEquipo.Checked Then Sql = Sql & " AND Serie = @Serie"
        Using cn As New SqlConnection(ProveedorDeDatos.Conexion.StrConnection)
            Dim cmd As New SqlCommand(Sql, cn)
            cmd.Parameters.AddWithValue("@Numero", Me.comboOrden.Text)
            If Me.rdUnEquipo.Checked Then cmd.Parameters.AddWithValue("@Serie", Me.comboSerie.Text)
            cn.Open()
            Dim Limpiar As New SqlCommand("UPDATE Reparaciones SET DVInforme = 0 WHERE DVInforme = 1 AND IDOrden IN (SELECT IDOrden FROM OrdenServicio WHERE Numero = @Numero)", cn)
            Limpiar.Parameters.AddWithValue("@Numero", Me.comboOrden.Text)
            Limpiar.ExecuteNonQuery()
            Marcados = cmd.ExecuteNonQuery()
        End Using
        If Marcados = 0 Then
            MsgBox("La Orden seleccionada no posee equipos en deposito.", MsgBoxStyle.Exclamation, "Informacion del Sistema")
            Exit Sub
        End If

        InformeServicios.orden = Me.comboOrden.Text
        InformeServicios.Contacto = Me.comboContacto.Text
        InformeServicios.Telefono = Me.comboTelefono.Text
        InformeServicios.Completa = Me.rdCompleta.Checked
        InformeServicios.Serie = Me.comboSerie.Text
        InformeServicios.Facturar = Me.rdFacturar.Checked
        InformeServicios.Garantia = Me.rdGarantia.Checked
        InformeServicios.SinCargo = Me.rdSinCargo.Checked
        InformeServicios.VerDolar = Me.chkVerDolar.Checked
        InformeServicios.TotalDolares = Me.rdTotalDolares.Checked
        InformeServicios.TotalPesos = Me.rdTotalPesos.Checked

        Me.Close()
        Me.Dispose()
        InformeServicios.Show()
        MenuPrincipal.Enabled = True
    End Sub

End Class
