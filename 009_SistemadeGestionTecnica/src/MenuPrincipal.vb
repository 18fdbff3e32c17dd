Imports CapaNegocio

''' <summary>
''' Main menu window that shows the dollar quote and the logged-in user on load, then opens every
''' other form from its menu items. Each form goes through one of two helpers. AbrirEnMenu docks the
''' form as an MDI child and locks only the menu strip. AbrirVentana shows the form in its own
''' window and locks this whole window. Either lock stays on until the opened form turns it back
''' off, so menu choices cannot pile up.
''' </summary>
Public Class MenuPrincipal

    Private Sub MenuPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oMoneda As New Moneda
        ' Only the first row of the first table is read, with no checks, so a quote result with no
        ' rows makes Load throw; its first column goes to the rate box and its second to the date
        ' box.
        Dim valores As DataSet = oMoneda.CotizacionDolar
        txtDolar.Text = valores.Tables(0).Rows(0).Item(0)
        txtFecha.Text = valores.Tables(0).Rows(0).Item(1)
        ' UsuarioLogueado is filled during the startup login, which must return OK before this
        ' form is shown.
        lblUsuario.Text = "Usuario: " & VariablesGlobales.UsuarioLogueado
    End Sub

    ' Formularios que se abren dentro del menú y al salir habilitan MainMenuStrip. MdiParent se
    ' asigna antes de Show: bajo Mono, asignarlo en Load vuelve a disparar Load.
    Private Sub AbrirEnMenu(ByVal pFormulario As Form)
        Me.MainMenuStrip.Enabled = False
        ' The check skips the assignment when this menu is already the parent, as happens when the
        ' same default form instance is opened again.
        If pFormulario.MdiParent IsNot Me Then pFormulario.MdiParent = Me
        pFormulario.Show()
    End Sub

    ' Formularios con ventana propia que al salir habilitan el menú principal.
    Private Sub AbrirVentana(ByVal pFormulario As Form)
        ' Disabling the whole window, not only the strip, also blocks its MDI children while the
        ' separate window is open.
        Me.Enabled = False
        pFormulario.Show()
    End Sub

    ''' <summary>
    ''' Names such as IngresarEquipos refer to Visual Basic default form instances, so each menu
    ''' item reopens the same instance of its form.
    ''' </summary>
    Private Sub IngresarEquiposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IngresarEquiposToolStripMenuItem.Click
        AbrirEnMenu(IngresarEquipos)
    End Sub

    ''' <summary>
    ''' The RealizarReparaciones and ReparacionesAdm menu items share this handler and open the same
    ''' form.
    ''' </summary>
    Private Sub RealizarReparacionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RealizarReparacionesToolStripMenuItem.Click, ReparacionesAdmToolStripMenuItem.Click
        AbrirEnMenu(FormReparaciones)
    End Sub

    Private Sub NPIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NPIToolStripMenuItem.Click
        AbrirVentana(FormNPI)
    End Sub

    Private Sub ClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesToolStripMenuItem.Click
        AbrirEnMenu(FormClientes)
    End Sub

    Private Sub EquiposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquiposToolStripMenuItem.Click
        AbrirEnMenu(EquiposABM)
    End Sub

    Private Sub TareasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TareasToolStripMenuItem.Click
        AbrirEnMenu(FormTareas)
    End Sub

    Private Sub RepuestosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepuestosToolStripMenuItem.Click
        AbrirEnMenu(FormRepuestos)
    End Sub

    Private Sub DolarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DolarToolStripMenuItem.Click
        AbrirEnMenu(FormDolar)
    End Sub

    Private Sub PatentesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatentesToolStripMenuItem.Click
        AbrirVentana(ABMFamilias)
    End Sub

    Private Sub BitacoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BitacoraToolStripMenuItem.Click
        AbrirVentana(FormBitacora)
    End Sub

    Private Sub ServicioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServicioToolStripMenuItem.Click
        AbrirVentana(FormImpresionServicios)
    End Sub

    Private Sub PresupuestoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresupuestoToolStripMenuItem.Click
        AbrirVentana(FormImpresionPresupuestos)
    End Sub

    Private Sub IngresoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IngresoToolStripMenuItem.Click
        AbrirVentana(FormImpresionIngreso)
    End Sub

    Private Sub AEVentasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AEVentasToolStripMenuItem.Click
        AbrirVentana(FormAEVentas)
    End Sub

    Private Sub VendedoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendedoresToolStripMenuItem.Click
        AbrirVentana(FormConsultaVendedor)
    End Sub

    Private Sub EquiposVendidosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquiposVendidosToolStripMenuItem.Click
        AbrirVentana(FormConsultaEquipoVendido)
    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        ' Closing this MDI parent also closes any child forms open inside it.
        Me.Close()
    End Sub

End Class
