<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ABMReparaciones
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtSerie = New System.Windows.Forms.TextBox()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.txtCN = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtEgreso = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtIngreso = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTarea = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboSector = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEstado = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grdClientes = New System.Windows.Forms.DataGridView()
        Me.ComboOrden = New System.Windows.Forms.ComboBox()
        Me.txtIDEstado = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupEquipo = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.txtDolar = New System.Windows.Forms.NumericUpDown()
        Me.grdEquipos = New System.Windows.Forms.DataGridView()
        Me.FechaIngreso = New System.Windows.Forms.MonthCalendar()
        Me.txtDolares = New System.Windows.Forms.NumericUpDown()
        Me.txtPesos = New System.Windows.Forms.NumericUpDown()
        Me.FechaEgreso = New System.Windows.Forms.MonthCalendar()
        Me.ComboEquipo = New System.Windows.Forms.ComboBox()
        Me.ComboClientes = New System.Windows.Forms.ComboBox()
        Me.ComboTecnico = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.cFalla = New System.Windows.Forms.TabPage()
        Me.txtFalla = New System.Windows.Forms.TextBox()
        Me.cObservacion = New System.Windows.Forms.TabPage()
        Me.txtObservacion = New System.Windows.Forms.TextBox()
        Me.cTarea = New System.Windows.Forms.TabPage()
        Me.TableAdapterManager1 = New Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager()
        CType(Me.grdClientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupEquipo.SuspendLayout()
        CType(Me.txtDolar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDolares, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPesos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.cFalla.SuspendLayout()
        Me.cObservacion.SuspendLayout()
        Me.cTarea.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(23, 197)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(101, 14)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "Mano de Obra:"
        '
        'txtSerie
        '
        Me.txtSerie.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtSerie, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtSerie")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtSerie, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtSerie.Location = New System.Drawing.Point(131, 79)
        Me.txtSerie.Name = "txtSerie"
        Me.CNetHelpProvider.SetShowHelp(Me.txtSerie, True)
        Me.txtSerie.Size = New System.Drawing.Size(231, 22)
        Me.txtSerie.TabIndex = 101
        '
        'txtId
        '
        Me.txtId.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtId, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtId")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtId, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtId.Location = New System.Drawing.Point(748, 21)
        Me.txtId.Name = "txtId"
        Me.CNetHelpProvider.SetShowHelp(Me.txtId, True)
        Me.txtId.Size = New System.Drawing.Size(36, 22)
        Me.txtId.TabIndex = 114
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(18, 56)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(104, 14)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "Equipo Modelo:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(44, 85)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(80, 14)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "Serie (S/N):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(724, 26)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(25, 14)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "Id:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(66, 18)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "Label1"
        '
        'btnCancelar
        '
        Me.btnCancelar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnCancelar, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_btnCancelar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnCancelar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnCancelar.Location = New System.Drawing.Point(704, 431)
        Me.btnCancelar.Name = "btnCancelar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnCancelar, True)
        Me.btnCancelar.Size = New System.Drawing.Size(89, 30)
        Me.btnCancelar.TabIndex = 109
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGuardar
        '
        Me.btnGuardar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnGuardar, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_btnGuardar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnGuardar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnGuardar.Location = New System.Drawing.Point(600, 431)
        Me.btnGuardar.Name = "btnGuardar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnGuardar, True)
        Me.btnGuardar.Size = New System.Drawing.Size(89, 30)
        Me.btnGuardar.TabIndex = 108
        Me.btnGuardar.Text = "Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'txtCN
        '
        Me.txtCN.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtCN, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtSerie")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtCN, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtCN.Location = New System.Drawing.Point(131, 107)
        Me.txtCN.Name = "txtCN"
        Me.CNetHelpProvider.SetShowHelp(Me.txtCN, True)
        Me.txtCN.Size = New System.Drawing.Size(191, 22)
        Me.txtCN.TabIndex = 114
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(30, 110)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(94, 14)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = "Modelo (C/N):"
        '
        'txtEgreso
        '
        Me.txtEgreso.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtEgreso.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtEgreso, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtSerie")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtEgreso, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtEgreso.Location = New System.Drawing.Point(131, 165)
        Me.txtEgreso.Name = "txtEgreso"
        Me.CNetHelpProvider.SetShowHelp(Me.txtEgreso, True)
        Me.txtEgreso.Size = New System.Drawing.Size(146, 22)
        Me.txtEgreso.TabIndex = 118
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(6, 168)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(127, 14)
        Me.Label11.TabIndex = 119
        Me.Label11.Text = "Fecha Reparación: "
        '
        'txtIngreso
        '
        Me.txtIngreso.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtIngreso.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtIngreso, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtSerie")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtIngreso, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtIngreso.Location = New System.Drawing.Point(131, 137)
        Me.txtIngreso.Name = "txtIngreso"
        Me.CNetHelpProvider.SetShowHelp(Me.txtIngreso, True)
        Me.txtIngreso.Size = New System.Drawing.Size(146, 22)
        Me.txtIngreso.TabIndex = 116
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(23, 140)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(102, 14)
        Me.Label12.TabIndex = 117
        Me.Label12.Text = "Fecha Ingreso:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label15, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label15, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label15.Location = New System.Drawing.Point(45, 225)
        Me.Label15.Name = "Label15"
        Me.CNetHelpProvider.SetShowHelp(Me.Label15, True)
        Me.Label15.Size = New System.Drawing.Size(79, 14)
        Me.Label15.TabIndex = 123
        Me.Label15.Text = "Repuestos:"
        '
        'txtTarea
        '
        Me.txtTarea.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtTarea, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtTarea")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtTarea, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTarea.Location = New System.Drawing.Point(5, 3)
        Me.txtTarea.Multiline = True
        Me.txtTarea.Name = "txtTarea"
        Me.txtTarea.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CNetHelpProvider.SetShowHelp(Me.txtTarea, True)
        Me.txtTarea.Size = New System.Drawing.Size(777, 67)
        Me.txtTarea.TabIndex = 125
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label17, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(57, 25)
        Me.Label17.Name = "Label17"
        Me.CNetHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(67, 14)
        Me.Label17.TabIndex = 125
        Me.Label17.Text = "Empresa:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(255, 201)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(29, 14)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = " ($)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(255, 229)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(42, 14)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "(U$S)"
        '
        'ComboSector
        '
        Me.ComboSector.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSector.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboSector, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_ComboEquipos")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboSector, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboSector.Items.AddRange(New Object() {"LOGISTICA", "SISTEMAS", "CLIENTE NORTE", "CLSA", "CLIENTE SUR", "BEBIDAS SUR"})
        Me.ComboSector.Location = New System.Drawing.Point(430, 78)
        Me.ComboSector.Name = "ComboSector"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboSector, True)
        Me.ComboSector.Size = New System.Drawing.Size(168, 24)
        Me.ComboSector.TabIndex = 154
        Me.ComboSector.Text = "Sector"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox3, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtOrden")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox3.Location = New System.Drawing.Point(430, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox3, True)
        Me.TextBox3.Size = New System.Drawing.Size(168, 22)
        Me.TextBox3.TabIndex = 152
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(372, 79)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(52, 14)
        Me.Label13.TabIndex = 153
        Me.Label13.Text = "Sector:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(321, 53)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(104, 14)
        Me.Label6.TabIndex = 151
        Me.Label6.Text = "Numero Orden:"
        '
        'txtEstado
        '
        Me.txtEstado.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtEstado.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtEstado, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtTecnico")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtEstado, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtEstado.Location = New System.Drawing.Point(384, 207)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtEstado, True)
        Me.txtEstado.Size = New System.Drawing.Size(214, 31)
        Me.txtEstado.TabIndex = 143
        Me.txtEstado.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label16, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label16.Location = New System.Drawing.Point(307, 171)
        Me.Label16.Name = "Label16"
        Me.CNetHelpProvider.SetShowHelp(Me.Label16, True)
        Me.Label16.Size = New System.Drawing.Size(119, 14)
        Me.Label16.TabIndex = 144
        Me.Label16.Text = "Modificar Estado :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(338, 438)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(58, 14)
        Me.Label4.TabIndex = 142
        Me.Label4.Text = "Técnico:"
        '
        'grdClientes
        '
        Me.grdClientes.AllowUserToAddRows = False
        Me.grdClientes.AllowUserToDeleteRows = False
        Me.grdClientes.AllowUserToOrderColumns = True
        Me.grdClientes.AllowUserToResizeColumns = False
        Me.grdClientes.AllowUserToResizeRows = False
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdClientes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle40
        Me.grdClientes.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdClientes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.grdClientes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdClientes, "Pantallas Interfaz_Form_FormClientes.htm#FormClientes_grdClientes")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdClientes, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdClientes.Location = New System.Drawing.Point(131, 21)
        Me.grdClientes.Name = "grdClientes"
        Me.grdClientes.ReadOnly = True
        Me.grdClientes.RowHeadersVisible = False
        Me.grdClientes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CNetHelpProvider.SetShowHelp(Me.grdClientes, True)
        Me.grdClientes.Size = New System.Drawing.Size(302, 228)
        Me.grdClientes.TabIndex = 131
        '
        'ComboOrden
        '
        Me.ComboOrden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboOrden.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboOrden.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.ComboOrden, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_ComboEquipos")
        Me.CNetHelpProvider.SetHelpNavigator(Me.ComboOrden, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboOrden.Location = New System.Drawing.Point(430, 47)
        Me.ComboOrden.Name = "ComboOrden"
        Me.CNetHelpProvider.SetShowHelp(Me.ComboOrden, True)
        Me.ComboOrden.Size = New System.Drawing.Size(168, 24)
        Me.ComboOrden.TabIndex = 155
        '
        'txtIDEstado
        '
        Me.txtIDEstado.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtIDEstado, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_txtId")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtIDEstado, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtIDEstado.Location = New System.Drawing.Point(516, 214)
        Me.txtIDEstado.Name = "txtIDEstado"
        Me.CNetHelpProvider.SetShowHelp(Me.txtIDEstado, True)
        Me.txtIDEstado.Size = New System.Drawing.Size(36, 22)
        Me.txtIDEstado.TabIndex = 131
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "Pantallas Interfaz_Form_ABMReparaciones.htm#ABMReparaciones_Label9")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(321, 140)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(105, 14)
        Me.Label14.TabIndex = 157
        Me.Label14.Text = "Dolar Cotizado:"
        '
        'GroupEquipo
        '
        Me.GroupEquipo.BackColor = System.Drawing.Color.White
        Me.GroupEquipo.Controls.Add(Me.ComboBox1)
        Me.GroupEquipo.Controls.Add(Me.txtDolar)
        Me.GroupEquipo.Controls.Add(Me.txtId)
        Me.GroupEquipo.Controls.Add(Me.Label2)
        Me.GroupEquipo.Controls.Add(Me.grdClientes)
        Me.GroupEquipo.Controls.Add(Me.grdEquipos)
        Me.GroupEquipo.Controls.Add(Me.FechaIngreso)
        Me.GroupEquipo.Controls.Add(Me.ComboOrden)
        Me.GroupEquipo.Controls.Add(Me.ComboSector)
        Me.GroupEquipo.Controls.Add(Me.TextBox3)
        Me.GroupEquipo.Controls.Add(Me.Label13)
        Me.GroupEquipo.Controls.Add(Me.Label6)
        Me.GroupEquipo.Controls.Add(Me.txtEstado)
        Me.GroupEquipo.Controls.Add(Me.Label16)
        Me.GroupEquipo.Controls.Add(Me.txtDolares)
        Me.GroupEquipo.Controls.Add(Me.txtPesos)
        Me.GroupEquipo.Controls.Add(Me.Label8)
        Me.GroupEquipo.Controls.Add(Me.Label7)
        Me.GroupEquipo.Controls.Add(Me.FechaEgreso)
        Me.GroupEquipo.Controls.Add(Me.ComboEquipo)
        Me.GroupEquipo.Controls.Add(Me.ComboClientes)
        Me.GroupEquipo.Controls.Add(Me.Label17)
        Me.GroupEquipo.Controls.Add(Me.Label15)
        Me.GroupEquipo.Controls.Add(Me.Label9)
        Me.GroupEquipo.Controls.Add(Me.txtEgreso)
        Me.GroupEquipo.Controls.Add(Me.Label11)
        Me.GroupEquipo.Controls.Add(Me.txtIngreso)
        Me.GroupEquipo.Controls.Add(Me.Label12)
        Me.GroupEquipo.Controls.Add(Me.txtCN)
        Me.GroupEquipo.Controls.Add(Me.Label10)
        Me.GroupEquipo.Controls.Add(Me.Label5)
        Me.GroupEquipo.Controls.Add(Me.txtSerie)
        Me.GroupEquipo.Controls.Add(Me.Label3)
        Me.GroupEquipo.Controls.Add(Me.Label14)
        Me.GroupEquipo.Controls.Add(Me.txtIDEstado)
        Me.GroupEquipo.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupEquipo.Location = New System.Drawing.Point(5, 48)
        Me.GroupEquipo.Name = "GroupEquipo"
        Me.GroupEquipo.Size = New System.Drawing.Size(795, 252)
        Me.GroupEquipo.TabIndex = 120
        Me.GroupEquipo.TabStop = False
        Me.GroupEquipo.Text = "Datos de Reparación:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"DESAPROBADO", "DESARME", "DEPOSITO", "ENTREGADO", "PENDIENTE", "PRESUPUESTADO", "REPARADO"})
        Me.ComboBox1.Location = New System.Drawing.Point(432, 167)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(166, 24)
        Me.ComboBox1.TabIndex = 159
        '
        'txtDolar
        '
        Me.txtDolar.DecimalPlaces = 2
        Me.txtDolar.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtDolar.Location = New System.Drawing.Point(432, 137)
        Me.txtDolar.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtDolar.Name = "txtDolar"
        Me.txtDolar.Size = New System.Drawing.Size(120, 23)
        Me.txtDolar.TabIndex = 158
        '
        'grdEquipos
        '
        Me.grdEquipos.AllowUserToAddRows = False
        Me.grdEquipos.AllowUserToDeleteRows = False
        Me.grdEquipos.AllowUserToOrderColumns = True
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEquipos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle42
        Me.grdEquipos.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEquipos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.grdEquipos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle44.BackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEquipos.DefaultCellStyle = DataGridViewCellStyle44
        Me.grdEquipos.GridColor = System.Drawing.SystemColors.ControlLight
        Me.grdEquipos.Location = New System.Drawing.Point(131, 50)
        Me.grdEquipos.Name = "grdEquipos"
        Me.grdEquipos.ReadOnly = True
        Me.grdEquipos.RowHeadersVisible = False
        Me.grdEquipos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdEquipos.Size = New System.Drawing.Size(173, 108)
        Me.grdEquipos.TabIndex = 132
        '
        'FechaIngreso
        '
        Me.FechaIngreso.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaIngreso.Location = New System.Drawing.Point(610, 66)
        Me.FechaIngreso.MaxDate = New Date(9998, 12, 30, 0, 0, 0, 0)
        Me.FechaIngreso.MinDate = New Date(1753, 1, 2, 0, 0, 0, 0)
        Me.FechaIngreso.Name = "FechaIngreso"
        Me.FechaIngreso.ShowToday = False
        Me.FechaIngreso.ShowTodayCircle = False
        Me.FechaIngreso.TabIndex = 128
        '
        'txtDolares
        '
        Me.txtDolares.DecimalPlaces = 2
        Me.txtDolares.Location = New System.Drawing.Point(131, 226)
        Me.txtDolares.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtDolares.Name = "txtDolares"
        Me.txtDolares.Size = New System.Drawing.Size(120, 23)
        Me.txtDolares.TabIndex = 133
        '
        'txtPesos
        '
        Me.txtPesos.DecimalPlaces = 2
        Me.txtPesos.Location = New System.Drawing.Point(131, 197)
        Me.txtPesos.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtPesos.Name = "txtPesos"
        Me.txtPesos.Size = New System.Drawing.Size(120, 23)
        Me.txtPesos.TabIndex = 132
        '
        'FechaEgreso
        '
        Me.FechaEgreso.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaEgreso.Location = New System.Drawing.Point(608, 66)
        Me.FechaEgreso.Name = "FechaEgreso"
        Me.FechaEgreso.ShowToday = False
        Me.FechaEgreso.ShowTodayCircle = False
        Me.FechaEgreso.TabIndex = 129
        '
        'ComboEquipo
        '
        Me.ComboEquipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboEquipo.FormattingEnabled = True
        Me.ComboEquipo.Location = New System.Drawing.Point(131, 50)
        Me.ComboEquipo.Name = "ComboEquipo"
        Me.ComboEquipo.Size = New System.Drawing.Size(173, 24)
        Me.ComboEquipo.TabIndex = 127
        '
        'ComboClientes
        '
        Me.ComboClientes.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ComboClientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ComboClientes.FormattingEnabled = True
        Me.ComboClientes.Location = New System.Drawing.Point(131, 21)
        Me.ComboClientes.Name = "ComboClientes"
        Me.ComboClientes.Size = New System.Drawing.Size(295, 24)
        Me.ComboClientes.TabIndex = 126
        '
        'ComboTecnico
        '
        Me.ComboTecnico.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTecnico.FormattingEnabled = True
        Me.ComboTecnico.Location = New System.Drawing.Point(402, 431)
        Me.ComboTecnico.Name = "ComboTecnico"
        Me.ComboTecnico.Size = New System.Drawing.Size(168, 21)
        Me.ComboTecnico.TabIndex = 156
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.cFalla)
        Me.TabControl1.Controls.Add(Me.cObservacion)
        Me.TabControl1.Controls.Add(Me.cTarea)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(5, 311)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(795, 102)
        Me.TabControl1.TabIndex = 130
        '
        'cFalla
        '
        Me.cFalla.Controls.Add(Me.txtFalla)
        Me.cFalla.Location = New System.Drawing.Point(4, 25)
        Me.cFalla.Name = "cFalla"
        Me.cFalla.Padding = New System.Windows.Forms.Padding(3)
        Me.cFalla.Size = New System.Drawing.Size(787, 73)
        Me.cFalla.TabIndex = 0
        Me.cFalla.Text = "  Falla declarada por el cliente  "
        Me.cFalla.UseVisualStyleBackColor = True
        '
        'txtFalla
        '
        Me.txtFalla.Location = New System.Drawing.Point(0, 6)
        Me.txtFalla.Multiline = True
        Me.txtFalla.Name = "txtFalla"
        Me.txtFalla.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFalla.Size = New System.Drawing.Size(782, 64)
        Me.txtFalla.TabIndex = 0
        Me.txtFalla.Text = "Revisar el equipo y de ser necesario elaborar un presupuesto."
        '
        'cObservacion
        '
        Me.cObservacion.Controls.Add(Me.txtObservacion)
        Me.cObservacion.Location = New System.Drawing.Point(4, 25)
        Me.cObservacion.Name = "cObservacion"
        Me.cObservacion.Padding = New System.Windows.Forms.Padding(3)
        Me.cObservacion.Size = New System.Drawing.Size(787, 73)
        Me.cObservacion.TabIndex = 1
        Me.cObservacion.Text = "  Observaciones y Accesorios  "
        Me.cObservacion.UseVisualStyleBackColor = True
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(3, 6)
        Me.txtObservacion.Multiline = True
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacion.Size = New System.Drawing.Size(779, 64)
        Me.txtObservacion.TabIndex = 1
        '
        'cTarea
        '
        Me.cTarea.Controls.Add(Me.txtTarea)
        Me.cTarea.Location = New System.Drawing.Point(4, 25)
        Me.cTarea.Name = "cTarea"
        Me.cTarea.Size = New System.Drawing.Size(787, 73)
        Me.cTarea.TabIndex = 2
        Me.cTarea.Text = "  Tarea Realizada  "
        Me.cTarea.UseVisualStyleBackColor = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.UpdateOrder = Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ABMReparaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(804, 469)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupEquipo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.ComboTecnico)
        Me.Controls.Add(Me.Label4)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_ABMReparaciones.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "ABMReparaciones"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulario de Equipos en Reparacion"
        CType(Me.grdClientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupEquipo.ResumeLayout(False)
        Me.GroupEquipo.PerformLayout()
        CType(Me.txtDolar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDolares, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPesos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.cFalla.ResumeLayout(False)
        Me.cFalla.PerformLayout()
        Me.cObservacion.ResumeLayout(False)
        Me.cObservacion.PerformLayout()
        Me.cTarea.ResumeLayout(False)
        Me.cTarea.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents GroupEquipo As System.Windows.Forms.GroupBox
    Friend WithEvents txtCN As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtEgreso As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtIngreso As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtTarea As System.Windows.Forms.TextBox
    Friend WithEvents ComboClientes As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents cFalla As System.Windows.Forms.TabPage
    Friend WithEvents txtFalla As System.Windows.Forms.TextBox
    Friend WithEvents cObservacion As System.Windows.Forms.TabPage
    Friend WithEvents txtObservacion As System.Windows.Forms.TextBox
    Friend WithEvents cTarea As System.Windows.Forms.TabPage
    Friend WithEvents ComboEquipo As System.Windows.Forms.ComboBox
    Friend WithEvents FechaIngreso As System.Windows.Forms.MonthCalendar
    Friend WithEvents FechaEgreso As System.Windows.Forms.MonthCalendar
    Friend WithEvents txtDolares As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPesos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboSector As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEstado As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grdClientes As System.Windows.Forms.DataGridView
    Friend WithEvents ComboOrden As System.Windows.Forms.ComboBox
    Friend WithEvents ComboTecnico As System.Windows.Forms.ComboBox
    Friend WithEvents grdEquipos As System.Windows.Forms.DataGridView
    Friend WithEvents txtIDEstado As System.Windows.Forms.TextBox
    Friend WithEvents txtDolar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TableAdapterManager1 As Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
End Class
