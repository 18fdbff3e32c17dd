Imports CapaNegocio
Imports CapaAccesoDatos
Imports System.Data.SqlClient

''' <summary>
''' Picks the order, contact, phone, device and options of a quote, then opens InformePresupuestos
''' with them. InformePresupuestos shows this form again when the order has no quoted device.
''' </summary>
Public Class FormImpresionPresupuestos

    Dim oOrden As New Ordenes


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If MsgBox("¿Esta seguro que desea Salir del Formulario Impresion de Presupuestos?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True

        End If

    End Sub

    Private Sub FormImpresionPresupuestos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.comboOrden.DataSource = oOrden.MostrarOrdenes.Tables(0)
        Me.comboOrden.DisplayMember = Me.comboOrden.DataSource.Columns(0).Caption.ToString
        ' Printing stays off until an order is picked.
        Me.btnImprimir.Enabled = False

    End Sub

    ''' <summary>
    ''' Client, date, contacts, phones and quoted serials refresh when an order is picked.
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

        ' Serials of the order's quoted devices (IDEstado 8, as the report selects).
        Dim Series As New DataTable
        Dim da As New SqlDataAdapter("SELECT R.Serie FROM Reparaciones R INNER JOIN OrdenServicio O ON R.IDOrden = O.IDOrden WHERE O.Numero = @Numero AND R.IDEstado = 8 ORDER BY R.Serie", ProveedorDeDatos.Conexion.StrConnection)
        da.SelectCommand.Parameters.AddWithValue("@Numero", Me.comboOrden.Text)
        da.Fill(Series)
        Me.comboSerie.DataSource = Series
        Me.comboSerie.DisplayMember = "Serie"

    End Sub

    Private Sub rdUnEquipo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdUnEquipo.CheckedChanged
        Me.comboSerie.Enabled = Me.rdUnEquipo.Checked
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        ' A quote still open would not load again on Show: it is closed and a new one is made.
        InformePresupuestos.Close()
        InformePresupuestos.orden = Me.comboOrden.Text
        InformePresupuestos.Contacto = Me.comboContacto.Text
        InformePresupuestos.Telefono = Me.comboTelefono.Text
        InformePresupuestos.Completa = Me.rdCompleta.Checked
        InformePresupuestos.Serie = Me.comboSerie.Text
        InformePresupuestos.VerDolar = Me.chkVerDolar.Checked
        InformePresupuestos.TotalDolares = Me.rdTotalDolares.Checked
        InformePresupuestos.TotalPesos = Me.rdTotalPesos.Checked

        Me.Close()
        Me.Dispose()
        InformePresupuestos.Show()
        MenuPrincipal.Enabled = True
    End Sub

End Class
