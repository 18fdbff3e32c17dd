<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormReparaciones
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormReparaciones))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnVer = New System.Windows.Forms.Button()
        Me.btnEliminar = New System.Windows.Forms.Button()
        Me.btnModificar = New System.Windows.Forms.Button()
        Me.btnNuevo = New System.Windows.Forms.Button()
        Me.grdReparaciones = New System.Windows.Forms.DataGridView()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.btnVisto = New System.Windows.Forms.Button()
        Me.grdClientes = New System.Windows.Forms.DataGridView()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupEmpresa = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupSerie = New System.Windows.Forms.GroupBox()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.GroupOrden = New System.Windows.Forms.GroupBox()
        Me.txtOrden = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TpSerie = New System.Windows.Forms.TabPage()
        Me.TpEmpresa = New System.Windows.Forms.TabPage()
        Me.TpOrden = New System.Windows.Forms.TabPage()
        Me.TableAdapterManager1 = New Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager()
        Me.TableAdapterManager2 = New Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager()
        CType(Me.grdReparaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupEmpresa.SuspendLayout()
        Me.GroupSerie.SuspendLayout()
        Me.GroupOrden.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TpSerie.SuspendLayout()
        Me.TpEmpresa.SuspendLayout()
        Me.TpOrden.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnVer
        '
        Me.btnVer.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnVer.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnVer, "Pantallas Interfaz_Form_FormReparaciones.htm#FormReparaciones_btnVer")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnVer, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnVer.Location = New System.Drawing.Point(744, 456)
        Me.btnVer.Margin = New System.Windows.Forms.Padding(4)
        Me.btnVer.Name = "btnVer"
        Me.CNetHelpProvider.SetShowHelp(Me.btnVer, True)
        Me.btnVer.Size = New System.Drawing.Size(80, 28)
        Me.btnVer.TabIndex = 36
        Me.btnVer.Text = "Ver"
        Me.btnVer.UseVisualStyleBackColor = False
        '
        'btnEliminar
        '
        Me.btnEliminar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnEliminar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnEliminar, "Pantallas Interfaz_Form_FormReparaciones.htm#FormReparaciones_btnEliminar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnEliminar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnEliminar.Location = New System.Drawing.Point(662, 456)
        Me.btnEliminar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEliminar.Name = "btnEliminar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnEliminar, True)
        Me.btnEliminar.Size = New System.Drawing.Size(80, 28)
        Me.btnEliminar.TabIndex = 35
        Me.btnEliminar.Text = "Eliminar"
        Me.btnEliminar.UseVisualStyleBackColor = False
        '
        'btnModificar
        '
        Me.btnModificar.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnModificar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnModificar, "Pantallas Interfaz_Form_FormReparaciones.htm#FormReparaciones_btnModificar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnModificar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnModificar.Location = New System.Drawing.Point(579, 456)
        Me.btnModificar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnModificar.Name = "btnModificar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnModificar, True)
        Me.btnModificar.Size = New System.Drawing.Size(80, 28)
        Me.btnModificar.TabIndex = 34
        Me.btnModificar.Text = "Modificar"
        Me.btnModificar.UseVisualStyleBackColor = False
        '
        'btnNuevo
        '
        Me.btnNuevo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnNuevo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnNuevo, "Pantallas Interfaz_Form_FormReparaciones.htm#FormReparaciones_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnNuevo, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnNuevo.Location = New System.Drawing.Point(497, 456)
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNuevo.Name = "btnNuevo"
        Me.CNetHelpProvider.SetShowHelp(Me.btnNuevo, True)
        Me.btnNuevo.Size = New System.Drawing.Size(80, 28)
        Me.btnNuevo.TabIndex = 33
        Me.btnNuevo.Text = "Nuevo"
        Me.btnNuevo.UseVisualStyleBackColor = False
        '
        'grdReparaciones
        '
        Me.grdReparaciones.AllowUserToAddRows = False
        Me.grdReparaciones.AllowUserToDeleteRows = False
        Me.grdReparaciones.AllowUserToResizeColumns = False
        Me.grdReparaciones.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.grdReparaciones.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdReparaciones.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdReparaciones.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdReparaciones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdReparaciones.EnableHeadersVisualStyles = False
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdReparaciones, "Pantallas Interfaz_Form_FormReparaciones.htm#FormReparaciones_grdReparaciones")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdReparaciones, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdReparaciones.Location = New System.Drawing.Point(13, 29)
        Me.grdReparaciones.Margin = New System.Windows.Forms.Padding(4)
        Me.grdReparaciones.Name = "grdReparaciones"
        Me.grdReparaciones.ReadOnly = True
        Me.grdReparaciones.RowHeadersVisible = False
        Me.grdReparaciones.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.CNetHelpProvider.SetShowHelp(Me.grdReparaciones, True)
        Me.grdReparaciones.Size = New System.Drawing.Size(811, 413)
        Me.grdReparaciones.TabIndex = 32
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "Pantallas Interfaz_Form_FormReparaciones.htm#FormReparaciones_btnVer")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(682, 505)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(142, 43)
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "Menu Principal"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LblTitulo
        '
        Me.LblTitulo.AutoSize = True
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LblTitulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.LblTitulo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LblTitulo, System.Windows.Forms.HelpNavigator.Topic)
        Me.LblTitulo.Location = New System.Drawing.Point(-2, 2)
        Me.LblTitulo.Name = "LblTitulo"
        Me.CNetHelpProvider.SetShowHelp(Me.LblTitulo, True)
        Me.LblTitulo.Size = New System.Drawing.Size(837, 23)
        Me.LblTitulo.TabIndex = 41
        Me.LblTitulo.Text = "                                          EQUIPOS EN REPARACION             " & _
    "                           "
        '
        'btnVisto
        '
        Me.btnVisto.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnVisto.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnVisto, "Pantallas Interfaz_Form_FormReparaciones.htm#FormReparaciones_btnVer")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnVisto, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnVisto.Image = CType(resources.GetObject("btnVisto.Image"), System.Drawing.Image)
        Me.btnVisto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVisto.Location = New System.Drawing.Point(497, 505)
        Me.btnVisto.Margin = New System.Windows.Forms.Padding(4)
        Me.btnVisto.Name = "btnVisto"
        Me.CNetHelpProvider.SetShowHelp(Me.btnVisto, True)
        Me.btnVisto.Size = New System.Drawing.Size(177, 43)
        Me.btnVisto.TabIndex = 58
        Me.btnVisto.Text = "Observación Interna"
        Me.btnVisto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVisto.UseVisualStyleBackColor = False
        '
        'grdClientes
        '
        Me.grdClientes.AllowUserToAddRows = False
        Me.grdClientes.AllowUserToDeleteRows = False
        Me.grdClientes.AllowUserToOrderColumns = True
        Me.grdClientes.AllowUserToResizeColumns = False
        Me.grdClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.grdClientes.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grdClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdClientes, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_grdClientes")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdClientes, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdClientes.Location = New System.Drawing.Point(23, 110)
        Me.grdClientes.Name = "grdClientes"
        Me.grdClientes.ReadOnly = True
        Me.grdClientes.RowHeadersVisible = False
        Me.grdClientes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CNetHelpProvider.SetShowHelp(Me.grdClientes, True)
        Me.grdClientes.Size = New System.Drawing.Size(333, 438)
        Me.grdClientes.TabIndex = 63
        '
        'btnBuscar
        '
        Me.btnBuscar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnBuscar, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnBuscar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnBuscar.Location = New System.Drawing.Point(251, 19)
        Me.btnBuscar.Name = "btnBuscar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnBuscar, True)
        Me.btnBuscar.Size = New System.Drawing.Size(100, 36)
        Me.btnBuscar.TabIndex = 53
        Me.btnBuscar.Text = "Buscar"
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button4, "Pantallas Interfaz_Form_FormRepuestos.htm#FormRepuestos_btnNuevo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button4.Location = New System.Drawing.Point(251, 19)
        Me.Button4.Name = "Button4"
        Me.CNetHelpProvider.SetShowHelp(Me.Button4, True)
        Me.Button4.Size = New System.Drawing.Size(100, 36)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "Buscar"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupEmpresa
        '
        Me.GroupEmpresa.Controls.Add(Me.ComboBox1)
        Me.GroupEmpresa.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEmpresa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupEmpresa.Location = New System.Drawing.Point(7, 6)
        Me.GroupEmpresa.Name = "GroupEmpresa"
        Me.GroupEmpresa.Size = New System.Drawing.Size(339, 62)
        Me.GroupEmpresa.TabIndex = 57
        Me.GroupEmpresa.TabStop = False
        Me.GroupEmpresa.Text = "Buscar por Empresa:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(6, 25)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(327, 24)
        Me.ComboBox1.TabIndex = 67
        '
        'GroupSerie
        '
        Me.GroupSerie.Controls.Add(Me.btnBuscar)
        Me.GroupSerie.Controls.Add(Me.txtSerie)
        Me.GroupSerie.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupSerie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupSerie.Location = New System.Drawing.Point(8, 5)
        Me.GroupSerie.Name = "GroupSerie"
        Me.GroupSerie.Size = New System.Drawing.Size(368, 62)
        Me.GroupSerie.TabIndex = 69
        Me.GroupSerie.TabStop = False
        Me.GroupSerie.Text = "Buscar por Número de Serie:"
        '
        'txtSerie
        '
        Me.txtSerie.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSerie.Location = New System.Drawing.Point(14, 26)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(224, 23)
        Me.txtSerie.TabIndex = 52
        '
        'GroupOrden
        '
        Me.GroupOrden.Controls.Add(Me.Button4)
        Me.GroupOrden.Controls.Add(Me.txtOrden)
        Me.GroupOrden.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupOrden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupOrden.Location = New System.Drawing.Point(8, 5)
        Me.GroupOrden.Name = "GroupOrden"
        Me.GroupOrden.Size = New System.Drawing.Size(368, 62)
        Me.GroupOrden.TabIndex = 69
        Me.GroupOrden.TabStop = False
        Me.GroupOrden.Text = "Buscar por Número de Orden:"
        '
        'txtOrden
        '
        Me.txtOrden.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrden.Location = New System.Drawing.Point(14, 26)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New System.Drawing.Size(224, 23)
        Me.txtOrden.TabIndex = 52
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TpSerie)
        Me.TabControl1.Controls.Add(Me.TpEmpresa)
        Me.TabControl1.Controls.Add(Me.TpOrden)
        Me.TabControl1.Location = New System.Drawing.Point(12, 456)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(387, 100)
        Me.TabControl1.TabIndex = 70
        '
        'TpSerie
        '
        Me.TpSerie.Controls.Add(Me.GroupSerie)
        Me.TpSerie.Location = New System.Drawing.Point(4, 25)
        Me.TpSerie.Name = "TpSerie"
        Me.TpSerie.Padding = New System.Windows.Forms.Padding(3)
        Me.TpSerie.Size = New System.Drawing.Size(379, 71)
        Me.TpSerie.TabIndex = 1
        Me.TpSerie.Text = "  Numero Serie  "
        Me.TpSerie.UseVisualStyleBackColor = True
        '
        'TpEmpresa
        '
        Me.TpEmpresa.Controls.Add(Me.GroupEmpresa)
        Me.TpEmpresa.Location = New System.Drawing.Point(4, 25)
        Me.TpEmpresa.Name = "TpEmpresa"
        Me.TpEmpresa.Padding = New System.Windows.Forms.Padding(3)
        Me.TpEmpresa.Size = New System.Drawing.Size(379, 71)
        Me.TpEmpresa.TabIndex = 0
        Me.TpEmpresa.Text = "  Razón Social  "
        Me.TpEmpresa.UseVisualStyleBackColor = True
        '
        'TpOrden
        '
        Me.TpOrden.AutoScroll = True
        Me.TpOrden.Controls.Add(Me.GroupOrden)
        Me.TpOrden.Location = New System.Drawing.Point(4, 25)
        Me.TpOrden.Name = "TpOrden"
        Me.TpOrden.Size = New System.Drawing.Size(379, 71)
        Me.TpOrden.TabIndex = 2
        Me.TpOrden.Text = "  Orden de Servicio  "
        Me.TpOrden.UseVisualStyleBackColor = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.UpdateOrder = Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.Connection = Nothing
        Me.TableAdapterManager2.UpdateOrder = Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormReparaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(837, 573)
        Me.ControlBox = False
        Me.Controls.Add(Me.grdClientes)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnVisto)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.btnVer)
        Me.Controls.Add(Me.btnEliminar)
        Me.Controls.Add(Me.btnModificar)
        Me.Controls.Add(Me.btnNuevo)
        Me.Controls.Add(Me.grdReparaciones)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_FormReparaciones.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormReparaciones"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Equipos en Reparación"
        CType(Me.grdReparaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupEmpresa.ResumeLayout(False)
        Me.GroupSerie.ResumeLayout(False)
        Me.GroupSerie.PerformLayout()
        Me.GroupOrden.ResumeLayout(False)
        Me.GroupOrden.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TpSerie.ResumeLayout(False)
        Me.TpEmpresa.ResumeLayout(False)
        Me.TpOrden.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnVer As System.Windows.Forms.Button
    Friend WithEvents btnEliminar As System.Windows.Forms.Button
    Friend WithEvents btnModificar As System.Windows.Forms.Button
    Friend WithEvents btnNuevo As System.Windows.Forms.Button
    Friend WithEvents grdReparaciones As System.Windows.Forms.DataGridView
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents GroupEmpresa As System.Windows.Forms.GroupBox
    Friend WithEvents btnVisto As System.Windows.Forms.Button
    Friend WithEvents grdClientes As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupSerie As System.Windows.Forms.GroupBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents GroupOrden As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TpEmpresa As System.Windows.Forms.TabPage
    Friend WithEvents TpSerie As System.Windows.Forms.TabPage
    Friend WithEvents TpOrden As System.Windows.Forms.TabPage
    Friend WithEvents TableAdapterManager1 As Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManager2 As Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
End Class
