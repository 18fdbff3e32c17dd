Imports CapaNegocio

''' <summary>
''' Alta, baja y modificación de una dirección de un cliente. Lo abre ABMClientes, que queda oculto
''' mientras tanto y vuelve a mostrarse, con la grilla de direcciones actualizada, al cerrar.
''' </summary>
Public Class DireccionABM

#Region "PROPIEDADES"

    ''' <summary>
    ''' Chosen by the caller before the form is shown. Load sets the title and which controls stay
    ''' editable from it, and btnGuardar dispatches on it. A value of 0 matches no case, so Guardar
    ''' saves nothing but still returns to the client.
    ''' </summary>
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
    ''' Replaced by a new Direccion in Alta. In Baja and Modificacion, the row touched is the one
    ''' whose id is in txtID, which the caller must fill, because btnGuardar overwrites mId from it.
    ''' </summary>
    Friend Property DireccionAEditar As Direccion
        Get
            Return mDireccionABM
        End Get
        Set(value As Direccion)
            mDireccionABM = value
        End Set
    End Property

    ''' <summary>
    ''' Id del cliente dueño de la dirección.
    ''' </summary>
    Friend Property IDCli As Integer

#End Region

#Region "VARIABLES"

    Private mOperacion As TipoOperacion
    ''' <summary>
    ''' Starts as its own instance, so Baja and Modificacion still have an object to work on if the
    ''' caller never sets DireccionAEditar.
    ''' </summary>
    Private mDireccionABM As New CapaNegocio.Direccion

#End Region

    Private Sub DireccionABM_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'setea la visibilidad de el id oculto'
        txtID.Visible = False
        lblID.Visible = False

        Select Case mOperacion
            Case TipoOperacion.Alta
                DireccionAEditar = New Direccion
                Label1.Text = "ALTA DE DIRECCION"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"

            Case TipoOperacion.Baja
                Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTA DIRECCION?"
                txtCalle.Enabled = False
                txtNumero.Enabled = False
                cmbDpto.Enabled = False
                CmbPiso.Enabled = False
                txtLocalidad.Enabled = False
                cmbProvincia.Enabled = False

                btnGuardar.Text = "Eliminar"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"
                btnGuardar.BackColor = Color.Firebrick
                btnGuardar.ForeColor = Color.AntiqueWhite

            Case TipoOperacion.Modificacion
                Label1.Text = "MODIFICACION DE DIRECCION"
                btnGuardar.Visible = True
                btnCancelar.Text = "Cancelar"
        End Select

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        ' Cancel also refreshes and reshows the client form, so the hidden ABMClientes comes back
        ' even when nothing was saved.
        VolverAlCliente()
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click

        Select Case mOperacion

            Case TipoOperacion.Alta, TipoOperacion.Modificacion

                ' Only Calle is required; number, floor, apartment, locality and province may stay
                ' empty. On failure the form stays open and the client form stays hidden.
                If txtCalle.Text.Trim = "" Then
                    MsgBox("Por Favor ingrese la Calle de la dirección.", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                    Exit Sub
                End If

                ' En Alta mId queda en 0 y GuardarDireccion inserta; en Modificacion actualiza la fila txtID.
                If mOperacion = TipoOperacion.Modificacion Then
                    mDireccionABM.mId = CInt(txtID.Text)
                End If
                mDireccionABM.mIDreferencia = IDCli
                mDireccionABM.Calle = txtCalle.Text
                mDireccionABM.Nro = txtNumero.Text
                ' Combo Text is used, so a value typed into the combo is stored as well as one
                ' picked from its list.
                mDireccionABM.Dpto = cmbDpto.Text
                mDireccionABM.Piso = CmbPiso.Text
                mDireccionABM.Localidad = txtLocalidad.Text
                mDireccionABM.Provincia = cmbProvincia.Text
                mDireccionABM.GuardarDireccion()

            Case TipoOperacion.Baja

                ' CInt throws on an empty or non-numeric txtID before EliminarDireccion runs.
                mDireccionABM.mId = CInt(txtID.Text)
                mDireccionABM.EliminarDireccion()

        End Select

        VolverAlCliente()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Vuelve a mostrar el ABMClientes oculto de este cliente con sus direcciones recargadas.
    ''' </summary>
    Private Sub VolverAlCliente()
        ' Matches by text: IDCli 42 finds a form whose txtId reads "42" but not "042". Every
        ' matching form is refreshed and shown; if none matches, nothing reappears.
        For Each f As Form In MenuPrincipal.MdiChildren
            If TypeOf f Is ABMClientes AndAlso CType(f, ABMClientes).txtId.Text = CStr(IDCli) Then
                CType(f, ABMClientes).ActualizarDirecciones()
                f.Visible = True
            End If
        Next
    End Sub

End Class
