<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormServicio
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtSerie = New System.Windows.Forms.TextBox
        Me.grdRepuestos = New System.Windows.Forms.DataGridView
        Me.grdTareas = New System.Windows.Forms.DataGridView
        Me.txtEmpresa = New System.Windows.Forms.TextBox
        Me.btnGuardar = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtSector = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtEstadoReparacion = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtFalla = New System.Windows.Forms.TextBox
        Me.txtFechaIngreso = New System.Windows.Forms.TextBox
        Me.txtOrden = New System.Windows.Forms.TextBox
        Me.txtEquipo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtID = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdDesaprobar = New System.Windows.Forms.RadioButton
        Me.rdAprobar = New System.Windows.Forms.RadioButton
        Me.rdPresupuestar = New System.Windows.Forms.RadioButton
        Me.rdReparacion = New System.Windows.Forms.RadioButton
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider
        Me.LblTitulo = New System.Windows.Forms.Label
        Me.txtTareaRealizada = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.grdRepUsados = New System.Windows.Forms.DataGridView
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtTotalRep = New System.Windows.Forms.NumericUpDown
        Me.TxtTotalRep2 = New System.Windows.Forms.NumericUpDown
        Me.TxtTotalMO = New System.Windows.Forms.NumericUpDown
        Me.TxtTotalMO2 = New System.Windows.Forms.NumericUpDown
        Me.txtDescRep = New System.Windows.Forms.TextBox
        Me.txtDescMO = New System.Windows.Forms.TextBox
        Me.txtDolares = New System.Windows.Forms.NumericUpDown
        Me.txtPesos = New System.Windows.Forms.NumericUpDown
        Me.grdEquipos = New System.Windows.Forms.DataGridView
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.PESOS = New System.Windows.Forms.TabPage
        Me.DOLARES = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.TableAdapterManager1 = New Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
        Me.TableAdapterManager2 = New Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
        Me.TableAdapterManager3 = New Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
        Me.TableAdapterManager4 = New Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
        CType(Me.grdRepuestos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTareas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grdRepUsados, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTotalRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTotalRep2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTotalMO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtTotalMO2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDolares, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPesos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.PESOS.SuspendLayout()
        Me.DOLARES.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtSerie
        '
        Me.txtSerie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtSerie, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtSerie")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtSerie, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtSerie.Location = New System.Drawing.Point(57, 16)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtSerie, True)
        Me.txtSerie.Size = New System.Drawing.Size(185, 21)
        Me.txtSerie.TabIndex = 2
        '
        'grdRepuestos
        '
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdRepuestos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.grdRepuestos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdRepuestos, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_grdRepuestos")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdRepuestos, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdRepuestos.Location = New System.Drawing.Point(1, 6)
        Me.grdRepuestos.Name = "grdRepuestos"
        Me.grdRepuestos.ReadOnly = True
        Me.grdRepuestos.RowHeadersVisible = False
        Me.grdRepuestos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.grdRepuestos, True)
        Me.grdRepuestos.Size = New System.Drawing.Size(414, 115)
        Me.grdRepuestos.TabIndex = 3
        '
        'grdTareas
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdTareas.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.grdTareas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdTareas, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_grdTareas")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdTareas, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdTareas.Location = New System.Drawing.Point(1, 0)
        Me.grdTareas.Name = "grdTareas"
        Me.grdTareas.ReadOnly = True
        Me.grdTareas.RowHeadersVisible = False
        Me.grdTareas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.grdTareas, True)
        Me.grdTareas.Size = New System.Drawing.Size(418, 159)
        Me.grdTareas.TabIndex = 4
        '
        'txtEmpresa
        '
        Me.txtEmpresa.BackColor = System.Drawing.SystemColors.Control
        Me.txtEmpresa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtEmpresa, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtEmpresa")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtEmpresa, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetHelpString(Me.txtEmpresa, "")
        Me.txtEmpresa.Location = New System.Drawing.Point(138, 15)
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtEmpresa, True)
        Me.txtEmpresa.Size = New System.Drawing.Size(384, 21)
        Me.txtEmpresa.TabIndex = 5
        '
        'btnGuardar
        '
        Me.btnGuardar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnGuardar, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_btnGuardar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnGuardar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnGuardar.Location = New System.Drawing.Point(541, 508)
        Me.btnGuardar.Name = "btnGuardar"
        Me.CNetHelpProvider.SetShowHelp(Me.btnGuardar, True)
        Me.btnGuardar.Size = New System.Drawing.Size(126, 29)
        Me.btnGuardar.TabIndex = 8
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(673, 508)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(126, 29)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "&Salir"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtSerie)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox1, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_GroupBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(254, 43)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Número de Serie"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "S/N :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtSector)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.txtFalla)
        Me.GroupBox2.Controls.Add(Me.txtFechaIngreso)
        Me.GroupBox2.Controls.Add(Me.txtOrden)
        Me.GroupBox2.Controls.Add(Me.txtEquipo)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtEmpresa)
        Me.GroupBox2.Controls.Add(Me.txtID)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox2, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_GroupBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox2.Location = New System.Drawing.Point(267, 25)
        Me.GroupBox2.Name = "GroupBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(532, 154)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos del Equipo"
        '
        'txtSector
        '
        Me.txtSector.BackColor = System.Drawing.SystemColors.Control
        Me.txtSector.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtSector, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtModelo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtSector, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetHelpString(Me.txtSector, "")
        Me.txtSector.Location = New System.Drawing.Point(138, 37)
        Me.txtSector.Name = "txtSector"
        Me.txtSector.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtSector, True)
        Me.txtSector.Size = New System.Drawing.Size(146, 21)
        Me.txtSector.TabIndex = 16
        '
        'GroupBox4
        '
        Me.GroupBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.GroupBox4.Controls.Add(Me.txtEstadoReparacion)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox4, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_GroupBox4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox4, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox4.Location = New System.Drawing.Point(292, 42)
        Me.GroupBox4.Name = "GroupBox4"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox4, True)
        Me.GroupBox4.Size = New System.Drawing.Size(230, 73)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Estado de Reparación"
        '
        'txtEstadoReparacion
        '
        Me.txtEstadoReparacion.BackColor = System.Drawing.Color.White
        Me.txtEstadoReparacion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEstadoReparacion.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtEstadoReparacion, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtEstadoReparacion")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtEstadoReparacion, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtEstadoReparacion.Location = New System.Drawing.Point(5, 30)
        Me.txtEstadoReparacion.Name = "txtEstadoReparacion"
        Me.txtEstadoReparacion.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtEstadoReparacion, True)
        Me.txtEstadoReparacion.Size = New System.Drawing.Size(212, 20)
        Me.txtEstadoReparacion.TabIndex = 0
        Me.txtEstadoReparacion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label11, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label11, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label11.Location = New System.Drawing.Point(74, 42)
        Me.Label11.Name = "Label11"
        Me.CNetHelpProvider.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Sector:"
        '
        'txtFalla
        '
        Me.txtFalla.BackColor = System.Drawing.SystemColors.Control
        Me.txtFalla.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtFalla, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtFalla")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtFalla, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetHelpString(Me.txtFalla, "")
        Me.txtFalla.Location = New System.Drawing.Point(138, 125)
        Me.txtFalla.Multiline = True
        Me.txtFalla.Name = "txtFalla"
        Me.txtFalla.ReadOnly = True
        Me.txtFalla.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CNetHelpProvider.SetShowHelp(Me.txtFalla, True)
        Me.txtFalla.Size = New System.Drawing.Size(384, 27)
        Me.txtFalla.TabIndex = 14
        '
        'txtFechaIngreso
        '
        Me.txtFechaIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.txtFechaIngreso.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtFechaIngreso, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtFechaIngreso")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtFechaIngreso, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetHelpString(Me.txtFechaIngreso, "")
        Me.txtFechaIngreso.Location = New System.Drawing.Point(138, 103)
        Me.txtFechaIngreso.Name = "txtFechaIngreso"
        Me.txtFechaIngreso.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtFechaIngreso, True)
        Me.txtFechaIngreso.Size = New System.Drawing.Size(146, 21)
        Me.txtFechaIngreso.TabIndex = 13
        '
        'txtOrden
        '
        Me.txtOrden.BackColor = System.Drawing.SystemColors.Control
        Me.txtOrden.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtOrden, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtOrden")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtOrden, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetHelpString(Me.txtOrden, "")
        Me.txtOrden.Location = New System.Drawing.Point(138, 81)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtOrden, True)
        Me.txtOrden.Size = New System.Drawing.Size(146, 21)
        Me.txtOrden.TabIndex = 12
        '
        'txtEquipo
        '
        Me.txtEquipo.BackColor = System.Drawing.SystemColors.Control
        Me.txtEquipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtEquipo, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtModelo")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtEquipo, System.Windows.Forms.HelpNavigator.Topic)
        Me.CNetHelpProvider.SetHelpString(Me.txtEquipo, "")
        Me.txtEquipo.Location = New System.Drawing.Point(138, 59)
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.ReadOnly = True
        Me.CNetHelpProvider.SetShowHelp(Me.txtEquipo, True)
        Me.txtEquipo.Size = New System.Drawing.Size(146, 21)
        Me.txtEquipo.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label6, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label6")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(20, 128)
        Me.Label6.Name = "Label6"
        Me.CNetHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Falla Declarada:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label5, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label5")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(24, 107)
        Me.Label5.Name = "Label5"
        Me.CNetHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Fecha Ingreso:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label4, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label4")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(6, 85)
        Me.Label4.Name = "Label4"
        Me.CNetHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(114, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Numero de Orden:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(77, 63)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Equipo:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(63, 19)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(62, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Empresa:"
        '
        'txtID
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtID, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtID")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtID, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtID.Location = New System.Drawing.Point(419, 128)
        Me.txtID.Name = "txtID"
        Me.CNetHelpProvider.SetShowHelp(Me.txtID, True)
        Me.txtID.Size = New System.Drawing.Size(30, 23)
        Me.txtID.TabIndex = 24
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdDesaprobar)
        Me.GroupBox3.Controls.Add(Me.rdAprobar)
        Me.GroupBox3.Controls.Add(Me.rdPresupuestar)
        Me.GroupBox3.Controls.Add(Me.rdReparacion)
        Me.GroupBox3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox3, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_GroupBox3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 72)
        Me.GroupBox3.Name = "GroupBox3"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox3, True)
        Me.GroupBox3.Size = New System.Drawing.Size(254, 105)
        Me.GroupBox3.TabIndex = 23
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Seleccione la Tarea a Realizar :"
        '
        'rdDesaprobar
        '
        Me.rdDesaprobar.AutoSize = True
        Me.rdDesaprobar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.rdDesaprobar, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_rdPresupuestar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.rdDesaprobar, System.Windows.Forms.HelpNavigator.Topic)
        Me.rdDesaprobar.Location = New System.Drawing.Point(6, 79)
        Me.rdDesaprobar.Name = "rdDesaprobar"
        Me.CNetHelpProvider.SetShowHelp(Me.rdDesaprobar, True)
        Me.rdDesaprobar.Size = New System.Drawing.Size(193, 17)
        Me.rdDesaprobar.TabIndex = 3
        Me.rdDesaprobar.TabStop = True
        Me.rdDesaprobar.Text = "DESAPROBAR PRESUPUESTO"
        Me.rdDesaprobar.UseVisualStyleBackColor = True
        '
        'rdAprobar
        '
        Me.rdAprobar.AutoSize = True
        Me.rdAprobar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.rdAprobar, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_rdReparacion")
        Me.CNetHelpProvider.SetHelpNavigator(Me.rdAprobar, System.Windows.Forms.HelpNavigator.Topic)
        Me.rdAprobar.Location = New System.Drawing.Point(6, 59)
        Me.rdAprobar.Name = "rdAprobar"
        Me.CNetHelpProvider.SetShowHelp(Me.rdAprobar, True)
        Me.rdAprobar.Size = New System.Drawing.Size(169, 17)
        Me.rdAprobar.TabIndex = 2
        Me.rdAprobar.TabStop = True
        Me.rdAprobar.Text = "APROBAR PRESUPUESTO"
        Me.rdAprobar.UseVisualStyleBackColor = True
        '
        'rdPresupuestar
        '
        Me.rdPresupuestar.AutoSize = True
        Me.rdPresupuestar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.rdPresupuestar, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_rdPresupuestar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.rdPresupuestar, System.Windows.Forms.HelpNavigator.Topic)
        Me.rdPresupuestar.Location = New System.Drawing.Point(6, 40)
        Me.rdPresupuestar.Name = "rdPresupuestar"
        Me.CNetHelpProvider.SetShowHelp(Me.rdPresupuestar, True)
        Me.rdPresupuestar.Size = New System.Drawing.Size(116, 17)
        Me.rdPresupuestar.TabIndex = 1
        Me.rdPresupuestar.TabStop = True
        Me.rdPresupuestar.Text = "PRESUPUESTAR"
        Me.rdPresupuestar.UseVisualStyleBackColor = True
        '
        'rdReparacion
        '
        Me.rdReparacion.AutoSize = True
        Me.rdReparacion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.rdReparacion, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_rdReparacion")
        Me.CNetHelpProvider.SetHelpNavigator(Me.rdReparacion, System.Windows.Forms.HelpNavigator.Topic)
        Me.rdReparacion.Location = New System.Drawing.Point(6, 21)
        Me.rdReparacion.Name = "rdReparacion"
        Me.CNetHelpProvider.SetShowHelp(Me.rdReparacion, True)
        Me.rdReparacion.Size = New System.Drawing.Size(159, 17)
        Me.rdReparacion.TabIndex = 0
        Me.rdReparacion.TabStop = True
        Me.rdReparacion.Text = "REPARACION DIRECTA"
        Me.rdReparacion.UseVisualStyleBackColor = True
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'LblTitulo
        '
        Me.LblTitulo.AutoSize = True
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LblTitulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.LblTitulo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label7")
        Me.CNetHelpProvider.SetHelpNavigator(Me.LblTitulo, System.Windows.Forms.HelpNavigator.Topic)
        Me.LblTitulo.Location = New System.Drawing.Point(3, 0)
        Me.LblTitulo.Name = "LblTitulo"
        Me.CNetHelpProvider.SetShowHelp(Me.LblTitulo, True)
        Me.LblTitulo.Size = New System.Drawing.Size(803, 23)
        Me.LblTitulo.TabIndex = 42
        Me.LblTitulo.Text = "                                     REPARACION  DE EQUIPOS                                       "
        '
        'txtTareaRealizada
        '
        Me.txtTareaRealizada.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.txtTareaRealizada, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_txtTareaRealizada")
        Me.CNetHelpProvider.SetHelpNavigator(Me.txtTareaRealizada, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtTareaRealizada.Location = New System.Drawing.Point(0, 3)
        Me.txtTareaRealizada.Multiline = True
        Me.txtTareaRealizada.Name = "txtTareaRealizada"
        Me.txtTareaRealizada.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CNetHelpProvider.SetShowHelp(Me.txtTareaRealizada, True)
        Me.txtTareaRealizada.Size = New System.Drawing.Size(778, 47)
        Me.txtTareaRealizada.TabIndex = 19
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label21, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label21, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label21.Location = New System.Drawing.Point(442, 8)
        Me.Label21.Name = "Label21"
        Me.CNetHelpProvider.SetShowHelp(Me.Label21, True)
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 168
        Me.Label21.Text = "(U$S)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label20, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label20, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label20.Location = New System.Drawing.Point(441, 7)
        Me.Label20.Name = "Label20"
        Me.CNetHelpProvider.SetShowHelp(Me.Label20, True)
        Me.Label20.Size = New System.Drawing.Size(24, 13)
        Me.Label20.TabIndex = 167
        Me.Label20.Text = "($)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label18, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label18, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label18.Location = New System.Drawing.Point(194, 7)
        Me.Label18.Name = "Label18"
        Me.CNetHelpProvider.SetShowHelp(Me.Label18, True)
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 165
        Me.Label18.Text = "($)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label19, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label19, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label19.Location = New System.Drawing.Point(194, 8)
        Me.Label19.Name = "Label19"
        Me.CNetHelpProvider.SetShowHelp(Me.Label19, True)
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 163
        Me.Label19.Text = "(U$S)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label13, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label13, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label13.Location = New System.Drawing.Point(323, 517)
        Me.Label13.Name = "Label13"
        Me.CNetHelpProvider.SetShowHelp(Me.Label13, True)
        Me.Label13.Size = New System.Drawing.Size(174, 13)
        Me.Label13.TabIndex = 162
        Me.Label13.Text = "(%) Descuento en Repuestos"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label12, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label12, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label12.Location = New System.Drawing.Point(59, 517)
        Me.Label12.Name = "Label12"
        Me.CNetHelpProvider.SetShowHelp(Me.Label12, True)
        Me.Label12.Size = New System.Drawing.Size(195, 13)
        Me.Label12.TabIndex = 160
        Me.Label12.Text = "(%) Descuento en Mano de Obra"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label9, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label9, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label9.Location = New System.Drawing.Point(280, 7)
        Me.Label9.Name = "Label9"
        Me.CNetHelpProvider.SetShowHelp(Me.Label9, True)
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 156
        Me.Label9.Text = "Repuestos"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label10, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label10, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label10.Location = New System.Drawing.Point(10, 7)
        Me.Label10.Name = "Label10"
        Me.CNetHelpProvider.SetShowHelp(Me.Label10, True)
        Me.Label10.Size = New System.Drawing.Size(87, 13)
        Me.Label10.TabIndex = 155
        Me.Label10.Text = "Mano de Obra"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label17, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label17, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label17.Location = New System.Drawing.Point(516, 7)
        Me.Label17.Name = "Label17"
        Me.CNetHelpProvider.SetShowHelp(Me.Label17, True)
        Me.Label17.Size = New System.Drawing.Size(101, 13)
        Me.Label17.TabIndex = 174
        Me.Label17.Text = "Total en Dolares"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label14, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label14, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label14.Location = New System.Drawing.Point(712, 8)
        Me.Label14.Name = "Label14"
        Me.CNetHelpProvider.SetShowHelp(Me.Label14, True)
        Me.Label14.Size = New System.Drawing.Size(40, 13)
        Me.Label14.TabIndex = 173
        Me.Label14.Text = "(U$S)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label15, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label15, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label15.Location = New System.Drawing.Point(711, 8)
        Me.Label15.Name = "Label15"
        Me.CNetHelpProvider.SetShowHelp(Me.Label15, True)
        Me.Label15.Size = New System.Drawing.Size(24, 13)
        Me.Label15.TabIndex = 172
        Me.Label15.Text = "($)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label16, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label16, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label16.Location = New System.Drawing.Point(520, 7)
        Me.Label16.Name = "Label16"
        Me.CNetHelpProvider.SetShowHelp(Me.Label16, True)
        Me.Label16.Size = New System.Drawing.Size(90, 13)
        Me.Label16.TabIndex = 169
        Me.Label16.Text = "Total en Pesos"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.RoyalBlue
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label22, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label8")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label22, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label22.Location = New System.Drawing.Point(436, 184)
        Me.Label22.Name = "Label22"
        Me.CNetHelpProvider.SetShowHelp(Me.Label22, True)
        Me.Label22.Size = New System.Drawing.Size(259, 16)
        Me.Label22.TabIndex = 149
        Me.Label22.Text = "Repuestos utilizados en la reparacion:"
        '
        'grdRepUsados
        '
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.grdRepUsados.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.grdRepUsados.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdRepUsados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdRepUsados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdRepUsados.DefaultCellStyle = DataGridViewCellStyle2
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdRepUsados, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_grdRepuestos")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdRepUsados, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdRepUsados.Location = New System.Drawing.Point(439, 208)
        Me.grdRepUsados.Name = "grdRepUsados"
        Me.grdRepUsados.ReadOnly = True
        Me.grdRepUsados.RowHeadersVisible = False
        Me.grdRepUsados.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdRepUsados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CNetHelpProvider.SetShowHelp(Me.grdRepUsados, True)
        Me.grdRepUsados.Size = New System.Drawing.Size(360, 153)
        Me.grdRepUsados.TabIndex = 148
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label7, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(10, 7)
        Me.Label7.Name = "Label7"
        Me.CNetHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = "Mano de Obra"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label8, "Pantallas Interfaz_Form_FormServicio.htm#FormServicio_Label10")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(280, 7)
        Me.Label8.Name = "Label8"
        Me.CNetHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(66, 13)
        Me.Label8.TabIndex = 171
        Me.Label8.Text = "Repuestos"
        '
        'TxtTotalRep
        '
        Me.TxtTotalRep.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TxtTotalRep.DecimalPlaces = 2
        Me.TxtTotalRep.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotalRep.Location = New System.Drawing.Point(350, 4)
        Me.TxtTotalRep.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.TxtTotalRep.Name = "TxtTotalRep"
        Me.TxtTotalRep.Size = New System.Drawing.Size(90, 21)
        Me.TxtTotalRep.TabIndex = 157
        Me.TxtTotalRep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTotalRep2
        '
        Me.TxtTotalRep2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TxtTotalRep2.DecimalPlaces = 2
        Me.TxtTotalRep2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotalRep2.Location = New System.Drawing.Point(350, 4)
        Me.TxtTotalRep2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.TxtTotalRep2.Name = "TxtTotalRep2"
        Me.TxtTotalRep2.Size = New System.Drawing.Size(90, 21)
        Me.TxtTotalRep2.TabIndex = 166
        Me.TxtTotalRep2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTotalMO
        '
        Me.TxtTotalMO.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TxtTotalMO.DecimalPlaces = 2
        Me.TxtTotalMO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotalMO.Location = New System.Drawing.Point(103, 4)
        Me.TxtTotalMO.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.TxtTotalMO.Name = "TxtTotalMO"
        Me.TxtTotalMO.Size = New System.Drawing.Size(90, 21)
        Me.TxtTotalMO.TabIndex = 158
        Me.TxtTotalMO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTotalMO2
        '
        Me.TxtTotalMO2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TxtTotalMO2.DecimalPlaces = 2
        Me.TxtTotalMO2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotalMO2.Location = New System.Drawing.Point(103, 4)
        Me.TxtTotalMO2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.TxtTotalMO2.Name = "TxtTotalMO2"
        Me.TxtTotalMO2.Size = New System.Drawing.Size(90, 21)
        Me.TxtTotalMO2.TabIndex = 164
        Me.TxtTotalMO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDescRep
        '
        Me.txtDescRep.BackColor = System.Drawing.Color.White
        Me.txtDescRep.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescRep.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescRep.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.txtDescRep.Location = New System.Drawing.Point(273, 517)
        Me.txtDescRep.Name = "txtDescRep"
        Me.txtDescRep.ReadOnly = True
        Me.txtDescRep.Size = New System.Drawing.Size(51, 14)
        Me.txtDescRep.TabIndex = 161
        Me.txtDescRep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDescMO
        '
        Me.txtDescMO.BackColor = System.Drawing.Color.White
        Me.txtDescMO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescMO.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescMO.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.txtDescMO.Location = New System.Drawing.Point(8, 517)
        Me.txtDescMO.Name = "txtDescMO"
        Me.txtDescMO.ReadOnly = True
        Me.txtDescMO.Size = New System.Drawing.Size(53, 14)
        Me.txtDescMO.TabIndex = 159
        Me.txtDescMO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDolares
        '
        Me.txtDolares.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtDolares.DecimalPlaces = 2
        Me.txtDolares.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDolares.Location = New System.Drawing.Point(620, 4)
        Me.txtDolares.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtDolares.Name = "txtDolares"
        Me.txtDolares.Size = New System.Drawing.Size(90, 21)
        Me.txtDolares.TabIndex = 170
        Me.txtDolares.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPesos
        '
        Me.txtPesos.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtPesos.DecimalPlaces = 2
        Me.txtPesos.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPesos.Location = New System.Drawing.Point(620, 4)
        Me.txtPesos.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtPesos.Name = "txtPesos"
        Me.txtPesos.Size = New System.Drawing.Size(90, 21)
        Me.txtPesos.TabIndex = 171
        Me.txtPesos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grdEquipos
        '
        Me.grdEquipos.AllowUserToAddRows = False
        Me.grdEquipos.AllowUserToDeleteRows = False
        Me.grdEquipos.AllowUserToOrderColumns = True
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdEquipos.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.grdEquipos.BackgroundColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEquipos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grdEquipos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEquipos.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdEquipos.GridColor = System.Drawing.SystemColors.ControlLight
        Me.grdEquipos.Location = New System.Drawing.Point(468, 275)
        Me.grdEquipos.Name = "grdEquipos"
        Me.grdEquipos.ReadOnly = True
        Me.grdEquipos.RowHeadersVisible = False
        Me.grdEquipos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdEquipos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdEquipos.Size = New System.Drawing.Size(173, 62)
        Me.grdEquipos.TabIndex = 133
        Me.grdEquipos.VirtualMode = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 365)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(787, 139)
        Me.TabControl1.TabIndex = 134
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TabControl3)
        Me.TabPage1.Controls.Add(Me.txtTareaRealizada)
        Me.TabPage1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(779, 113)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " Tarea realizada que figura en el Informe : "
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.PESOS)
        Me.TabControl3.Controls.Add(Me.DOLARES)
        Me.TabControl3.Location = New System.Drawing.Point(0, 55)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(779, 55)
        Me.TabControl3.TabIndex = 164
        '
        'PESOS
        '
        Me.PESOS.Controls.Add(Me.TxtTotalMO)
        Me.PESOS.Controls.Add(Me.Label10)
        Me.PESOS.Controls.Add(Me.Label18)
        Me.PESOS.Controls.Add(Me.txtPesos)
        Me.PESOS.Controls.Add(Me.Label9)
        Me.PESOS.Controls.Add(Me.Label15)
        Me.PESOS.Controls.Add(Me.TxtTotalRep2)
        Me.PESOS.Controls.Add(Me.Label20)
        Me.PESOS.Controls.Add(Me.Label16)
        Me.PESOS.Location = New System.Drawing.Point(4, 22)
        Me.PESOS.Name = "PESOS"
        Me.PESOS.Padding = New System.Windows.Forms.Padding(3)
        Me.PESOS.Size = New System.Drawing.Size(771, 29)
        Me.PESOS.TabIndex = 0
        Me.PESOS.Text = "Reparación en PESOS "
        Me.PESOS.UseVisualStyleBackColor = True
        '
        'DOLARES
        '
        Me.DOLARES.Controls.Add(Me.Label17)
        Me.DOLARES.Controls.Add(Me.Label7)
        Me.DOLARES.Controls.Add(Me.txtDolares)
        Me.DOLARES.Controls.Add(Me.TxtTotalRep)
        Me.DOLARES.Controls.Add(Me.Label8)
        Me.DOLARES.Controls.Add(Me.Label14)
        Me.DOLARES.Controls.Add(Me.Label19)
        Me.DOLARES.Controls.Add(Me.TxtTotalMO2)
        Me.DOLARES.Controls.Add(Me.Label21)
        Me.DOLARES.Location = New System.Drawing.Point(4, 22)
        Me.DOLARES.Name = "DOLARES"
        Me.DOLARES.Padding = New System.Windows.Forms.Padding(3)
        Me.DOLARES.Size = New System.Drawing.Size(771, 29)
        Me.DOLARES.TabIndex = 1
        Me.DOLARES.Text = "Reparación en DOLARES "
        Me.DOLARES.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(10, 181)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(425, 184)
        Me.TabControl2.TabIndex = 163
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grdTareas)
        Me.TabPage2.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(417, 155)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = "Tareas"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.grdRepuestos)
        Me.TabPage3.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(417, 155)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Repuestos"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(312, 126)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Consultar Stock"
        Me.Button2.UseVisualStyleBackColor = False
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
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.Connection = Nothing
        Me.TableAdapterManager3.UpdateOrder = Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager4
        '
        Me.TableAdapterManager4.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager4.Connection = Nothing
        Me.TableAdapterManager4.UpdateOrder = Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormServicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(811, 546)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtDescRep)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtDescMO)
        Me.Controls.Add(Me.grdRepUsados)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grdEquipos)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_FormServicio.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FormServicio"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Formulario de Servicio"
        CType(Me.grdRepuestos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTareas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.grdRepUsados, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTotalRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTotalRep2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTotalMO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtTotalMO2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDolares, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPesos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl3.ResumeLayout(False)
        Me.PESOS.ResumeLayout(False)
        Me.PESOS.PerformLayout()
        Me.DOLARES.ResumeLayout(False)
        Me.DOLARES.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSerie As System.Windows.Forms.TextBox
    Friend WithEvents grdTareas As System.Windows.Forms.DataGridView
    Friend WithEvents txtEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFalla As System.Windows.Forms.TextBox
    Friend WithEvents txtFechaIngreso As System.Windows.Forms.TextBox
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents txtEquipo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdPresupuestar As System.Windows.Forms.RadioButton
    Friend WithEvents rdReparacion As System.Windows.Forms.RadioButton
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEstadoReparacion As System.Windows.Forms.TextBox
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Public WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents txtSector As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rdDesaprobar As System.Windows.Forms.RadioButton
    Friend WithEvents rdAprobar As System.Windows.Forms.RadioButton
    Friend WithEvents grdEquipos As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtTareaRealizada As System.Windows.Forms.TextBox
    Friend WithEvents grdRepuestos As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDescRep As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDescMO As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotalMO As System.Windows.Forms.NumericUpDown
    Friend WithEvents TxtTotalRep As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtTotalMO2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtTotalRep2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtDolares As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtPesos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents grdRepUsados As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents PESOS As System.Windows.Forms.TabPage
    Friend WithEvents DOLARES As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TableAdapterManager1 As Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManager2 As Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManager3 As Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManager4 As Sistema_de_Gestion_Tecnica.DsIngresoTableAdapters.TableAdapterManager
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
