Imports CapaNegocio
Imports System.Text.RegularExpressions

''' <summary>
''' Alta, baja, modificación, vista y actualización de precio de un repuesto. Lo abre FormRepuestos,
''' que carga txtCosto, txtPublico y txtPorcentaje desde su grilla (salvo en Alta). El precio de lista
''' se calcula del costo más el porcentaje cuando el usuario cambia alguno de los dos.
''' </summary>
Public Class ABMRepuestos

#Region "PROPIEDADES"

    Friend Enum TipoOperacion As Integer
        Alta = 1
        Baja = 2
        Modificacion = 3
        Vista = 4
        Actualizar = 5
    End Enum

    Friend Property Operacion As TipoOperacion
        Get
            Return mOperacion
        End Get
        Set(value As TipoOperacion)
            mOperacion = value
        End Set
    End Property

    Friend Property RepuestoAEditar As Repuestos
        Get
            Return mRepuestoABM
        End Get
        Set(value As Repuestos)
            mRepuestoABM = value
        End Set
    End Property

#End Region

#Region "VARIABLES"

    Private mOperacion As TipoOperacion
    Private mRepuestoABM As Repuestos
    ''' <summary>
    ''' Falso hasta terminar Load, para no recalcular el precio con los valores que pone el llamador.
    ''' </summary>
    Private mCargado As Boolean

#End Region

    Private Sub ABMRepuestos_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        If mOperacion = TipoOperacion.Alta Then
            RepuestoAEditar = New Repuestos
            Dim oEquipos As New Equipos
            cmbEquipo.DataSource = oEquipos.MostrarEquipos().Tables("Equipos")
            cmbEquipo.DisplayMember = "Modelo"
            cmbEquipo.ValueMember = "IDEquipo"
            cmbEquipo.SelectedIndex = -1
            Label1.Text = "ALTA DE REPUESTO"
        Else
            ' El modelo solo se elige en el alta.
            lblEquipo.Visible = False
            cmbEquipo.Visible = False
            txtNumeroParte.Text = mRepuestoABM.NumeroParte
            txtDescripcion.Text = mRepuestoABM.Descripcion
            ' El doble clic de la grilla abre la vista sin pasar los precios.
            If txtCosto.Text = "" Then
                txtCosto.Text = mRepuestoABM.PrecioCosto
                txtPublico.Text = mRepuestoABM.PrecioVenta
            End If
        End If

        Select Case mOperacion
            Case TipoOperacion.Baja
                Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTE REPUESTO?"
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                btnGuardar.Text = "Eliminar"
                btnGuardar.BackColor = Color.Firebrick
                btnGuardar.ForeColor = Color.AntiqueWhite

            Case TipoOperacion.Modificacion
                Label1.Text = "MODIFICACION DE REPUESTO"

            Case TipoOperacion.Vista
                Label1.Text = "VISTA DE REPUESTO"
                GroupBox1.Enabled = False
                GroupBox2.Enabled = False
                btnGuardar.Visible = False
                btnCancelar.Text = "Aceptar"

            Case TipoOperacion.Actualizar
                Label1.Text = "ACTUALIZAR PRECIO DEL REPUESTO"
                GroupBox1.Enabled = False
        End Select

        mCargado = True

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click

        Select Case mOperacion

            Case TipoOperacion.Alta, TipoOperacion.Modificacion, TipoOperacion.Actualizar

                ' Toma lo tecleado en txtPorcentaje aunque el foco siga en él (Mono no lo hace al leer Value).
                Me.ValidateChildren()
                Dim expresion As New Regex("^[a-zA-Z0-9\-\.]+$") 'expresión regular para validar código de barra alfanumerico y el punto
                If expresion.Matches(txtNumeroParte.Text).Count = 0 Then
                    MsgBox("Por Favor verifique que el Numero de Parte ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                    Exit Sub
                End If
                If Not IsNumeric(txtCosto.Text) OrElse Not IsNumeric(txtPublico.Text) Then
                    MsgBox("Por Favor verifique que los precios ingresados sean valores numericos.", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                    Exit Sub
                End If
                If mOperacion = TipoOperacion.Alta AndAlso cmbEquipo.SelectedIndex < 0 Then
                    MsgBox("Por Favor seleccione el Modelo de equipo del repuesto.", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                    Exit Sub
                End If

                ' Un Numero de Parte nuevo o cambiado no puede existir ya en el sistema.
                Dim nuevoNumero As Boolean = (mOperacion = TipoOperacion.Alta OrElse txtNumeroParte.Text <> mRepuestoABM.NumeroParte)
                mRepuestoABM.NumeroParte = txtNumeroParte.Text
                If nuevoNumero AndAlso mRepuestoABM.ValidarRepuesto Then
                    MsgBox("El Numero de Parte ingresado ya existe en el sistema. Por favor verifique los datos e intentelo nuevamente ", MsgBoxStyle.Critical, "Error de datos duplicados.")
                    Exit Sub
                End If

                mRepuestoABM.Descripcion = txtDescripcion.Text
                mRepuestoABM.PrecioCosto = CDbl(txtCosto.Text)
                mRepuestoABM.PrecioVenta = CDbl(txtPublico.Text)
                mRepuestoABM.Multi = txtPorcentaje.Value
                mRepuestoABM.Fecha = Date.Now.ToString("dd/MM/yyyy")

                If mOperacion = TipoOperacion.Alta Then
                    mRepuestoABM.Equipo = cmbEquipo.SelectedValue
                    mRepuestoABM.Guardar()
                    mRepuestoABM.AsociarRepuesto()
                Else
                    ' Guardar actualiza Repuestos por mId1 y PrecioRepuesto por mId (IDPrecio = IDRepuesto).
                    mRepuestoABM.IDRepuesto = mRepuestoABM.Id
                    mRepuestoABM.Guardar()
                End If

            Case TipoOperacion.Baja

                mRepuestoABM.Eliminar()
                MsgBox("El repuesto ha sido eliminado del sistema. ", MsgBoxStyle.Information, "Información del Sistema.")

        End Select

        ActualizarFormRepuestos()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Precio de lista = costo más el porcentaje, cuando el usuario cambia alguno de los dos.
    ''' </summary>
    Private Sub txtCosto_TextChanged(sender As Object, e As System.EventArgs) Handles txtCosto.TextChanged, txtPorcentaje.ValueChanged
        If mCargado AndAlso IsNumeric(txtCosto.Text) Then
            txtPublico.Text = Math.Round(CDbl(txtCosto.Text) * (1 + txtPorcentaje.Value / 100), 2)
        End If
    End Sub

    ''' <summary>
    ''' Recarga la grilla de FormRepuestos con el modelo elegido allí (o todos) y marca el stock cero.
    ''' </summary>
    Private Sub ActualizarFormRepuestos()
        Dim oRep As New Repuestos
        With FormRepuestos
            If .grdEquipos.SelectedRows.Count > 0 AndAlso .grdEquipos.SelectedRows(0).Cells(1).Value <> "TODOS     " Then
                oRep.mId = CInt(.grdEquipos.SelectedRows(0).Cells(0).Value)
                .grdRepuestos.DataSource = oRep.VerRepuestoPorEquipo()
            Else
                .grdRepuestos.DataSource = oRep.TodosRepuestos()
            End If
            .grdRepuestos.DataMember = "Repuestos, PrecioRepuestos, EquRep"
            For I = 0 To .grdRepuestos.RowCount - 1
                If .grdRepuestos.Rows(I).Cells(3).Value = "0" Then
                    .grdRepuestos.Rows(I).DefaultCellStyle.BackColor = Color.LightPink 'cambiando el color de la fila
                End If
            Next
        End With
    End Sub

End Class
