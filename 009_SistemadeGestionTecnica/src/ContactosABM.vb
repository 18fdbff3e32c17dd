Imports CapaNegocio

''' <summary>
''' Alta, baja y modificación de un contacto de un cliente. Lo abre ABMClientes, que queda oculto
''' mientras tanto y vuelve a mostrarse, con la grilla de contactos actualizada, al cerrar.
''' </summary>
Public Class ContactosABM

#Region "PROPIEDADES"

    Friend Enum TipoOperacion As Integer
        Alta = 1
        Baja = 2
        Modificacion = 3
    End Enum

    Friend Property Operacion As TipoOperacion
        Get
            Return mOperacion
        End Get
        Set(value As TipoOperacion)
            mOperacion = value
        End Set
    End Property

    ''' <summary>
    ''' Id del cliente dueño del contacto.
    ''' </summary>
    Friend Property IDCli As Integer

#End Region

#Region "VARIABLES"

    Private mOperacion As TipoOperacion

#End Region

    Private Sub ContactosABM_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'setea la visibilidad de el id oculto'
        txtID.Visible = False
        lblID.Visible = False

        Select Case mOperacion
            Case TipoOperacion.Alta
                Label1.Text = "ALTA DE CONTACTO"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"

            Case TipoOperacion.Baja
                Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTE CONTACTO?"
                txtNombre.Enabled = False
                txtApellido.Enabled = False
                txtSector.Enabled = False
                txtEmail.Enabled = False

                btnGuardar.Text = "Eliminar"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"
                btnGuardar.BackColor = Color.Firebrick
                btnGuardar.ForeColor = Color.AntiqueWhite

            Case TipoOperacion.Modificacion
                Label1.Text = "MODIFICACION DE CONTACTO"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"
        End Select

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        VolverAlCliente()
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click

        Dim mContacto As New CapaNegocio.Contacto

        Select Case mOperacion

            Case TipoOperacion.Alta, TipoOperacion.Modificacion

                If txtNombre.Text.Trim = "" AndAlso txtApellido.Text.Trim = "" Then
                    MsgBox("Por Favor ingrese el Nombre o el Apellido del contacto.", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                    Exit Sub
                End If

                ' mId en 0 inserta un contacto nuevo; en Modificacion se actualiza la fila txtID.
                If mOperacion = TipoOperacion.Alta Then
                    mContacto.mId = 0
                Else
                    mContacto.mId = txtID.Text
                End If
                mContacto.mIDreferencia = IDCli
                mContacto.Nombre = txtNombre.Text
                mContacto.Apellido = txtApellido.Text
                mContacto.SectorCliente = txtSector.Text
                mContacto.Email = txtEmail.Text
                mContacto.GuardarContacto()

            Case TipoOperacion.Baja

                mContacto.mId = txtID.Text
                mContacto.EliminarContacto()

        End Select

        VolverAlCliente()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Vuelve a mostrar el ABMClientes oculto de este cliente con sus contactos recargados.
    ''' </summary>
    Private Sub VolverAlCliente()
        For Each f As Form In MenuPrincipal.MdiChildren
            If TypeOf f Is ABMClientes AndAlso CType(f, ABMClientes).txtId.Text = CStr(IDCli) Then
                CType(f, ABMClientes).ActualizarContactos()
                f.Visible = True
            End If
        Next
    End Sub

End Class
