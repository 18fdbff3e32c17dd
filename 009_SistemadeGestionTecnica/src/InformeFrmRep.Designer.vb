<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InformeFrmRep
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupEquipo = New System.Windows.Forms.GroupBox()
        Me.lblOrden = New System.Windows.Forms.Label()
        Me.txtOrden = New System.Windows.Forms.TextBox()
        Me.lblSerie = New System.Windows.Forms.Label()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.lblEquipo = New System.Windows.Forms.Label()
        Me.txtEquipo = New System.Windows.Forms.TextBox()
        Me.lblCN = New System.Windows.Forms.Label()
        Me.txtCN = New System.Windows.Forms.TextBox()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.txtCliente = New System.Windows.Forms.TextBox()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.txtEstado = New System.Windows.Forms.TextBox()
        Me.lblIngreso = New System.Windows.Forms.Label()
        Me.txtIngreso = New System.Windows.Forms.TextBox()
        Me.lblFalla = New System.Windows.Forms.Label()
        Me.txtFalla = New System.Windows.Forms.TextBox()
        Me.lblObservacion = New System.Windows.Forms.Label()
        Me.txtObservacion = New System.Windows.Forms.TextBox()
        Me.lblVisto = New System.Windows.Forms.Label()
        Me.txtVisto = New System.Windows.Forms.TextBox()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.GroupEquipo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "OBSERVACION INTERNA"
        '
        'GroupEquipo
        '
        Me.GroupEquipo.Controls.Add(Me.lblOrden)
        Me.GroupEquipo.Controls.Add(Me.txtOrden)
        Me.GroupEquipo.Controls.Add(Me.lblSerie)
        Me.GroupEquipo.Controls.Add(Me.txtSerie)
        Me.GroupEquipo.Controls.Add(Me.lblEquipo)
        Me.GroupEquipo.Controls.Add(Me.txtEquipo)
        Me.GroupEquipo.Controls.Add(Me.lblCN)
        Me.GroupEquipo.Controls.Add(Me.txtCN)
        Me.GroupEquipo.Controls.Add(Me.lblCliente)
        Me.GroupEquipo.Controls.Add(Me.txtCliente)
        Me.GroupEquipo.Controls.Add(Me.lblEstado)
        Me.GroupEquipo.Controls.Add(Me.txtEstado)
        Me.GroupEquipo.Controls.Add(Me.lblIngreso)
        Me.GroupEquipo.Controls.Add(Me.txtIngreso)
        Me.GroupEquipo.Controls.Add(Me.lblFalla)
        Me.GroupEquipo.Controls.Add(Me.txtFalla)
        Me.GroupEquipo.Controls.Add(Me.lblObservacion)
        Me.GroupEquipo.Controls.Add(Me.txtObservacion)
        Me.GroupEquipo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEquipo.Location = New System.Drawing.Point(12, 45)
        Me.GroupEquipo.Name = "GroupEquipo"
        Me.GroupEquipo.Size = New System.Drawing.Size(536, 255)
        Me.GroupEquipo.TabIndex = 1
        Me.GroupEquipo.TabStop = False
        Me.GroupEquipo.Text = "Reparación:"
        '
        'lblOrden
        '
        Me.lblOrden.AutoSize = True
        Me.lblOrden.Location = New System.Drawing.Point(15, 28)
        Me.lblOrden.Name = "lblOrden"
        Me.lblOrden.Size = New System.Drawing.Size(48, 14)
        Me.lblOrden.TabIndex = 2
        Me.lblOrden.Text = "Orden:"
        '
        'txtOrden
        '
        Me.txtOrden.Location = New System.Drawing.Point(120, 25)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.ReadOnly = True
        Me.txtOrden.Size = New System.Drawing.Size(120, 22)
        Me.txtOrden.TabIndex = 3
        '
        'lblSerie
        '
        Me.lblSerie.AutoSize = True
        Me.lblSerie.Location = New System.Drawing.Point(265, 28)
        Me.lblSerie.Name = "lblSerie"
        Me.lblSerie.Size = New System.Drawing.Size(48, 14)
        Me.lblSerie.TabIndex = 4
        Me.lblSerie.Text = "Serie:"
        '
        'txtSerie
        '
        Me.txtSerie.Location = New System.Drawing.Point(340, 25)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.txtSerie.Size = New System.Drawing.Size(180, 22)
        Me.txtSerie.TabIndex = 5
        '
        'lblEquipo
        '
        Me.lblEquipo.AutoSize = True
        Me.lblEquipo.Location = New System.Drawing.Point(15, 58)
        Me.lblEquipo.Name = "lblEquipo"
        Me.lblEquipo.Size = New System.Drawing.Size(56, 14)
        Me.lblEquipo.TabIndex = 6
        Me.lblEquipo.Text = "Equipo:"
        '
        'txtEquipo
        '
        Me.txtEquipo.Location = New System.Drawing.Point(120, 55)
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.ReadOnly = True
        Me.txtEquipo.Size = New System.Drawing.Size(120, 22)
        Me.txtEquipo.TabIndex = 7
        '
        'lblCN
        '
        Me.lblCN.AutoSize = True
        Me.lblCN.Location = New System.Drawing.Point(265, 58)
        Me.lblCN.Name = "lblCN"
        Me.lblCN.Size = New System.Drawing.Size(24, 14)
        Me.lblCN.TabIndex = 8
        Me.lblCN.Text = "CN:"
        '
        'txtCN
        '
        Me.txtCN.Location = New System.Drawing.Point(340, 55)
        Me.txtCN.Name = "txtCN"
        Me.txtCN.ReadOnly = True
        Me.txtCN.Size = New System.Drawing.Size(180, 22)
        Me.txtCN.TabIndex = 9
        '
        'lblCliente
        '
        Me.lblCliente.AutoSize = True
        Me.lblCliente.Location = New System.Drawing.Point(15, 88)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(64, 14)
        Me.lblCliente.TabIndex = 10
        Me.lblCliente.Text = "Empresa:"
        '
        'txtCliente
        '
        Me.txtCliente.Location = New System.Drawing.Point(120, 85)
        Me.txtCliente.Name = "txtCliente"
        Me.txtCliente.ReadOnly = True
        Me.txtCliente.Size = New System.Drawing.Size(405, 22)
        Me.txtCliente.TabIndex = 11
        '
        'lblEstado
        '
        Me.lblEstado.AutoSize = True
        Me.lblEstado.Location = New System.Drawing.Point(15, 118)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(56, 14)
        Me.lblEstado.TabIndex = 12
        Me.lblEstado.Text = "Estado:"
        '
        'txtEstado
        '
        Me.txtEstado.Location = New System.Drawing.Point(120, 115)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(120, 22)
        Me.txtEstado.TabIndex = 13
        '
        'lblIngreso
        '
        Me.lblIngreso.AutoSize = True
        Me.lblIngreso.Location = New System.Drawing.Point(265, 118)
        Me.lblIngreso.Name = "lblIngreso"
        Me.lblIngreso.Size = New System.Drawing.Size(64, 14)
        Me.lblIngreso.TabIndex = 14
        Me.lblIngreso.Text = "Ingreso:"
        '
        'txtIngreso
        '
        Me.txtIngreso.Location = New System.Drawing.Point(340, 115)
        Me.txtIngreso.Name = "txtIngreso"
        Me.txtIngreso.ReadOnly = True
        Me.txtIngreso.Size = New System.Drawing.Size(180, 22)
        Me.txtIngreso.TabIndex = 15
        '
        'lblFalla
        '
        Me.lblFalla.AutoSize = True
        Me.lblFalla.Location = New System.Drawing.Point(15, 148)
        Me.lblFalla.Name = "lblFalla"
        Me.lblFalla.Size = New System.Drawing.Size(48, 14)
        Me.lblFalla.TabIndex = 16
        Me.lblFalla.Text = "Falla:"
        '
        'txtFalla
        '
        Me.txtFalla.Location = New System.Drawing.Point(120, 145)
        Me.txtFalla.Multiline = True
        Me.txtFalla.Name = "txtFalla"
        Me.txtFalla.ReadOnly = True
        Me.txtFalla.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFalla.Size = New System.Drawing.Size(405, 44)
        Me.txtFalla.TabIndex = 17
        '
        'lblObservacion
        '
        Me.lblObservacion.AutoSize = True
        Me.lblObservacion.Location = New System.Drawing.Point(15, 200)
        Me.lblObservacion.Name = "lblObservacion"
        Me.lblObservacion.Size = New System.Drawing.Size(96, 14)
        Me.lblObservacion.TabIndex = 18
        Me.lblObservacion.Text = "Observación:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(120, 197)
        Me.txtObservacion.Multiline = True
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.ReadOnly = True
        Me.txtObservacion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacion.Size = New System.Drawing.Size(405, 44)
        Me.txtObservacion.TabIndex = 19
        '
        'lblVisto
        '
        Me.lblVisto.AutoSize = True
        Me.lblVisto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVisto.Location = New System.Drawing.Point(12, 305)
        Me.lblVisto.Name = "lblVisto"
        Me.lblVisto.Size = New System.Drawing.Size(160, 14)
        Me.lblVisto.TabIndex = 20
        Me.lblVisto.Text = "Observación Interna:"
        '
        'txtVisto
        '
        Me.txtVisto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVisto.Location = New System.Drawing.Point(12, 325)
        Me.txtVisto.Multiline = True
        Me.txtVisto.Name = "txtVisto"
        Me.txtVisto.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtVisto.Size = New System.Drawing.Size(536, 90)
        Me.txtVisto.TabIndex = 21
        '
        'btnGuardar
        '
        Me.btnGuardar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuardar.Location = New System.Drawing.Point(361, 440)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(89, 30)
        Me.btnGuardar.TabIndex = 22
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Location = New System.Drawing.Point(459, 440)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(89, 30)
        Me.btnCancelar.TabIndex = 23
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'InformeFrmRep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(560, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.txtVisto)
        Me.Controls.Add(Me.lblVisto)
        Me.Controls.Add(Me.GroupEquipo)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "InformeFrmRep"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Observación Interna de la Reparación"
        Me.GroupEquipo.ResumeLayout(False)
        Me.GroupEquipo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupEquipo As System.Windows.Forms.GroupBox
    Friend WithEvents lblOrden As System.Windows.Forms.Label
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents lblSerie As System.Windows.Forms.Label
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents lblEquipo As System.Windows.Forms.Label
    Friend WithEvents txtEquipo As System.Windows.Forms.TextBox
    Friend WithEvents lblCN As System.Windows.Forms.Label
    Friend WithEvents txtCN As System.Windows.Forms.TextBox
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents txtCliente As System.Windows.Forms.TextBox
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents txtEstado As System.Windows.Forms.TextBox
    Friend WithEvents lblIngreso As System.Windows.Forms.Label
    Friend WithEvents txtIngreso As System.Windows.Forms.TextBox
    Friend WithEvents lblFalla As System.Windows.Forms.Label
    Friend WithEvents txtFalla As System.Windows.Forms.TextBox
    Friend WithEvents lblObservacion As System.Windows.Forms.Label
    Friend WithEvents txtObservacion As System.Windows.Forms.TextBox
    Friend WithEvents lblVisto As System.Windows.Forms.Label
    Friend WithEvents txtVisto As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
End Class
