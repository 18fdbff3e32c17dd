<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IngresarEquipos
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
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnSalir = New System.Windows.Forms.Button()
        Me.GroupBoxDatosaIngresar = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNro = New System.Windows.Forms.TextBox()
        Me.ComboTelefono = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.lblApellido = New System.Windows.Forms.Label()
        Me.lblSector = New System.Windows.Forms.Label()
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.TxtEmail = New System.Windows.Forms.TextBox()
        Me.TxtApellido = New System.Windows.Forms.TextBox()
        Me.TxtSector = New System.Windows.Forms.TextBox()
        Me.TxtDireccion = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboContacto = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboSucursal = New System.Windows.Forms.ComboBox()
        Me.lblEmpresa = New System.Windows.Forms.Label()
        Me.ComboClientes = New System.Windows.Forms.ComboBox()
        Me.lblSerialdelEquipo = New System.Windows.Forms.Label()
        Me.TxtSerial = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblFechaIngreso = New System.Windows.Forms.Label()
        Me.txtFecha = New System.Windows.Forms.TextBox()
        Me.lblNumeroOrden = New System.Windows.Forms.Label()
        Me.TxtNroOrden = New System.Windows.Forms.TextBox()
        Me.txtIdOrden = New System.Windows.Forms.TextBox()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.grdEquiposIngresados = New System.Windows.Forms.DataGridView()
        Me.Num = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Equipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Modelo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Falla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDEquipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Observacion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sector = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnGuardar = New System.Windows.Forms.Button()
        Me.SyraLioHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.txtModelo = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grdCN = New System.Windows.Forms.DataGridView()
        Me.txtEquipo = New System.Windows.Forms.TextBox()
        Me.grdEquipos = New System.Windows.Forms.DataGridView()
        Me.ComboSector = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ListAccesorios = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnBorrarEquipo = New System.Windows.Forms.Button()
        Me.BtnAgregarEquipo = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.cFalla = New System.Windows.Forms.TabPage()
        Me.txtFalla = New System.Windows.Forms.TextBox()
        Me.cObservacion = New System.Windows.Forms.TabPage()
        Me.txtObservacion = New System.Windows.Forms.TextBox()
        Me.GroupBoxDatosaIngresar.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grdEquiposIngresados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdCN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.cFalla.SuspendLayout()
        Me.cObservacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSalir
        '
        Me.btnSalir.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.btnSalir, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Button1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.btnSalir, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnSalir.Location = New System.Drawing.Point(631, 503)
        Me.btnSalir.Name = "btnSalir"
        Me.SyraLioHelpProvider.SetShowHelp(Me.btnSalir, True)
        Me.btnSalir.Size = New System.Drawing.Size(147, 31)
        Me.btnSalir.TabIndex = 7
        Me.btnSalir.Text = "&Salir"
        Me.btnSalir.UseVisualStyleBackColor = True
        '
        'GroupBoxDatosaIngresar
        '
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.Label5)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.txtNro)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.ComboTelefono)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.Label6)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.lblTelefono)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.lblApellido)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.lblSector)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.lblDireccion)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.TxtEmail)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.TxtApellido)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.TxtSector)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.TxtDireccion)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.Label2)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.ComboContacto)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.Label1)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.ComboSucursal)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.lblEmpresa)
        Me.GroupBoxDatosaIngresar.Controls.Add(Me.ComboClientes)
        Me.GroupBoxDatosaIngresar.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.GroupBoxDatosaIngresar, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_GroupBox1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.GroupBoxDatosaIngresar, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBoxDatosaIngresar.Location = New System.Drawing.Point(7, 56)
        Me.GroupBoxDatosaIngresar.Name = "GroupBoxDatosaIngresar"
        Me.SyraLioHelpProvider.SetShowHelp(Me.GroupBoxDatosaIngresar, True)
        Me.GroupBoxDatosaIngresar.Size = New System.Drawing.Size(771, 111)
        Me.GroupBoxDatosaIngresar.TabIndex = 7
        Me.GroupBoxDatosaIngresar.TabStop = False
        Me.GroupBoxDatosaIngresar.Text = "Datos del Cliente:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label5, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label2")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label5, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label5.Location = New System.Drawing.Point(654, 20)
        Me.Label5.Name = "Label5"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label5, True)
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Nro:"
        '
        'txtNro
        '
        Me.txtNro.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.txtNro, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtDireccion")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.txtNro, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtNro.Location = New System.Drawing.Point(696, 16)
        Me.txtNro.Name = "txtNro"
        Me.txtNro.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.txtNro, True)
        Me.txtNro.Size = New System.Drawing.Size(64, 21)
        Me.txtNro.TabIndex = 40
        '
        'ComboTelefono
        '
        Me.ComboTelefono.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTelefono.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTelefono.FormattingEnabled = True
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.ComboTelefono, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_ComboClientes")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.ComboTelefono, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboTelefono.Location = New System.Drawing.Point(91, 82)
        Me.ComboTelefono.Name = "ComboTelefono"
        Me.SyraLioHelpProvider.SetShowHelp(Me.ComboTelefono, True)
        Me.ComboTelefono.Size = New System.Drawing.Size(238, 21)
        Me.ComboTelefono.TabIndex = 39
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label6, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label6")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label6, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label6.Location = New System.Drawing.Point(375, 85)
        Me.Label6.Name = "Label6"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label6, True)
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Email:"
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblTelefono, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label5")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblTelefono, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblTelefono.Location = New System.Drawing.Point(8, 85)
        Me.lblTelefono.Name = "lblTelefono"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblTelefono, True)
        Me.lblTelefono.Size = New System.Drawing.Size(68, 13)
        Me.lblTelefono.TabIndex = 37
        Me.lblTelefono.Text = "Telefono:"
        '
        'lblApellido
        '
        Me.lblApellido.AutoSize = True
        Me.lblApellido.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblApellido, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label4")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblApellido, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblApellido.Location = New System.Drawing.Point(361, 63)
        Me.lblApellido.Name = "lblApellido"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblApellido, True)
        Me.lblApellido.Size = New System.Drawing.Size(57, 13)
        Me.lblApellido.TabIndex = 36
        Me.lblApellido.Text = "Apellido:"
        '
        'lblSector
        '
        Me.lblSector.AutoSize = True
        Me.lblSector.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblSector, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label3")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblSector, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblSector.Location = New System.Drawing.Point(369, 40)
        Me.lblSector.Name = "lblSector"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblSector, True)
        Me.lblSector.Size = New System.Drawing.Size(49, 13)
        Me.lblSector.TabIndex = 35
        Me.lblSector.Text = "Sector:"
        '
        'lblDireccion
        '
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblDireccion, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label2")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblDireccion, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblDireccion.Location = New System.Drawing.Point(355, 19)
        Me.lblDireccion.Name = "lblDireccion"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblDireccion, True)
        Me.lblDireccion.Size = New System.Drawing.Size(65, 13)
        Me.lblDireccion.TabIndex = 34
        Me.lblDireccion.Text = "Dirección:"
        '
        'TxtEmail
        '
        Me.TxtEmail.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.TxtEmail, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtEmail")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.TxtEmail, System.Windows.Forms.HelpNavigator.Topic)
        Me.TxtEmail.Location = New System.Drawing.Point(430, 82)
        Me.TxtEmail.Name = "TxtEmail"
        Me.TxtEmail.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.TxtEmail, True)
        Me.TxtEmail.Size = New System.Drawing.Size(330, 21)
        Me.TxtEmail.TabIndex = 33
        '
        'TxtApellido
        '
        Me.TxtApellido.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.TxtApellido, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtApellido")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.TxtApellido, System.Windows.Forms.HelpNavigator.Topic)
        Me.TxtApellido.Location = New System.Drawing.Point(430, 60)
        Me.TxtApellido.Name = "TxtApellido"
        Me.TxtApellido.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.TxtApellido, True)
        Me.TxtApellido.Size = New System.Drawing.Size(330, 21)
        Me.TxtApellido.TabIndex = 31
        '
        'TxtSector
        '
        Me.TxtSector.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.TxtSector, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtNombre")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.TxtSector, System.Windows.Forms.HelpNavigator.Topic)
        Me.TxtSector.Location = New System.Drawing.Point(430, 38)
        Me.TxtSector.Name = "TxtSector"
        Me.TxtSector.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.TxtSector, True)
        Me.TxtSector.Size = New System.Drawing.Size(220, 21)
        Me.TxtSector.TabIndex = 30
        '
        'TxtDireccion
        '
        Me.TxtDireccion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.TxtDireccion, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtDireccion")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.TxtDireccion, System.Windows.Forms.HelpNavigator.Topic)
        Me.TxtDireccion.Location = New System.Drawing.Point(430, 16)
        Me.TxtDireccion.Name = "TxtDireccion"
        Me.TxtDireccion.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.TxtDireccion, True)
        Me.TxtDireccion.Size = New System.Drawing.Size(220, 21)
        Me.TxtDireccion.TabIndex = 29
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label2, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(7, 64)
        Me.Label2.Name = "Label2"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Contacto:"
        '
        'ComboContacto
        '
        Me.ComboContacto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboContacto.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboContacto.FormattingEnabled = True
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.ComboContacto, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_ComboClientes")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.ComboContacto, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboContacto.Location = New System.Drawing.Point(91, 60)
        Me.ComboContacto.Name = "ComboContacto"
        Me.SyraLioHelpProvider.SetShowHelp(Me.ComboContacto, True)
        Me.ComboContacto.Size = New System.Drawing.Size(238, 21)
        Me.ComboContacto.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label1, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(8, 41)
        Me.Label1.Name = "Label1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Sucursal:"
        '
        'ComboSucursal
        '
        Me.ComboSucursal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSucursal.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSucursal.FormattingEnabled = True
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.ComboSucursal, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_ComboClientes")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.ComboSucursal, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboSucursal.Location = New System.Drawing.Point(91, 38)
        Me.ComboSucursal.Name = "ComboSucursal"
        Me.SyraLioHelpProvider.SetShowHelp(Me.ComboSucursal, True)
        Me.ComboSucursal.Size = New System.Drawing.Size(238, 21)
        Me.ComboSucursal.TabIndex = 14
        '
        'lblEmpresa
        '
        Me.lblEmpresa.AutoSize = True
        Me.lblEmpresa.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblEmpresa, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblEmpresa, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblEmpresa.Location = New System.Drawing.Point(7, 19)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblEmpresa, True)
        Me.lblEmpresa.Size = New System.Drawing.Size(68, 13)
        Me.lblEmpresa.TabIndex = 13
        Me.lblEmpresa.Text = "Empresa:"
        '
        'ComboClientes
        '
        Me.ComboClientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboClientes.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboClientes.FormattingEnabled = True
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.ComboClientes, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_ComboClientes")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.ComboClientes, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboClientes.Location = New System.Drawing.Point(91, 16)
        Me.ComboClientes.Name = "ComboClientes"
        Me.SyraLioHelpProvider.SetShowHelp(Me.ComboClientes, True)
        Me.ComboClientes.Size = New System.Drawing.Size(238, 21)
        Me.ComboClientes.TabIndex = 0
        '
        'lblSerialdelEquipo
        '
        Me.lblSerialdelEquipo.AutoSize = True
        Me.lblSerialdelEquipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblSerialdelEquipo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label11")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblSerialdelEquipo, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblSerialdelEquipo.Location = New System.Drawing.Point(429, 52)
        Me.lblSerialdelEquipo.Name = "lblSerialdelEquipo"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblSerialdelEquipo, True)
        Me.lblSerialdelEquipo.Size = New System.Drawing.Size(82, 13)
        Me.lblSerialdelEquipo.TabIndex = 18
        Me.lblSerialdelEquipo.Text = "Serie (SN) :"
        '
        'TxtSerial
        '
        Me.TxtSerial.BackColor = System.Drawing.Color.SpringGreen
        Me.TxtSerial.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.TxtSerial, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtSerial")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.TxtSerial, System.Windows.Forms.HelpNavigator.Topic)
        Me.TxtSerial.Location = New System.Drawing.Point(516, 49)
        Me.TxtSerial.Name = "TxtSerial"
        Me.SyraLioHelpProvider.SetShowHelp(Me.TxtSerial, True)
        Me.TxtSerial.Size = New System.Drawing.Size(243, 21)
        Me.TxtSerial.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.GroupBox3.Controls.Add(Me.lblFechaIngreso)
        Me.GroupBox3.Controls.Add(Me.txtFecha)
        Me.GroupBox3.Controls.Add(Me.lblNumeroOrden)
        Me.GroupBox3.Controls.Add(Me.TxtNroOrden)
        Me.GroupBox3.Controls.Add(Me.txtIdOrden)
        Me.GroupBox3.Controls.Add(Me.txtId)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.GroupBox3, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_GroupBox3")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.GroupBox3, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.SyraLioHelpProvider.SetShowHelp(Me.GroupBox3, True)
        Me.GroupBox3.Size = New System.Drawing.Size(795, 34)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        '
        'lblFechaIngreso
        '
        Me.lblFechaIngreso.AutoSize = True
        Me.lblFechaIngreso.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblFechaIngreso, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label8")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblFechaIngreso, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblFechaIngreso.Location = New System.Drawing.Point(507, 13)
        Me.lblFechaIngreso.Name = "lblFechaIngreso"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblFechaIngreso, True)
        Me.lblFechaIngreso.Size = New System.Drawing.Size(129, 16)
        Me.lblFechaIngreso.TabIndex = 40
        Me.lblFechaIngreso.Text = "Fecha de Ingreso:"
        '
        'txtFecha
        '
        Me.txtFecha.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtFecha.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFecha.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.txtFecha, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_txtFecha")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.txtFecha, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtFecha.Location = New System.Drawing.Point(632, 13)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.txtFecha, True)
        Me.txtFecha.Size = New System.Drawing.Size(139, 20)
        Me.txtFecha.TabIndex = 39
        Me.txtFecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNumeroOrden
        '
        Me.lblNumeroOrden.AutoSize = True
        Me.lblNumeroOrden.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.lblNumeroOrden, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label7")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.lblNumeroOrden, System.Windows.Forms.HelpNavigator.Topic)
        Me.lblNumeroOrden.Location = New System.Drawing.Point(9, 13)
        Me.lblNumeroOrden.Name = "lblNumeroOrden"
        Me.SyraLioHelpProvider.SetShowHelp(Me.lblNumeroOrden, True)
        Me.lblNumeroOrden.Size = New System.Drawing.Size(152, 16)
        Me.lblNumeroOrden.TabIndex = 38
        Me.lblNumeroOrden.Text = "Orden de Servicio Nº:"
        '
        'TxtNroOrden
        '
        Me.TxtNroOrden.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TxtNroOrden.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtNroOrden.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.TxtNroOrden, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtNroOrden")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.TxtNroOrden, System.Windows.Forms.HelpNavigator.Topic)
        Me.TxtNroOrden.Location = New System.Drawing.Point(167, 10)
        Me.TxtNroOrden.Name = "TxtNroOrden"
        Me.TxtNroOrden.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.TxtNroOrden, True)
        Me.TxtNroOrden.Size = New System.Drawing.Size(142, 24)
        Me.TxtNroOrden.TabIndex = 37
        '
        'txtIdOrden
        '
        Me.txtIdOrden.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.txtIdOrden, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtSerial")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.txtIdOrden, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtIdOrden.Location = New System.Drawing.Point(247, 11)
        Me.txtIdOrden.Name = "txtIdOrden"
        Me.SyraLioHelpProvider.SetShowHelp(Me.txtIdOrden, True)
        Me.txtIdOrden.Size = New System.Drawing.Size(33, 23)
        Me.txtIdOrden.TabIndex = 36
        '
        'txtId
        '
        Me.txtId.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.txtId, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtSerial")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.txtId, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtId.Location = New System.Drawing.Point(206, 11)
        Me.txtId.Name = "txtId"
        Me.SyraLioHelpProvider.SetShowHelp(Me.txtId, True)
        Me.txtId.Size = New System.Drawing.Size(33, 23)
        Me.txtId.TabIndex = 33
        '
        'grdEquiposIngresados
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEquiposIngresados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.grdEquiposIngresados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdEquiposIngresados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Num, Me.Equipo, Me.Modelo, Me.Serie, Me.Falla, Me.IDEquipo, Me.Observacion, Me.Sector})
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEquiposIngresados.DefaultCellStyle = DataGridViewCellStyle29
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.grdEquiposIngresados, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_grdEquiposIngresado" & _
        "s")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.grdEquiposIngresados, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdEquiposIngresados.Location = New System.Drawing.Point(7, 395)
        Me.grdEquiposIngresados.Name = "grdEquiposIngresados"
        Me.grdEquiposIngresados.RowHeadersVisible = False
        Me.SyraLioHelpProvider.SetShowHelp(Me.grdEquiposIngresados, True)
        Me.grdEquiposIngresados.Size = New System.Drawing.Size(771, 96)
        Me.grdEquiposIngresados.TabIndex = 26
        '
        'Num
        '
        Me.Num.HeaderText = "#"
        Me.Num.Name = "Num"
        Me.Num.Width = 40
        '
        'Equipo
        '
        Me.Equipo.HeaderText = "Equipo"
        Me.Equipo.Name = "Equipo"
        '
        'Modelo
        '
        Me.Modelo.HeaderText = "Modelo"
        Me.Modelo.Name = "Modelo"
        Me.Modelo.Width = 150
        '
        'Serie
        '
        Me.Serie.HeaderText = "Serie"
        Me.Serie.Name = "Serie"
        Me.Serie.Width = 150
        '
        'Falla
        '
        Me.Falla.HeaderText = "Falla Declarada"
        Me.Falla.Name = "Falla"
        Me.Falla.Width = 600
        '
        'IDEquipo
        '
        Me.IDEquipo.HeaderText = "IDEquipo"
        Me.IDEquipo.Name = "IDEquipo"
        Me.IDEquipo.Visible = False
        '
        'Observacion
        '
        Me.Observacion.HeaderText = "Observacion"
        Me.Observacion.Name = "Observacion"
        Me.Observacion.Visible = False
        '
        'Sector
        '
        Me.Sector.HeaderText = "Sector"
        Me.Sector.Name = "Sector"
        Me.Sector.Visible = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.btnGuardar, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_btnGuardar")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.btnGuardar, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnGuardar.Location = New System.Drawing.Point(477, 503)
        Me.btnGuardar.Name = "btnGuardar"
        Me.SyraLioHelpProvider.SetShowHelp(Me.btnGuardar, True)
        Me.btnGuardar.Size = New System.Drawing.Size(147, 31)
        Me.btnGuardar.TabIndex = 6
        Me.btnGuardar.Text = "&Guardar / Imprimir"
        Me.btnGuardar.UseVisualStyleBackColor = True
        '
        'SyraLioHelpProvider
        '
        Me.SyraLioHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'LblTitulo
        '
        Me.LblTitulo.AutoSize = True
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LblTitulo.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.LblTitulo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label7")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.LblTitulo, System.Windows.Forms.HelpNavigator.Topic)
        Me.LblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.LblTitulo.Name = "LblTitulo"
        Me.SyraLioHelpProvider.SetShowHelp(Me.LblTitulo, True)
        Me.LblTitulo.Size = New System.Drawing.Size(796, 23)
        Me.LblTitulo.TabIndex = 28
        Me.LblTitulo.Text = "                             ORDEN DE INGRESO A REPARACION                                 "
        '
        'txtModelo
        '
        Me.txtModelo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.txtModelo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtSerial")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.txtModelo, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtModelo.Location = New System.Drawing.Point(202, 127)
        Me.txtModelo.Name = "txtModelo"
        Me.txtModelo.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.txtModelo, True)
        Me.txtModelo.Size = New System.Drawing.Size(212, 21)
        Me.txtModelo.TabIndex = 29
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.grdCN)
        Me.GroupBox1.Controls.Add(Me.txtEquipo)
        Me.GroupBox1.Controls.Add(Me.grdEquipos)
        Me.GroupBox1.Controls.Add(Me.ComboSector)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ListAccesorios)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtSerial)
        Me.GroupBox1.Controls.Add(Me.txtModelo)
        Me.GroupBox1.Controls.Add(Me.lblSerialdelEquipo)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.GroupBox1, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_GroupBox1")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(770, 158)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos del Equipo:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label8, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label12")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label8, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label8.Location = New System.Drawing.Point(199, 113)
        Me.Label8.Name = "Label8"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label8, True)
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "Código (CN):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label3, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label12")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(8, 112)
        Me.Label3.Name = "Label3"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "Modelo Equipo:"
        '
        'grdCN
        '
        Me.grdCN.AllowUserToOrderColumns = True
        Me.grdCN.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.grdCN.CausesValidation = False
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCN.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.grdCN.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdCN.DefaultCellStyle = DataGridViewCellStyle27
        Me.grdCN.GridColor = System.Drawing.SystemColors.ControlLight
        Me.grdCN.Location = New System.Drawing.Point(202, 17)
        Me.grdCN.Name = "grdCN"
        Me.grdCN.ReadOnly = True
        Me.grdCN.RowHeadersVisible = False
        Me.grdCN.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdCN.Size = New System.Drawing.Size(212, 93)
        Me.grdCN.TabIndex = 109
        '
        'txtEquipo
        '
        Me.txtEquipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.txtEquipo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_TxtSerial")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.txtEquipo, System.Windows.Forms.HelpNavigator.Topic)
        Me.txtEquipo.Location = New System.Drawing.Point(12, 126)
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.ReadOnly = True
        Me.SyraLioHelpProvider.SetShowHelp(Me.txtEquipo, True)
        Me.txtEquipo.Size = New System.Drawing.Size(171, 21)
        Me.txtEquipo.TabIndex = 108
        '
        'grdEquipos
        '
        Me.grdEquipos.AllowUserToOrderColumns = True
        Me.grdEquipos.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.grdEquipos.CausesValidation = False
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEquipos.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.grdEquipos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdEquipos.DefaultCellStyle = DataGridViewCellStyle30
        Me.grdEquipos.GridColor = System.Drawing.SystemColors.ControlLight
        Me.grdEquipos.Location = New System.Drawing.Point(12, 17)
        Me.grdEquipos.Name = "grdEquipos"
        Me.grdEquipos.ReadOnly = True
        Me.grdEquipos.RowHeadersVisible = False
        Me.grdEquipos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdEquipos.Size = New System.Drawing.Size(171, 93)
        Me.grdEquipos.TabIndex = 107
        '
        'ComboSector
        '
        Me.ComboSector.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSector.FormattingEnabled = True
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.ComboSector, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_ComboEquipos")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.ComboSector, System.Windows.Forms.HelpNavigator.Topic)
        Me.ComboSector.Items.AddRange(New Object() {"SERVICIOS", "TECNOLOGIA", "LOGISTICA", "SISTEMAS", "MISALIA", "BRARETEC", "TELVOVIK", "AGUAS TELVOVIK"})
        Me.ComboSector.Location = New System.Drawing.Point(516, 22)
        Me.ComboSector.Name = "ComboSector"
        Me.SyraLioHelpProvider.SetShowHelp(Me.ComboSector, True)
        Me.ComboSector.Size = New System.Drawing.Size(243, 21)
        Me.ComboSector.TabIndex = 37
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label7, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label12")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label7, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label7.Location = New System.Drawing.Point(454, 25)
        Me.Label7.Name = "Label7"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label7, True)
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Sector :"
        '
        'ListAccesorios
        '
        Me.ListAccesorios.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListAccesorios.FormattingEnabled = True
        Me.ListAccesorios.Items.AddRange(New Object() {"Con Bateria", "Con Cable de Comunicacion", "Con Funda", "Con Insumos", "Con Mango", "Con Stylus", "Con Tapa", "Con Tarjeta de Memoria", "Con Tarjeta SIM", "Sin Bateria", "Sin Cable de Comunicacion", "Sin Funda ", "Sin Insumos", "Sin Mango", "Sin Stylus", "Sin Tapa", "Sin Tarjeta de Memoria", "Sin Tarjeta SIM"})
        Me.ListAccesorios.Location = New System.Drawing.Point(517, 78)
        Me.ListAccesorios.Name = "ListAccesorios"
        Me.ListAccesorios.Size = New System.Drawing.Size(242, 69)
        Me.ListAccesorios.Sorted = True
        Me.ListAccesorios.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Label4, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_Label11")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Label4, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label4.Location = New System.Drawing.Point(425, 82)
        Me.Label4.Name = "Label4"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Label4, True)
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Accesorios :"
        '
        'BtnBorrarEquipo
        '
        Me.BtnBorrarEquipo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.BtnBorrarEquipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.BtnBorrarEquipo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_BtnBorrarEquipo")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.BtnBorrarEquipo, System.Windows.Forms.HelpNavigator.Topic)
        Me.BtnBorrarEquipo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnBorrarEquipo.Location = New System.Drawing.Point(139, 503)
        Me.BtnBorrarEquipo.Name = "BtnBorrarEquipo"
        Me.SyraLioHelpProvider.SetShowHelp(Me.BtnBorrarEquipo, True)
        Me.BtnBorrarEquipo.Size = New System.Drawing.Size(117, 31)
        Me.BtnBorrarEquipo.TabIndex = 5
        Me.BtnBorrarEquipo.Text = "Quitar Equipo"
        Me.BtnBorrarEquipo.UseVisualStyleBackColor = False
        '
        'BtnAgregarEquipo
        '
        Me.BtnAgregarEquipo.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.BtnAgregarEquipo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.BtnAgregarEquipo, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_BtnAgregarEquipo")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.BtnAgregarEquipo, System.Windows.Forms.HelpNavigator.Topic)
        Me.BtnAgregarEquipo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAgregarEquipo.Location = New System.Drawing.Point(-200, 553)
        Me.BtnAgregarEquipo.Name = "BtnAgregarEquipo"
        Me.SyraLioHelpProvider.SetShowHelp(Me.BtnAgregarEquipo, True)
        Me.BtnAgregarEquipo.Size = New System.Drawing.Size(117, 43)
        Me.BtnAgregarEquipo.TabIndex = 4
        Me.BtnAgregarEquipo.Text = "Agregar Equipo"
        Me.BtnAgregarEquipo.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyraLioHelpProvider.SetHelpKeyword(Me.Button1, "Pantallas Interfaz_Form_IngresarEquipos.htm#IngresarEquipos_BtnBorrarEquipo")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(7, 503)
        Me.Button1.Name = "Button1"
        Me.SyraLioHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(117, 31)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Agregar Equipo"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.cFalla)
        Me.TabControl1.Controls.Add(Me.cObservacion)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(6, 326)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(778, 65)
        Me.TabControl1.TabIndex = 32
        '
        'cFalla
        '
        Me.cFalla.Controls.Add(Me.txtFalla)
        Me.cFalla.Location = New System.Drawing.Point(4, 22)
        Me.cFalla.Name = "cFalla"
        Me.cFalla.Padding = New System.Windows.Forms.Padding(3)
        Me.cFalla.Size = New System.Drawing.Size(770, 39)
        Me.cFalla.TabIndex = 0
        Me.cFalla.Text = "Falla declarada por el cliente"
        Me.cFalla.UseVisualStyleBackColor = True
        '
        'txtFalla
        '
        Me.txtFalla.Location = New System.Drawing.Point(4, 5)
        Me.txtFalla.Multiline = True
        Me.txtFalla.Name = "txtFalla"
        Me.txtFalla.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFalla.Size = New System.Drawing.Size(764, 34)
        Me.txtFalla.TabIndex = 0
        Me.txtFalla.Text = "Revisar el equipo y de ser necesario elaborar un presupuesto."
        '
        'cObservacion
        '
        Me.cObservacion.Controls.Add(Me.txtObservacion)
        Me.cObservacion.Location = New System.Drawing.Point(4, 22)
        Me.cObservacion.Name = "cObservacion"
        Me.cObservacion.Padding = New System.Windows.Forms.Padding(3)
        Me.cObservacion.Size = New System.Drawing.Size(770, 39)
        Me.cObservacion.TabIndex = 1
        Me.cObservacion.Text = "Observaciones y Accesorios"
        Me.cObservacion.UseVisualStyleBackColor = True
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(3, 6)
        Me.txtObservacion.Multiline = True
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacion.Size = New System.Drawing.Size(765, 31)
        Me.txtObservacion.TabIndex = 1
        '
        'IngresarEquipos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(787, 539)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnGuardar)
        Me.Controls.Add(Me.BtnBorrarEquipo)
        Me.Controls.Add(Me.BtnAgregarEquipo)
        Me.Controls.Add(Me.grdEquiposIngresados)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBoxDatosaIngresar)
        Me.Controls.Add(Me.btnSalir)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.SyraLioHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_IngresarEquipos.htm")
        Me.SyraLioHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.MaximizeBox = False
        Me.Name = "IngresarEquipos"
        Me.SyraLioHelpProvider.SetShowHelp(Me, True)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingreso de  Equipos"
        Me.GroupBoxDatosaIngresar.ResumeLayout(False)
        Me.GroupBoxDatosaIngresar.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.grdEquiposIngresados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grdCN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdEquipos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.cFalla.ResumeLayout(False)
        Me.cFalla.PerformLayout()
        Me.cObservacion.ResumeLayout(False)
        Me.cObservacion.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSalir As System.Windows.Forms.Button
    Friend WithEvents GroupBoxDatosaIngresar As System.Windows.Forms.GroupBox
    Friend WithEvents ComboClientes As System.Windows.Forms.ComboBox
    Friend WithEvents lblEmpresa As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSerialdelEquipo As System.Windows.Forms.Label
    Friend WithEvents TxtSerial As System.Windows.Forms.TextBox
    Friend WithEvents grdEquiposIngresados As System.Windows.Forms.DataGridView
    Friend WithEvents BtnAgregarEquipo As System.Windows.Forms.Button
    Friend WithEvents BtnBorrarEquipo As System.Windows.Forms.Button
    Friend WithEvents btnGuardar As System.Windows.Forms.Button
    Friend WithEvents SyraLioHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboContacto As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboSucursal As System.Windows.Forms.ComboBox
    Friend WithEvents txtModelo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents lblApellido As System.Windows.Forms.Label
    Friend WithEvents lblSector As System.Windows.Forms.Label
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
    Friend WithEvents TxtEmail As System.Windows.Forms.TextBox
    Friend WithEvents TxtApellido As System.Windows.Forms.TextBox
    Friend WithEvents TxtSector As System.Windows.Forms.TextBox
    Friend WithEvents TxtDireccion As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboTelefono As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents cFalla As System.Windows.Forms.TabPage
    Friend WithEvents cObservacion As System.Windows.Forms.TabPage
    Friend WithEvents txtFalla As System.Windows.Forms.TextBox
    Friend WithEvents txtObservacion As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblFechaIngreso As System.Windows.Forms.Label
    Friend WithEvents txtFecha As System.Windows.Forms.TextBox
    Friend WithEvents lblNumeroOrden As System.Windows.Forms.Label
    Friend WithEvents TxtNroOrden As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents ListAccesorios As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNro As System.Windows.Forms.TextBox
    Friend WithEvents txtIdOrden As System.Windows.Forms.TextBox
    Friend WithEvents ComboSector As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents grdEquipos As System.Windows.Forms.DataGridView
    Friend WithEvents txtEquipo As System.Windows.Forms.TextBox
    Friend WithEvents grdCN As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Num As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Equipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Modelo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Falla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDEquipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Observacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sector As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
