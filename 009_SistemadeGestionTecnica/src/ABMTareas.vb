Imports CapaNegocio

''' <summary>
''' Alta, baja y modificación de una tarea frecuente. Lo abre FormTareas, cuya grilla se recarga al
''' guardar.
''' </summary>
Public Class ABMTareas

#Region "PROPIEDADES"

    ''' <summary>
    ''' Set by the caller through Operacion before the form is shown. Load picks the title and
    ''' controls from it, and btnGuardar dispatches on it. If it is left at 0, it matches no case:
    ''' nothing is set up, and Guardar only reloads the FormTareas grid and closes.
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
    ''' In Baja and Modificacion, Load creates no Tareas, so the caller must set this and fill
    ''' txtTarea first. Only Alta makes a new one and clears the box.
    ''' </summary>
    Friend Property TareaAEditar As Tareas
        Get
            Return mTareaABM
        End Get
        Set(value As Tareas)
            mTareaABM = value
        End Set
    End Property

#End Region

#Region "VARIABLES"

    Private mOperacion As TipoOperacion
    Private mTareaABM As Tareas

#End Region

    Private Sub ABMTareas_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Select Case mOperacion
            Case TipoOperacion.Alta
                TareaAEditar = New Tareas
                txtTarea.Text = ""
                Label1.Text = "ALTA DE TAREA"

            Case TipoOperacion.Baja
                Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTA TAREA?"
                txtTarea.Enabled = False
                btnGuardar.Text = "Eliminar"
                btnGuardar.BackColor = Color.Firebrick
                btnGuardar.ForeColor = Color.AntiqueWhite

            Case TipoOperacion.Modificacion
                Label1.Text = "MODIFICACION DE TAREA"
        End Select

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click

        Select Case mOperacion

            Case TipoOperacion.Alta, TipoOperacion.Modificacion

                ' Whitespace-only text is rejected and the form stays open. Accepted text is
                ' stored untrimmed.
                If txtTarea.Text.Trim = "" Then
                    MsgBox("Por Favor ingrese la descripción de la Tarea.", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                    Exit Sub
                End If

                mTareaABM.Descripcion = txtTarea.Text
                mTareaABM.Guardar()

            Case TipoOperacion.Baja

                ' There is no further prompt here; the question set as the title in Load is the
                ' only confirmation.
                mTareaABM.Eliminar()
                MsgBox("La tarea ha sido eliminada del sistema. ", MsgBoxStyle.Information, "Información del Sistema.")

        End Select

        ' Runs after every branch, including Baja, so the default FormTareas instance shows the
        ' change before this form closes.
        FormTareas.ActualizarGrilla()
        Me.Close()

    End Sub

End Class
