Imports CapaNegocio

''' <summary>
''' Alta, baja y modificación de un teléfono de un cliente. Lo abre ABMClientes, que queda oculto
''' mientras tanto y vuelve a mostrarse, con la grilla de teléfonos actualizada, al cerrar.
''' </summary>
Public Class TelefonosABM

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
    ''' Id del cliente dueño del teléfono.
    ''' </summary>
    Friend Property IDCli As Integer

#End Region

#Region "VARIABLES"

    Private mOperacion As TipoOperacion

#End Region

    Private Sub TelefonosABM_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'setea la visibilidad de el id oculto'
        txtID.Visible = False
        lblID.Visible = False

        Select Case mOperacion
            Case TipoOperacion.Alta
                Label1.Text = "ALTA DE TELEFONO"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"

            Case TipoOperacion.Baja
                Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTE TELEFONO?"
                cmbTipo.Enabled = False
                txtNumero.Enabled = False

                btnGuardar.Text = "Eliminar"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"
                btnGuardar.BackColor = Color.Firebrick
                btnGuardar.ForeColor = Color.AntiqueWhite

            Case TipoOperacion.Modificacion
                Label1.Text = "MODIFICACION DE TELEFONO"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"
        End Select

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        VolverAlCliente()
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click

        Dim mTele As New CapaNegocio.Telefono

        Select Case mOperacion

            Case TipoOperacion.Alta, TipoOperacion.Modificacion

                If txtNumero.Text.Trim = "" Then
                    MsgBox("Por Favor ingrese el Numero de teléfono.", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                    Exit Sub
                End If

                ' New Telefono deja mId en 0 (inserta); en Modificacion se actualiza la fila txtID.
                If mOperacion = TipoOperacion.Modificacion Then
                    mTele.mId = CInt(txtID.Text)
                End If
                mTele.mIDreferencia = IDCli
                mTele.Tipo = cmbTipo.Text
                mTele.Nro = txtNumero.Text
                mTele.GuardarTelefonoCliente()

            Case TipoOperacion.Baja

                mTele.mId = CInt(txtID.Text)
                mTele.EliminarTelefonoCliente()

        End Select

        VolverAlCliente()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Vuelve a mostrar el ABMClientes oculto de este cliente con sus teléfonos recargados.
    ''' </summary>
    Private Sub VolverAlCliente()
        For Each f As Form In MenuPrincipal.MdiChildren
            If TypeOf f Is ABMClientes AndAlso CType(f, ABMClientes).txtId.Text = CStr(IDCli) Then
                CType(f, ABMClientes).ActualizarTelefonos()
                f.Visible = True
            End If
        Next
    End Sub

End Class
