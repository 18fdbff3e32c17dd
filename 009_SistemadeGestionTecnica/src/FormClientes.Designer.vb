<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormClientes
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnVer = New System.Windows.Forms.Button()
        Me.btnEliminar = New System.Windows.Forms.Button()
        Me.btnModificar = New System.Windows.Forms.Button()
        Me.btnNuevo = New System.Windows.Forms.Button()
        Me.grdClientes = New System.Windows.Forms.DataGridView()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDescuentos = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.grdClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(543, 461)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(119, 36)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "&Volver al Menu"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnVer
        '
        Me.btnVer.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVer.ForeColor = System.Drawing.SystemColors.Desktop
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnVer, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_btnVer")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnVer, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnVer.Location = New System.Drawing.Point(597, 401)
        Me.btnVer.Name = "btnVer"
        Me.CNetHelpProvider.SetShowHelp(Me.btnVer, True)
        Me.btnVer.Size = New System.Drawing.Size(60, 27)
        Me.btnVer.TabIndex = 16
        Me.btnVer.Text = "Ver"
        Me.btnVer.UseVisualStyleBackColor = True
        '
        'btnEliminar
        '
        Me.btnEliminar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnEliminar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnEliminar, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_btnEliminar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnEliminar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnEliminar.Location = New System.Drawing.Point(538, 402)
        Me.btnEliminar.Name = "btnEliminar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnEliminar, True)
        Me.btnEliminar.Size = New System.Drawing.Size(125, 26)
        Me.btnEliminar.TabIndex = 15
        Me.btnEliminar.Text = "Eliminar Cliente"
        Me.btnEliminar.UseVisualStyleBackColor = False
        '
        'btnModificar
        '
        Me.btnModificar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnModificar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnModificar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnModificar, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_btnModificar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnModificar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnModificar.Location = New System.Drawing.Point(413, 402)
        Me.btnModificar.Name = "btnModificar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnModificar, True)
        Me.btnModificar.Size = New System.Drawing.Size(125, 26)
        Me.btnModificar.TabIndex = 14
        Me.btnModificar.Text = "Modificar Cliente"
        Me.btnModificar.UseVisualStyleBackColor = False
        '
        'btnNuevo
        '
        Me.btnNuevo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnNuevo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnNuevo, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnNuevo, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnNuevo.Location = New System.Drawing.Point(288, 402)
        Me.btnNuevo.Name = "btnNuevo"
        Me.CNetHelpProvider.SetShowHelp(Me.btnNuevo, True)
        Me.btnNuevo.Size = New System.Drawing.Size(125, 26)
        Me.btnNuevo.TabIndex = 13
        Me.btnNuevo.Text = "Nuevo Cliente"
        Me.btnNuevo.UseVisualStyleBackColor = False
        '
        'grdClientes
        '
        Me.grdClientes.AllowUserToAddRows = False
        Me.grdClientes.AllowUserToDeleteRows = False
        Me.grdClientes.AllowUserToOrderColumns = True
        Me.grdClientes.AllowUserToResizeColumns = False
        Me.grdClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdClientes.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdClientes.DefaultCellStyle = DataGridViewCellStyle5
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdClientes, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_grdClientes")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdClientes, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdClientes.Location = New System.Drawing.Point(14, 68)
        Me.grdClientes.Name = "grdClientes"
        Me.grdClientes.ReadOnly = True
        Me.grdClientes.RowHeadersVisible = False
        Me.grdClientes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CNetHelpProvider.SetShowHelp(Me.grdClientes, True)
        Me.grdClientes.Size = New System.Drawing.Size(648, 328)
        Me.grdClientes.TabIndex = 12
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(276, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 25)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = " CLIENTES"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(232, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 18)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "(Alta / Baja / Modificación)"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(198, 23)
        Me.TextBox1.TabIndex = 45
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(232, 22)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 26)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Buscar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 446)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 56)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Busqueda Rápida:"
        '
        'btnDescuentos
        '
        Me.btnDescuentos.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnDescuentos.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDescuentos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDescuentos.Location = New System.Drawing.Point(110, 402)
        Me.btnDescuentos.Name = "btnDescuentos"
        Me.btnDescuentos.Size = New System.Drawing.Size(178, 26)
        Me.btnDescuentos.TabIndex = 49
        Me.btnDescuentos.Text = "Descuentos / Aumentos"
        Me.btnDescuentos.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(407, 461)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 36)
        Me.Button3.TabIndex = 48
        Me.Button3.Text = "Mostrar Todos"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'FormClientes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.MenuBar
        Me.ClientSize = New System.Drawing.Size(675, 512)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDescuentos)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnModificar)
        Me.Controls.Add(Me.btnNuevo)
        Me.Controls.Add(Me.grdClientes)
        Me.Controls.Add(Me.btnVer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_FormClientes.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormClientes"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ABM-Clientes"
        CType(Me.grdClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnVer As System.Windows.Forms.Button
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents btnModificar As System.Windows.Forms.Button
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents grdClientes As System.Windows.Forms.DataGridView
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnDescuentos As System.Windows.Forms.Button
End Class
