Imports CapaNegocio

''' <summary>
''' Login dialog: it sets DialogResult to OK only when ValidarLogin accepts the user and password,
''' which closes the form when it is shown with ShowDialog.
''' </summary>
Public Class FormLogin

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim oUsuario As New Usuario
        oUsuario.Usuario = txtUsuario.Text
        oUsuario.Clave = txtClave.Text

        If oUsuario.ValidarLogin() Then
            ' Filled before DialogResult so the user name, id and full name are already in
            ' VariablesGlobales when the caller resumes.
            Dim oUsuarios As New Usuarios
            oUsuarios.Usuario = txtUsuario.Text
            oUsuarios.CargarNombreApellido()
            VariablesGlobales.UsuarioLogueado = txtUsuario.Text
            VariablesGlobales.IDUsuario = oUsuarios.IdUsuario
            VariablesGlobales.Tecnico = oUsuarios.Nombre & " " & oUsuarios.Apellido
            Me.DialogResult = DialogResult.OK
        Else
            MsgBox("Usuario o contraseña incorrectos.", MsgBoxStyle.Exclamation, "Ingreso al sistema")
            ' Only the password is cleared; the user name stays for the next try and the dialog
            ' stays open.
            txtClave.Text = ""
            txtClave.Focus()
        End If
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
