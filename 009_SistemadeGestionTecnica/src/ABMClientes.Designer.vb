<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ABMClientes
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
        Me.txtRazonSocial = New System.Windows.Forms.TextBox()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.btnModificarContacto = New System.Windows.Forms.Button()
        Me.btnEliminarContacto = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnAgregarContacto = New System.Windows.Forms.Button()
        Me.grdContactos = New System.Windows.Forms.DataGridView()
        Me.btnModificarDireccion = New System.Windows.Forms.Button()
        Me.btnEliminarDireccion = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnAgregarDireccion = New System.Windows.Forms.Button()
        Me.grdDireccion = New System.Windows.Forms.DataGridView()
        Me.btnModificarTelefono = New System.Windows.Forms.Button()
        Me.btnEliminarTelefono = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnAgregarTelefono = New System.Windows.Forms.Button()
        Me.grdTelefonos = New System.Windows.Forms.DataGridView()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grdContactos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdDireccion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grdTelefonos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtRazonSocial, "Pantallas Interfaz_Form_ABMClientes.htm#ABMClientes_txtRazonSocial")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtRazonSocial, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtRazonSocial.Location = New System.Drawing.Point(149, 37)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.CNetHelpProvider.SetShowHelp(Me.txtRazonSocial, True)
        Me.txtRazonSocial.Size = New System.Drawing.Size(330, 27)
        Me.txtRazonSocial.TabIndex = 61
        '
        'txtId
        '
        Me.txtId.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtId, "Pantallas Interfaz_Form_ABMClientes.htm#ABMClientes_txtId")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtId, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtId.Location = New System.Drawing.Point(732, 13)
        Me.txtId.Name = "txtId"
        Me.CNetHelpProvider.SetShowHelp(Me.txtId, True)
        Me.txtId.Size = New System.Drawing.Size(36, 22)
        Me.txtId.TabIndex = 78
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "Pantallas Interfaz_Form_ABMClientes.htm#ABMClientes_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(24, 41)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(119, 18)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Razon Social:"
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.lblID, "Pantallas Interfaz_Form_ABMClientes.htm#ABMClientes_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.lblID, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblID.Location = New System.Drawing.Point(706, 17)
        Me.lblID.Name = "lblID"
        Me.CNetHelpProvider.SetShowHelp(Me.lblID, True)
        Me.lblID.Size = New System.Drawing.Size(25, 14)
        Me.lblID.TabIndex = 74
        Me.lblID.Text = "Id:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "Pantallas Interfaz_Form_ABMClientes.htm#ABMClientes_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(12, 13)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(66, 18)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Label1"
        '
        'btnCancelar
        '
        Me.btnCancelar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCancelar, "Pantallas Interfaz_Form_ABMClientes.htm#ABMClientes_btnCancelar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCancelar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancelar.Location = New System.Drawing.Point(659, 497)
        Me.btnCancelar.Name = "btnCancelar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCancelar, True)
        Me.btnCancelar.Size = New System.Drawing.Size(116, 31)
        Me.btnCancelar.TabIndex = 72
        Me.btnCancelar.Text = "Salir"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGuardar
        '
        Me.btnGuardar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnGuardar, "Pantallas Interfaz_Form_ABMClientes.htm#ABMClientes_btnGuardar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnGuardar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnGuardar.Location = New System.Drawing.Point(536, 497)
        Me.btnGuardar.Name = "btnGuardar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnGuardar, True)
        Me.btnGuardar.Size = New System.Drawing.Size(117, 31)
        Me.btnGuardar.TabIndex = 71
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'btnModificarContacto
        '
        Me.btnModificarContacto.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnModificarContacto.Location = New System.Drawing.Point(173, 168)
        Me.btnModificarContacto.Name = "btnModificarContacto"
        Me.btnModificarContacto.Size = New System.Drawing.Size(75, 29)
        Me.btnModificarContacto.TabIndex = 17
        Me.btnModificarContacto.Text = "Modificar"
        Me.btnModificarContacto.UseVisualStyleBackColor = False
        '
        'btnEliminarContacto
        '
        Me.btnEliminarContacto.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnEliminarContacto.Location = New System.Drawing.Point(92, 168)
        Me.btnEliminarContacto.Name = "btnEliminarContacto"
        Me.btnEliminarContacto.Size = New System.Drawing.Size(75, 29)
        Me.btnEliminarContacto.TabIndex = 16
        Me.btnEliminarContacto.Text = "Eliminar"
        Me.btnEliminarContacto.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnModificarContacto)
        Me.GroupBox3.Controls.Add(Me.btnEliminarContacto)
        Me.GroupBox3.Controls.Add(Me.btnAgregarContacto)
        Me.GroupBox3.Controls.Add(Me.grdContactos)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(15, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(503, 209)
        Me.GroupBox3.TabIndex = 79
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Contactos"
        '
        'btnAgregarContacto
        '
        Me.btnAgregarContacto.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnAgregarContacto.Location = New System.Drawing.Point(11, 168)
        Me.btnAgregarContacto.Name = "btnAgregarContacto"
        Me.btnAgregarContacto.Size = New System.Drawing.Size(75, 29)
        Me.btnAgregarContacto.TabIndex = 15
        Me.btnAgregarContacto.Text = "Agregar"
        Me.btnAgregarContacto.UseVisualStyleBackColor = False
        '
        'grdContactos
        '
        Me.grdContactos.AllowUserToOrderColumns = True
        Me.grdContactos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdContactos.Location = New System.Drawing.Point(6, 19)
        Me.grdContactos.MultiSelect = False
        Me.grdContactos.Name = "grdContactos"
        Me.grdContactos.ReadOnly = True
        Me.grdContactos.Size = New System.Drawing.Size(491, 141)
        Me.grdContactos.TabIndex = 18
        '
        'btnModificarDireccion
        '
        Me.btnModificarDireccion.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnModificarDireccion.Location = New System.Drawing.Point(173, 155)
        Me.btnModificarDireccion.Name = "btnModificarDireccion"
        Me.btnModificarDireccion.Size = New System.Drawing.Size(75, 29)
        Me.btnModificarDireccion.TabIndex = 17
        Me.btnModificarDireccion.Text = "Modificar"
        Me.btnModificarDireccion.UseVisualStyleBackColor = False
        '
        'btnEliminarDireccion
        '
        Me.btnEliminarDireccion.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnEliminarDireccion.Location = New System.Drawing.Point(92, 155)
        Me.btnEliminarDireccion.Name = "btnEliminarDireccion"
        Me.btnEliminarDireccion.Size = New System.Drawing.Size(75, 29)
        Me.btnEliminarDireccion.TabIndex = 16
        Me.btnEliminarDireccion.Text = "Eliminar"
        Me.btnEliminarDireccion.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnModificarDireccion)
        Me.GroupBox1.Controls.Add(Me.btnEliminarDireccion)
        Me.GroupBox1.Controls.Add(Me.btnAgregarDireccion)
        Me.GroupBox1.Controls.Add(Me.grdDireccion)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(763, 193)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dirección"
        '
        'btnAgregarDireccion
        '
        Me.btnAgregarDireccion.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnAgregarDireccion.Location = New System.Drawing.Point(11, 155)
        Me.btnAgregarDireccion.Name = "btnAgregarDireccion"
        Me.btnAgregarDireccion.Size = New System.Drawing.Size(75, 29)
        Me.btnAgregarDireccion.TabIndex = 15
        Me.btnAgregarDireccion.Text = "Agregar"
        Me.btnAgregarDireccion.UseVisualStyleBackColor = False
        '
        'grdDireccion
        '
        Me.grdDireccion.AllowUserToOrderColumns = True
        Me.grdDireccion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDireccion.Location = New System.Drawing.Point(6, 19)
        Me.grdDireccion.MultiSelect = False
        Me.grdDireccion.Name = "grdDireccion"
        Me.grdDireccion.ReadOnly = True
        Me.grdDireccion.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdDireccion.Size = New System.Drawing.Size(751, 124)
        Me.grdDireccion.TabIndex = 18
        '
        'btnModificarTelefono
        '
        Me.btnModificarTelefono.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnModificarTelefono.Location = New System.Drawing.Point(168, 168)
        Me.btnModificarTelefono.Name = "btnModificarTelefono"
        Me.btnModificarTelefono.Size = New System.Drawing.Size(75, 29)
        Me.btnModificarTelefono.TabIndex = 17
        Me.btnModificarTelefono.Text = "Modificar"
        Me.btnModificarTelefono.UseVisualStyleBackColor = False
        '
        'btnEliminarTelefono
        '
        Me.btnEliminarTelefono.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnEliminarTelefono.Location = New System.Drawing.Point(87, 168)
        Me.btnEliminarTelefono.Name = "btnEliminarTelefono"
        Me.btnEliminarTelefono.Size = New System.Drawing.Size(75, 29)
        Me.btnEliminarTelefono.TabIndex = 16
        Me.btnEliminarTelefono.Text = "Eliminar"
        Me.btnEliminarTelefono.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnModificarTelefono)
        Me.GroupBox2.Controls.Add(Me.btnEliminarTelefono)
        Me.GroupBox2.Controls.Add(Me.btnAgregarTelefono)
        Me.GroupBox2.Controls.Add(Me.grdTelefonos)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(524, 279)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(251, 209)
        Me.GroupBox2.TabIndex = 81
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Teléfonos"
        '
        'btnAgregarTelefono
        '
        Me.btnAgregarTelefono.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnAgregarTelefono.Location = New System.Drawing.Point(6, 168)
        Me.btnAgregarTelefono.Name = "btnAgregarTelefono"
        Me.btnAgregarTelefono.Size = New System.Drawing.Size(75, 29)
        Me.btnAgregarTelefono.TabIndex = 15
        Me.btnAgregarTelefono.Text = "Agregar"
        Me.btnAgregarTelefono.UseVisualStyleBackColor = False
        '
        'grdTelefonos
        '
        Me.grdTelefonos.AllowUserToOrderColumns = True
        Me.grdTelefonos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdTelefonos.Location = New System.Drawing.Point(6, 20)
        Me.grdTelefonos.MultiSelect = False
        Me.grdTelefonos.Name = "grdTelefonos"
        Me.grdTelefonos.ReadOnly = True
        Me.grdTelefonos.Size = New System.Drawing.Size(239, 140)
        Me.grdTelefonos.TabIndex = 18
        '
        'ABMClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtRazonSocial)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_ABMClientes.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "ABMClientes"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Formulario Alta Baja y Modificaciones de Clientes."
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.grdContactos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grdDireccion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.grdTelefonos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents btnModificarContacto As System.Windows.Forms.Button
    Friend WithEvents btnEliminarContacto As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAgregarContacto As System.Windows.Forms.Button
    Friend WithEvents grdContactos As System.Windows.Forms.DataGridView
    Friend WithEvents btnModificarDireccion As System.Windows.Forms.Button
    Friend WithEvents btnEliminarDireccion As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAgregarDireccion As System.Windows.Forms.Button
    Friend WithEvents grdDireccion As System.Windows.Forms.DataGridView
    Friend WithEvents btnModificarTelefono As System.Windows.Forms.Button
    Friend WithEvents btnEliminarTelefono As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAgregarTelefono As System.Windows.Forms.Button
    Friend WithEvents grdTelefonos As System.Windows.Forms.DataGridView

End Class
