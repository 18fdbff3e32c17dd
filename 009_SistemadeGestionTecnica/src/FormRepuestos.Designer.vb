<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRepuestos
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnEliminar = New System.Windows.Forms.Button
        Me.btnModificar = New System.Windows.Forms.Button
        Me.btnNuevo = New System.Windows.Forms.Button
        Me.grdRepuestos = New System.Windows.Forms.DataGridView
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.grdEquipos = New System.Windows.Forms.DataGridView
        Me.btnBuscar = New System.Windows.Forms.Button
        Me.btnVista = New System.Windows.Forms.Button
        Me.btnActualizar = New System.Windows.Forms.Button
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.grdRepuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(656, 510)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(124, 36)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "&Volver al Menu"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnEliminar
        '
        Me.btnEliminar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnEliminar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnEliminar, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnEliminar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnEliminar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnEliminar.Location = New System.Drawing.Point(375, 463)
        Me.btnEliminar.Name = "btnEliminar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnEliminar, True)
        Me.btnEliminar.Size = New System.Drawing.Size(100, 26)
        Me.btnEliminar.TabIndex = 33
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.UseVisualStyleBackColor = False
        '
        'btnModificar
        '
        Me.btnModificar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnModificar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnModificar, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnModificar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnModificar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnModificar.Location = New System.Drawing.Point(577, 463)
        Me.btnModificar.Name = "btnModificar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnModificar, True)
        Me.btnModificar.Size = New System.Drawing.Size(100, 26)
        Me.btnModificar.TabIndex = 32
        Me.btnModificar.Text = "Modificar"
        Me.btnModificar.UseVisualStyleBackColor = False
        '
        'btnNuevo
        '
        Me.btnNuevo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnNuevo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnNuevo, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnNuevo, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnNuevo.Location = New System.Drawing.Point(274, 463)
        Me.btnNuevo.Name = "btnNuevo"
        Me.CNetHelpProvider.SetShowHelp(Me.btnNuevo, True)
        Me.btnNuevo.Size = New System.Drawing.Size(100, 26)
        Me.btnNuevo.TabIndex = 31
        Me.btnNuevo.Text = "Nuevo"
        Me.btnNuevo.UseVisualStyleBackColor = False
        '
        'grdRepuestos
        '
        Me.grdRepuestos.AllowUserToAddRows = False
        Me.grdRepuestos.AllowUserToDeleteRows = False
        Me.grdRepuestos.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdRepuestos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdRepuestos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRepuestos.DefaultCellStyle = DataGridViewCellStyle2
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdRepuestos, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_grdRepuestos")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdRepuestos, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdRepuestos.Location = New System.Drawing.Point(132, 38)
        Me.grdRepuestos.Name = "grdRepuestos"
        Me.grdRepuestos.ReadOnly = True
        Me.grdRepuestos.RowHeadersVisible = False
        Me.grdRepuestos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.CNetHelpProvider.SetShowHelp(Me.grdRepuestos, True)
        Me.grdRepuestos.Size = New System.Drawing.Size(660, 423)
        Me.grdRepuestos.TabIndex = 30
        Me.CNetHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'grdEquipos
        '
        Me.grdEquipos.AllowUserToAddRows = False
        Me.grdEquipos.AllowUserToDeleteRows = False
        Me.grdEquipos.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.grdEquipos.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEquipos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grdEquipos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEquipos.DefaultCellStyle = DataGridViewCellStyle4
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdEquipos, "Pantallas Interfaz_Form_FormEquipos.htm#FormEquipos_grdEquipos")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdEquipos, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdEquipos.Location = New System.Drawing.Point(6, 38)
        Me.grdEquipos.MultiSelect = False
        Me.grdEquipos.Name = "grdEquipos"
        Me.grdEquipos.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEquipos.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grdEquipos.RowHeadersVisible = False
        Me.grdEquipos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdEquipos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.ColumnHeaderSelect
        Me.CNetHelpProvider.SetShowHelp(Me.grdEquipos, True)
        Me.grdEquipos.Size = New System.Drawing.Size(123, 423)
        Me.grdEquipos.TabIndex = 51
        '
        'btnBuscar
        '
        Me.btnBuscar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnBuscar, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnBuscar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnBuscar.Location = New System.Drawing.Point(253, 15)
        Me.btnBuscar.Name = "btnBuscar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnBuscar, True)
        Me.btnBuscar.Size = New System.Drawing.Size(100, 36)
        Me.btnBuscar.TabIndex = 53
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'btnVista
        '
        Me.btnVista.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnVista.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnVista, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnVista, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnVista.Location = New System.Drawing.Point(678, 463)
        Me.btnVista.Name = "btnVista"
        Me.CNetHelpProvider.SetShowHelp(Me.btnVista, True)
        Me.btnVista.Size = New System.Drawing.Size(102, 26)
        Me.btnVista.TabIndex = 55
        Me.btnVista.Text = "Vista"
        Me.btnVista.UseVisualStyleBackColor = False
        '
        'btnActualizar
        '
        Me.btnActualizar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnActualizar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnActualizar, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnActualizar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnActualizar.Location = New System.Drawing.Point(476, 463)
        Me.btnActualizar.Name = "btnActualizar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnActualizar, True)
        Me.btnActualizar.Size = New System.Drawing.Size(100, 26)
        Me.btnActualizar.TabIndex = 56
        Me.btnActualizar.Text = "Actualizar"
        Me.btnActualizar.UseVisualStyleBackColor = False
        '
        'btnImprimir
        '
        Me.btnImprimir.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnImprimir.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnImprimir, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnImprimir, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnImprimir.Location = New System.Drawing.Point(526, 510)
        Me.btnImprimir.Name = "btnImprimir"
        Me.CNetHelpProvider.SetShowHelp(Me.btnImprimir, True)
        Me.btnImprimir.Size = New System.Drawing.Size(124, 36)
        Me.btnImprimir.TabIndex = 57
        Me.btnImprimir.Text = "&Consultar Stock"
        Me.btnImprimir.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(196, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(533, 23)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "REPUESTOS UTILIZADOS POR MODELOS DE EQUIPOS"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(14, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(224, 23)
        Me.TextBox1.TabIndex = 52
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnBuscar)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(12, 495)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(368, 58)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ingresar Número de Parte:"
        '
        'FormRepuestos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(806, 578)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnActualizar)
        Me.Controls.Add(Me.btnVista)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grdEquipos)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnModificar)
        Me.Controls.Add(Me.btnNuevo)
        Me.Controls.Add(Me.grdRepuestos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_FormRepuestos.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FormRepuestos"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ABM Repuestos"
        CType(Me.grdRepuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents btnModificar As System.Windows.Forms.Button
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents grdRepuestos As System.Windows.Forms.DataGridView
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grdEquipos As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnVista As System.Windows.Forms.Button
    Friend WithEvents btnActualizar As System.Windows.Forms.Button
    Friend WithEvents btnImprimir As System.Windows.Forms.Button

End Class
