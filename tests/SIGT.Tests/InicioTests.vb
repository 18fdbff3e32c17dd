' The login and the start (main menu) through the program's own forms.

Imports CapaNegocio
Imports Sistema_de_Gestion_Tecnica
Imports Xunit

<Collection("BaseDeDatos")>
Public Class InicioTests
    Public Sub New(bd As BaseDeDatos)
    End Sub

    <Fact>
    Public Sub LoginValidoCargaLasVariablesGlobales()
        ' Using disposes the login form even when an assertion fails.
        Using f As New FormLogin
            f.Show()
            f.txtUsuario.Text = "admin"
            f.txtClave.Text = "admin"
            f.btnAceptar.PerformClick()
            ' A correct login sets the form's DialogResult to OK.
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        ' The globals are filled from the admin user's row: id 1, technician "Administrador SIGT".
        Assert.Equal("admin", VariablesGlobales.UsuarioLogueado)
        Assert.Equal(1, VariablesGlobales.IDUsuario)
        Assert.Equal("Administrador SIGT", VariablesGlobales.Tecnico)
    End Sub

    <Fact>
    Public Sub LoginConClaveErroneaNoEntra()
        Using f As New FormLogin
            f.Show()
            f.txtUsuario.Text = "admin"
            f.txtClave.Text = "otra"
            Dim d = Dialogos.Responder(Sub() f.btnAceptar.PerformClick())
            Assert.Equal({"Usuario o contraseña incorrectos."}, d.Textos)
            ' A failed login leaves DialogResult other than OK, and the password box is emptied.
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
            Assert.Equal("", f.txtClave.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MenuMuestraElDolarYAbreLosFormularios()
        Dim menu = Global.Sistema_de_Gestion_Tecnica.My.MyProject.Forms.MenuPrincipal
        menu.Show()
        ' The menu's dollar and date boxes are compared with columns 0 and 1 of the first row of
        ' CotizacionDolar.
        Dim fila = New Moneda().CotizacionDolar().Tables(0).Rows(0)
        Assert.Equal(CStr(fila(0)), menu.txtDolar.Text)
        Assert.Equal(CStr(fila(1)), menu.txtFecha.Text)

        ' A form that opens inside the menu disables the menu strip; it re-enables it on leaving.
        menu.RealizarReparacionesToolStripMenuItem.PerformClick()
        Assert.Same(menu, Global.Sistema_de_Gestion_Tecnica.My.MyProject.Forms.FormReparaciones.MdiParent)
        Assert.False(menu.MainMenuStrip.Enabled)
        ' Button2 leaves the form, and its confirmation is answered Yes through the second
        ' argument.
        Dialogos.Responder(Sub() Global.Sistema_de_Gestion_Tecnica.My.MyProject.Forms.FormReparaciones.Button2.PerformClick(), {DialogResult.Yes})
        Assert.True(menu.MainMenuStrip.Enabled)

        ' A form with its own window disables the whole menu; it re-enables it on leaving.
        menu.BitacoraToolStripMenuItem.PerformClick()
        Assert.True(Global.Sistema_de_Gestion_Tecnica.My.MyProject.Forms.FormBitacora.Visible)
        Assert.False(menu.Enabled)
        ' Leaving FormBitacora also asks for confirmation, answered Yes.
        Dialogos.Responder(Sub() Global.Sistema_de_Gestion_Tecnica.My.MyProject.Forms.FormBitacora.Button1.PerformClick(), {DialogResult.Yes})
        Assert.True(menu.Enabled)
        ' The menu is closed at the end so later tests reopen it with Show.
        menu.Close()
    End Sub
End Class
