' Lets the user pick an order and fills in its client, entry date, contacts and phones. It then
' passes the chosen values to the order-entry print form and the label form, and shows both. Print
' stays disabled until the order dropdown first closes, and after that each selection change
' repeats the same refresh. Leaving by Exit or by printing both re-enable the main menu.
Imports CapaNegocio
Imports CapaAccesoDatos
Public Class FormImpresionIngreso

    Dim oOrden As New Ordenes


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' Exits only on Yes. It closes and disposes this form before showing and re-enabling the
        ' main menu.
        If MsgBox("¿Esta seguro que desea Salir del Formulario Impresiones de Ordenes de Ingreso?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True

        End If

    End Sub

    Private Sub FormImpresionIngreso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Orders come from the first table of MostrarOrdenes, and the caption of its first column
        ' becomes the display member.
        Me.comboOrden.DataSource = oOrden.MostrarOrdenes.Tables(0)
        Me.comboOrden.DisplayMember = Me.comboOrden.DataSource.Columns(0).Caption.ToString
        ' Keeping Print off here means selection changes fired while binding do nothing.
        Me.btnImprimir.Enabled = False

    End Sub

    Private Sub comboOrden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboOrden.Click


    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        ' The values are written onto the print forms' default instances before they are shown, so
        ' these assignments must come first.
        FrmOrdenIngreso.orden = Me.comboOrden.Text
        FrmOrdenIngreso.Contacto = Me.comboContacto.Text
        FrmOrdenIngreso.Telefono = Me.comboTelefono.Text
        FrmEtiquetaIngreso.Numero = Me.comboOrden.Text
        FrmEtiquetaIngreso.RazonSocial = Me.txtEmpresa.Text

        Me.Close()
        Me.Dispose()
        FrmOrdenIngreso.Show()
        FrmEtiquetaIngreso.Show()
        MenuPrincipal.Enabled = True
    End Sub

    ''' <summary>
    ''' Client, date, contacts and phones refresh when the order list closes, and on later order changes.
    ''' </summary>
    Private Sub comboOrden_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboOrden.DropDownClosed
        ' Enabling Print here is what makes later SelectedIndexChanged events rerun this refresh.
        Me.btnImprimir.Enabled = True
        Dim oCliente As New Clientes
        Dim oContacto As New Contacto

        oCliente.Numero = Me.comboOrden.Text
        oCliente.BuscarClientexOrden()
        ' The client id is stored in the shared Clientes.mIDcli before the contact and phone lists
        ' are loaded.
        Clientes.mIDcli = oCliente.IdCliente

        Me.comboContacto.Text = oContacto.Nombre
        Me.txtEmpresa.Text = oCliente.RazonSocial
        Me.txtFechaIngreso.Text = oCliente.FechaAlta

        ' Both lists display the fourth column (index 3) of their first result table.
        Me.comboContacto.DataSource = oCliente.MostrarContactosOrdenIngreso.Tables(0)
        Me.comboContacto.DisplayMember = Me.comboContacto.DataSource.Columns(3).Caption.ToString
        Me.comboTelefono.DataSource = oCliente.MostrarTelefonosContacto.Tables(0)
        Me.comboTelefono.DisplayMember = Me.comboTelefono.DataSource.Columns(3).Caption.ToString

    End Sub

    Private Sub comboOrden_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comboOrden.SelectedIndexChanged
        If Me.btnImprimir.Enabled Then
            comboOrden_DropDownClosed(sender, e)
        End If

    End Sub

End Class
