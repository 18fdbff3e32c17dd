' Shows the stored dollar rate for editing and saves a new one through the business-layer Moneda
' class. Loading fills the fields from CotizacionDolar and stamps today's date. Saving inserts the
' edited value and date, then copies them into the main menu's fields. Both exit buttons close the
' form and re-enable the main menu strip.
Imports CapaNegocio
Public Class FormDolar
    Private oMoneda As New Moneda
    Private Sub FormDolar_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtDolar.Focus()
    End Sub

    Private Sub FormDolar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If Me.MdiParent Is Nothing Then Me.MdiParent = MenuPrincipal
        Dim valores As DataSet
        valores = oMoneda.CotizacionDolar
        ' Reads only the first row: column 0 fills txtDolar and column 1 fills txtCotizacion.
        txtDolar.Text = valores.Tables(0).Rows(0).Item(0)
        txtFecha.Text = Date.Now.ToString("dd/MM/yyyy")
        txtCotizacion.Text = valores.Tables(0).Rows(0).Item(1)
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
        Me.Dispose()
        MenuPrincipal.Show()
        MenuPrincipal.MainMenuStrip.Enabled = True
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim c As New CapaNegocio.Moneda
        c.Cotizacion = txtDolar.Value
        ' Fecha gets the dd/MM/yyyy text set on load, not a parsed date.
        c.Fecha = txtFecha.Text
        c.InsertarCotizacion()
        Me.Close()
        Me.Dispose()
        MenuPrincipal.Show()
        MenuPrincipal.MainMenuStrip.Enabled = True
        ' Updates the main menu's display directly, without reloading from storage.
        MenuPrincipal.txtDolar.Text = c.Cotizacion
        MenuPrincipal.txtFecha.Text = c.Fecha
        Mensajes.Label1.Text = "La cotizacion del Dolar ha sido actualizada.!!!!"
        Mensajes.ShowDialog()
    End Sub

    Private Sub txtDolar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits and control keys such as Backspace pass, and the final line blocks any other key.
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
            Exit Sub
        End If
        If Char.IsControl(e.KeyChar) Then
            e.Handled = False
            Exit Sub
        End If
        If CStr(e.KeyChar) = "," And Not txtDolar.Text.IndexOf(",") Then
            e.Handled = True
            Exit Sub
        End If
        If CStr(e.KeyChar) = "," Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the other rate form while this one stays open.
        FormDolarLibre.Show()
    End Sub
End Class
