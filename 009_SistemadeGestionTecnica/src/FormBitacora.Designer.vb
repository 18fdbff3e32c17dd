<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBitacora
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBitacora))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnFiltarFechas = New System.Windows.Forms.Button()
        Me.btnFiltrarUsuario = New System.Windows.Forms.Button()
        Me.grdBitacora = New System.Windows.Forms.DataGridView()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cmbUsuarios = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CNetHelpProvider = New System.Windows.Forms.HelpProvider()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.grdBitacora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label1, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_Label1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label1.Location = New System.Drawing.Point(181, 40)
        Me.Label1.Name = "Label1"
        Me.CNetHelpProvider.SetShowHelp(Me.Label1, True)
        Me.Label1.Size = New System.Drawing.Size(476, 37)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Registro de Accesos al Sistema "
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button1, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button1, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button1.Location = New System.Drawing.Point(581, 636)
        Me.Button1.Name = "Button1"
        Me.CNetHelpProvider.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(152, 36)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "&Volver al Menu"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnFiltarFechas
        '
        Me.btnFiltarFechas.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnFiltarFechas, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_btnVer")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnFiltarFechas, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnFiltarFechas.Location = New System.Drawing.Point(574, 33)
        Me.btnFiltarFechas.Name = "btnFiltarFechas"
        Me.CNetHelpProvider.SetShowHelp(Me.btnFiltarFechas, True)
        Me.btnFiltarFechas.Size = New System.Drawing.Size(152, 36)
        Me.btnFiltarFechas.TabIndex = 25
        Me.btnFiltarFechas.Text = "Filtrar por Fechas"
        Me.btnFiltarFechas.UseVisualStyleBackColor = True
        '
        'btnFiltrarUsuario
        '
        Me.btnFiltrarUsuario.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnFiltrarUsuario.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.btnFiltrarUsuario, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_btnEliminar")
        Me.CNetHelpProvider.SetHelpNavigator(Me.btnFiltrarUsuario, System.Windows.Forms.HelpNavigator.Topic)
        Me.btnFiltrarUsuario.Location = New System.Drawing.Point(206, 33)
        Me.btnFiltrarUsuario.Name = "btnFiltrarUsuario"
        Me.CNetHelpProvider.SetShowHelp(Me.btnFiltrarUsuario, True)
        Me.btnFiltrarUsuario.Size = New System.Drawing.Size(141, 36)
        Me.btnFiltrarUsuario.TabIndex = 24
        Me.btnFiltrarUsuario.TabStop = False
        Me.btnFiltrarUsuario.Text = "Filtrar por Usuario"
        Me.btnFiltrarUsuario.UseVisualStyleBackColor = True
        '
        'grdBitacora
        '
        Me.grdBitacora.AllowUserToAddRows = False
        Me.grdBitacora.AllowUserToDeleteRows = False
        Me.grdBitacora.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdBitacora.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdBitacora.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CNetHelpProvider.SetHelpKeyword(Me.grdBitacora, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_grdBitacora")
        Me.CNetHelpProvider.SetHelpNavigator(Me.grdBitacora, System.Windows.Forms.HelpNavigator.Topic)
        Me.grdBitacora.Location = New System.Drawing.Point(47, 110)
        Me.grdBitacora.Name = "grdBitacora"
        Me.grdBitacora.ReadOnly = True
        Me.grdBitacora.RowHeadersVisible = False
        Me.CNetHelpProvider.SetShowHelp(Me.grdBitacora, True)
        Me.grdBitacora.Size = New System.Drawing.Size(663, 398)
        Me.grdBitacora.TabIndex = 21
        '
        'PictureBox2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.PictureBox2, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_PictureBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.PictureBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.PictureBox2, True)
        Me.PictureBox2.Size = New System.Drawing.Size(130, 83)
        Me.PictureBox2.TabIndex = 27
        Me.PictureBox2.TabStop = False
        '
        'cmbUsuarios
        '
        Me.cmbUsuarios.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUsuarios.FormattingEnabled = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.cmbUsuarios, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_ComboBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.cmbUsuarios, System.Windows.Forms.HelpNavigator.Topic)
        Me.cmbUsuarios.Location = New System.Drawing.Point(13, 33)
        Me.cmbUsuarios.Name = "cmbUsuarios"
        Me.CNetHelpProvider.SetShowHelp(Me.cmbUsuarios, True)
        Me.cmbUsuarios.Size = New System.Drawing.Size(183, 24)
        Me.cmbUsuarios.TabIndex = 29
        '
        'TextBox1
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox1, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_TextBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox1.Location = New System.Drawing.Point(445, 38)
        Me.TextBox1.Name = "TextBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox1, True)
        Me.TextBox1.Size = New System.Drawing.Size(109, 23)
        Me.TextBox1.TabIndex = 30
        '
        'TextBox2
        '
        Me.CNetHelpProvider.SetHelpKeyword(Me.TextBox2, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_TextBox2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.TextBox2, System.Windows.Forms.HelpNavigator.Topic)
        Me.TextBox2.Location = New System.Drawing.Point(445, 73)
        Me.TextBox2.Name = "TextBox2"
        Me.CNetHelpProvider.SetShowHelp(Me.TextBox2, True)
        Me.TextBox2.Size = New System.Drawing.Size(109, 23)
        Me.TextBox2.TabIndex = 31
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnFiltrarUsuario)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.btnFiltarFechas)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.cmbUsuarios)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.GroupBox1, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_GroupBox1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.GroupBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 514)
        Me.GroupBox1.Name = "GroupBox1"
        Me.CNetHelpProvider.SetShowHelp(Me.GroupBox1, True)
        Me.GroupBox1.Size = New System.Drawing.Size(739, 111)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Filtros de Bitacora"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label3, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_Label3")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label3, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label3.Location = New System.Drawing.Point(382, 76)
        Me.Label3.Name = "Label3"
        Me.CNetHelpProvider.SetShowHelp(Me.Label3, True)
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Hasta:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.CNetHelpProvider.SetHelpKeyword(Me.Label2, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_Label2")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Label2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Label2.Location = New System.Drawing.Point(381, 42)
        Me.Label2.Name = "Label2"
        Me.CNetHelpProvider.SetShowHelp(Me.Label2, True)
        Me.Label2.Size = New System.Drawing.Size(54, 16)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Desde:"
        '
        'CNetHelpProvider
        '
        Me.CNetHelpProvider.HelpNamespace = "Pantallas Interfaz.chm"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CNetHelpProvider.SetHelpKeyword(Me.Button2, "Pantallas Interfaz_Form_FormBitacora.htm#FormBitacora_Button1")
        Me.CNetHelpProvider.SetHelpNavigator(Me.Button2, System.Windows.Forms.HelpNavigator.Topic)
        Me.Button2.Location = New System.Drawing.Point(409, 636)
        Me.Button2.Name = "Button2"
        Me.CNetHelpProvider.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(152, 36)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "&Limpiar Bitacora"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FormBitacora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(758, 684)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grdBitacora)
        Me.CNetHelpProvider.SetHelpKeyword(Me, "Pantallas Interfaz_Form_FormBitacora.htm")
        Me.CNetHelpProvider.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.Name = "FormBitacora"
        Me.CNetHelpProvider.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FormBitacora"
        CType(Me.grdBitacora, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnFiltarFechas As System.Windows.Forms.Button
    Friend WithEvents btnFiltrarUsuario As System.Windows.Forms.Button
    Friend WithEvents grdBitacora As System.Windows.Forms.DataGridView
    Friend WithEvents cmbUsuarios As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CNetHelpProvider As System.Windows.Forms.HelpProvider
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
