Imports CapaNegocio

''' <summary>
''' Descuentos (o aumentos, con valores negativos) de mano de obra y repuestos de un cliente. Lo abre
''' FormClientes (instancia por defecto) después de cargar txtId, txtCliente, txtMO, txtREP y txtIdDesc.
''' </summary>
Public Class ABMDescuentos

    Private Sub ABMDescuentos_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'setea la visibilidad de los id ocultos'
        txtId.Visible = False
        txtIdDesc.Visible = False
        Label1.Text = "DESCUENTOS / AUMENTOS DEL CLIENTE"
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        ' Vuelve a mostrar la lista de clientes, oculta mientras este formulario está abierto.
        FormClientes.Visible = True
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click

        ' Toma lo tecleado en txtMO/txtREP aunque el foco siga en ellos (Mono no lo hace al leer Value).
        Me.ValidateChildren()

        ' txtIdDesc en 0 (cliente sin fila de descuentos) inserta; si no, actualiza esa fila.
        Dim desc As New CapaNegocio.Descuentos()
        desc.mId = CInt(txtIdDesc.Text)
        desc.mIdDescCli = CInt(txtId.Text)
        desc.DescMO = txtMO.Value
        desc.DescREP = txtREP.Value
        desc.GuardarDescuentos()

        Me.Close()
        FormClientes.Show()
        FormClientes.ActualizarGrilla()

        Mensajes.Label1.Text = "Los descuentos del cliente han sido actualizados.!!!"
        Mensajes.ShowDialog()

    End Sub

End Class
