Imports CapaNegocio
''' <summary>
''' Internal note ("Observación Interna") of one repair. Set ReparacionAEditar before the form
''' loads; Guardar writes the note through EquiposActivos.GuardarObservacion.
''' </summary>
Public Class InformeFrmRep

    'La reparación a la que se agrega la observación interna
    Private mRepABM As EquiposActivos

    ''' <summary>
    ''' La reparación a la que se agrega la observación interna
    ''' </summary>
    ''' <value>EquiposActivos</value>
    ''' <returns>EquiposActivos</returns>
    Friend Property ReparacionAEditar() As EquiposActivos
        Get
            Return mRepABM
        End Get
        Set(ByVal value As EquiposActivos)
            mRepABM = value
        End Set
    End Property

    Private Sub InformeFrmRep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtOrden.Text = mRepABM.Numero
        txtSerie.Text = mRepABM.Serie
        txtEquipo.Text = mRepABM.Equipo
        txtCN.Text = mRepABM.Modelo
        txtCliente.Text = mRepABM.Empresa
        txtEstado.Text = mRepABM.Estado
        txtIngreso.Text = mRepABM.FechaIngreso
        txtFalla.Text = mRepABM.Falla
        txtObservacion.Text = mRepABM.Observaciones
        txtVisto.Text = mRepABM.Visto
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        mRepABM.Visto = txtVisto.Text
        mRepABM.GuardarObservacion()
        Me.Close()
        Me.Dispose()
        FormReparaciones.grdReparaciones.DataSource = mRepABM.MostrarEquipos
        FormReparaciones.ColorearGrilla()
        Call MsgBox("La observación interna ha sido ingresada correctamente al sistema. ", MsgBoxStyle.Information, "Información del Sistema")
    End Sub

End Class
