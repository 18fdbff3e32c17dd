<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImpresionPresupuestos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.comboTelefono = New System.Windows.Forms.ComboBox()
        Me.comboOrden = New System.Windows.Forms.ComboBox()
        Me.comboContacto = New System.Windows.Forms.ComboBox()
        Me.txtEmpresa = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtFechaIngreso = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdCompleta = New System.Windows.Forms.RadioButton()
        Me.rdUnEquipo = New System.Windows.Forms.RadioButton()
        Me.comboSerie = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkVerDolar = New System.Windows.Forms.CheckBox()
        Me.rdTotalPesos = New System.Windows.Forms.RadioButton()
        Me.rdTotalDolares = New System.Windows.Forms.RadioButton()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnImprimir
        '
        Me.btnImprimir.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Location = New System.Drawing.Point(464, 330)
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(4)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(124, 42)
        Me.btnImprimir.TabIndex = 62
        Me.btnImprimir.Text = "&Imprimir"
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(596, 330)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(124, 42)
        Me.Button2.TabIndex = 61
        Me.Button2.Text = "Menu Principal"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.comboTelefono)
        Me.GroupBox2.Controls.Add(Me.comboOrden)
        Me.GroupBox2.Controls.Add(Me.comboContacto)
        Me.GroupBox2.Controls.Add(Me.txtEmpresa)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtFechaIngreso)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 11)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(713, 194)
        Me.GroupBox2.TabIndex = 63
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos de la Orden a Presupuestar:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 16)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Contácto:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 16)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Teléfono:"
        '
        'comboTelefono
        '
        Me.comboTelefono.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboTelefono.FormattingEnabled = True
        Me.comboTelefono.Location = New System.Drawing.Point(140, 154)
        Me.comboTelefono.Name = "comboTelefono"
        Me.comboTelefono.Size = New System.Drawing.Size(208, 24)
        Me.comboTelefono.TabIndex = 65
        '
        'comboOrden
        '
        Me.comboOrden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOrden.FormattingEnabled = True
        Me.comboOrden.Location = New System.Drawing.Point(140, 33)
        Me.comboOrden.Name = "comboOrden"
        Me.comboOrden.Size = New System.Drawing.Size(146, 24)
        Me.comboOrden.TabIndex = 17
        '
        'comboContacto
        '
        Me.comboContacto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboContacto.FormattingEnabled = True
        Me.comboContacto.Location = New System.Drawing.Point(140, 124)
        Me.comboContacto.Name = "comboContacto"
        Me.comboContacto.Size = New System.Drawing.Size(208, 24)
        Me.comboContacto.TabIndex = 64
        '
        'txtEmpresa
        '
        Me.txtEmpresa.BackColor = System.Drawing.Color.White
        Me.txtEmpresa.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmpresa.Location = New System.Drawing.Point(140, 64)
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.ReadOnly = True
        Me.txtEmpresa.Size = New System.Drawing.Size(461, 23)
        Me.txtEmpresa.TabIndex = 16
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(4, 68)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 16)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Cliente / Empresa:"
        '
        'txtFechaIngreso
        '
        Me.txtFechaIngreso.BackColor = System.Drawing.Color.White
        Me.txtFechaIngreso.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaIngreso.Location = New System.Drawing.Point(140, 95)
        Me.txtFechaIngreso.Name = "txtFechaIngreso"
        Me.txtFechaIngreso.ReadOnly = True
        Me.txtFechaIngreso.Size = New System.Drawing.Size(146, 23)
        Me.txtFechaIngreso.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Fecha Ingreso:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Número de Orden:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdCompleta)
        Me.GroupBox1.Controls.Add(Me.rdUnEquipo)
        Me.GroupBox1.Controls.Add(Me.comboSerie)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 211)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(350, 110)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Equipos Presupuestados:"
        '
        'rdCompleta
        '
        Me.rdCompleta.AutoSize = True
        Me.rdCompleta.Checked = True
        Me.rdCompleta.Location = New System.Drawing.Point(9, 27)
        Me.rdCompleta.Name = "rdCompleta"
        Me.rdCompleta.Size = New System.Drawing.Size(135, 20)
        Me.rdCompleta.TabIndex = 0
        Me.rdCompleta.TabStop = True
        Me.rdCompleta.Text = "Orden completa"
        Me.rdCompleta.UseVisualStyleBackColor = True
        '
        'rdUnEquipo
        '
        Me.rdUnEquipo.AutoSize = True
        Me.rdUnEquipo.Location = New System.Drawing.Point(9, 60)
        Me.rdUnEquipo.Name = "rdUnEquipo"
        Me.rdUnEquipo.Size = New System.Drawing.Size(125, 20)
        Me.rdUnEquipo.TabIndex = 1
        Me.rdUnEquipo.Text = "Un equipo, serie:"
        Me.rdUnEquipo.UseVisualStyleBackColor = True
        '
        'comboSerie
        '
        Me.comboSerie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSerie.Enabled = False
        Me.comboSerie.FormattingEnabled = True
        Me.comboSerie.Location = New System.Drawing.Point(160, 58)
        Me.comboSerie.Name = "comboSerie"
        Me.comboSerie.Size = New System.Drawing.Size(180, 24)
        Me.comboSerie.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkVerDolar)
        Me.GroupBox3.Controls.Add(Me.rdTotalPesos)
        Me.GroupBox3.Controls.Add(Me.rdTotalDolares)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(370, 211)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(350, 110)
        Me.GroupBox3.TabIndex = 65
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Opciones:"
        '
        'chkVerDolar
        '
        Me.chkVerDolar.AutoSize = True
        Me.chkVerDolar.Location = New System.Drawing.Point(9, 25)
        Me.chkVerDolar.Name = "chkVerDolar"
        Me.chkVerDolar.Size = New System.Drawing.Size(230, 20)
        Me.chkVerDolar.TabIndex = 0
        Me.chkVerDolar.Text = "Mostrar cotización del dólar"
        Me.chkVerDolar.UseVisualStyleBackColor = True
        '
        'rdTotalPesos
        '
        Me.rdTotalPesos.AutoSize = True
        Me.rdTotalPesos.Checked = True
        Me.rdTotalPesos.Location = New System.Drawing.Point(9, 52)
        Me.rdTotalPesos.Name = "rdTotalPesos"
        Me.rdTotalPesos.Size = New System.Drawing.Size(130, 20)
        Me.rdTotalPesos.TabIndex = 1
        Me.rdTotalPesos.TabStop = True
        Me.rdTotalPesos.Text = "Total en pesos"
        Me.rdTotalPesos.UseVisualStyleBackColor = True
        '
        'rdTotalDolares
        '
        Me.rdTotalDolares.AutoSize = True
        Me.rdTotalDolares.Location = New System.Drawing.Point(9, 79)
        Me.rdTotalDolares.Name = "rdTotalDolares"
        Me.rdTotalDolares.Size = New System.Drawing.Size(140, 20)
        Me.rdTotalDolares.TabIndex = 2
        Me.rdTotalDolares.Text = "Total en dólares"
        Me.rdTotalDolares.UseVisualStyleBackColor = True
        '
        'FormImpresionPresupuestos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(728, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FormImpresionPresupuestos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresión de Presupuestos"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents comboOrden As System.Windows.Forms.ComboBox
    Friend WithEvents txtEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtFechaIngreso As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents comboContacto As System.Windows.Forms.ComboBox
    Friend WithEvents comboTelefono As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdCompleta As System.Windows.Forms.RadioButton
    Friend WithEvents rdUnEquipo As System.Windows.Forms.RadioButton
    Friend WithEvents comboSerie As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkVerDolar As System.Windows.Forms.CheckBox
    Friend WithEvents rdTotalPesos As System.Windows.Forms.RadioButton
    Friend WithEvents rdTotalDolares As System.Windows.Forms.RadioButton
End Class
