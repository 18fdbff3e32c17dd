' Drives one client through create, delete, edit or read-only view, chosen by Operacion before the
' form loads. Load builds three grids (addresses, contacts, phones), each with a hidden ID column
' first, and binds them to lists returned by the client object held in mclienteABM. Load also sets
' the buttons for the chosen operation. Guardar either checks the razón social with a regex and a
' duplicate check before saving, or, on delete, removes every listed contact, address and phone
' before the client itself. Row buttons hide this form and open a child form prefilled from the
' selected row's cells, passing the client id taken from txtId.
Imports CapaNegocio

Public Class ABMClientes

#Region "PROPIEDADES"

    ''' <summary>
    ''' The numeric values matter: Load and btnGuardar_Click test mOperacion against the literals 1
    ''' to 4 in Select Case, so renumbering these members sends each operation into a different
    ''' branch.
    ''' </summary>
    Friend Enum TipoOperacion As Integer
        Alta = 1
        Baja = 2
        Modificacion = 3
        Vista = 4
    End Enum

    ''' <summary>
    ''' Load reads this value, so callers must set it before the form is shown; left unset it stays
    ''' 0, which matches no Select Case branch and is not Alta, so the grids still get loaded.
    ''' </summary>
    Friend Property Operacion As TipoOperacion
        Get
            Return mOperacion
        End Get
        Set(value As TipoOperacion)
            mOperacion = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps mclienteABM, the one client object read by Load, Guardar, the grid loaders and
    ''' TextChanged; the field starts as a new Clientes, so it is Nothing only if a caller assigns
    ''' Nothing here.
    ''' </summary>
    Friend Property ClienteAEditar As Clientes
        Get
            Return mclienteABM
        End Get
        Set(value As Clientes)
            mclienteABM = value
        End Set
    End Property

#End Region

#Region "VARIABLES"

    Dim mDir As New CapaNegocio.Direccion
    Dim mclienteABM As New CapaNegocio.Clientes
    Dim mDireccion As New CapaNegocio.Direccion
    Private mOperacion As TipoOperacion

    ''' <summary>
    ''' Variable validacion
    ''' </summary>
    ''' <remarks></remarks>
    Private RazonSocial As Boolean, Nombre As Boolean, Apellido As Boolean, Email As Boolean, Direccion As Boolean, Telefono As Boolean, Localidad As Boolean
    Public mIDcliente As Integer

#End Region


    '' METODOS



    Private Sub ClientesModificar_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load


        'Telefono' 
        'setea la visibilidad de el id oculto'
        txtId.Visible = False
        lblID.Visible = False

        ' Creo las columnas
        grdTelefonos.Columns.Add("cIndice", "Indice") 'DATO NO VISIBLE
        ' Column 0 binds the record's ID and stays hidden; the Eliminar and Modificar handlers and
        ' the delete-all loops read Cells(0) as that ID, so it must remain the first column added.
        grdTelefonos.Columns(0).DataPropertyName = "IDTelefono"
        grdTelefonos.Columns(0).Visible = False

        grdTelefonos.Columns.Add("cTipo", "Tipo")
        grdTelefonos.Columns(1).DataPropertyName = "Tipo"
        grdTelefonos.Columns(1).Width = 100

        grdTelefonos.Columns.Add("cNumero", "Numero")
        grdTelefonos.Columns(2).DataPropertyName = "Numero"
        grdTelefonos.Columns(2).Width = 200


        'Formato de la grilla
        grdTelefonos.ScrollBars = ScrollBars.Vertical
        grdTelefonos.AllowDrop = False
        grdTelefonos.AllowUserToAddRows = False
        grdTelefonos.AllowUserToDeleteRows = False
        grdTelefonos.AllowUserToResizeColumns = False
        grdTelefonos.AllowUserToResizeRows = False
        grdTelefonos.RowHeadersVisible = False
        grdTelefonos.ColumnHeadersVisible = True
        grdTelefonos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' With AutoGenerateColumns off, only the columns added above appear, each filled from the
        ' source field named in its DataPropertyName.
        grdTelefonos.AutoGenerateColumns = False

        'Contactos' - Es muy importante que el Id quede en la primer columna.'
        'Se utiliza para reconocer que fila fue la tildada así tomo cada uno de los campos para el modif.'
        ' Creo las columnas
        grdContactos.Columns.Add("cIndice", "Indice") 'DATO NO VISIBLE
        ' Cell indexes 1 to 4 (Nombre, Apellido, Sector, Email) are read by position in the
        ' contact handlers, so inserting a column here shifts every one of those reads.
        grdContactos.Columns(0).DataPropertyName = "IDContacto"
        grdContactos.Columns(0).Visible = False

        grdContactos.Columns.Add("cNombre", "Nombre")
        grdContactos.Columns(1).DataPropertyName = "Nombre"
        grdContactos.Columns(1).Width = 110

        grdContactos.Columns.Add("cApellido", "Apellido")
        grdContactos.Columns(2).DataPropertyName = "Apellido"
        grdContactos.Columns(2).Width = 110

        grdContactos.Columns.Add("cSector", "Sector")
        grdContactos.Columns(3).DataPropertyName = "Sector"
        grdContactos.Columns(3).Width = 110

        grdContactos.Columns.Add("cEmail", "Email")
        grdContactos.Columns(4).DataPropertyName = "Email"
        grdContactos.Columns(4).Width = 300


        'Formato de la grilla
        grdContactos.ScrollBars = ScrollBars.Vertical
        grdContactos.AllowDrop = False
        grdContactos.AllowUserToAddRows = False
        grdContactos.AllowUserToDeleteRows = False
        grdContactos.AllowUserToResizeColumns = False
        grdContactos.AllowUserToResizeRows = False
        grdContactos.RowHeadersVisible = False
        grdContactos.ColumnHeadersVisible = True
        grdContactos.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        grdContactos.AutoGenerateColumns = False

        'Direcciones'
        ' Creo las columnas
        grdDireccion.Columns.Add("cIndice", "Indice") 'DATO NO VISIBLE
        grdDireccion.Columns(0).DataPropertyName = "IDDireccion"

        grdDireccion.Columns(0).Visible = False

        grdDireccion.Columns.Add("cCalle", "Calle")
        grdDireccion.Columns(1).DataPropertyName = "Calle"
        grdDireccion.Columns(1).Width = 210

        grdDireccion.Columns.Add("cNumero", "Numero")
        ' The street number binds to the source field "Nro", not "Numero"; cells 1 to 6 are read
        ' by position in the address handlers to prefill DireccionABM.
        grdDireccion.Columns(2).DataPropertyName = "Nro"
        grdDireccion.Columns(2).Width = 70

        grdDireccion.Columns.Add("cDpto", "Dpto")
        grdDireccion.Columns(3).DataPropertyName = "Dpto"
        grdDireccion.Columns(3).Width = 100

        grdDireccion.Columns.Add("cPiso", "Piso")
        grdDireccion.Columns(4).DataPropertyName = "Piso"
        grdDireccion.Columns(4).Width = 60

        grdDireccion.Columns.Add("cLocalidad", "Localidad")
        grdDireccion.Columns(5).DataPropertyName = "Localidad"
        grdDireccion.Columns(5).Width = 160

        grdDireccion.Columns.Add("cProvincia", "Provincia")
        grdDireccion.Columns(6).DataPropertyName = "Provincia"
        grdDireccion.Columns(6).Width = 150

        'Formato de la grilla
        grdDireccion.ScrollBars = ScrollBars.Vertical
        grdDireccion.AllowDrop = False
        grdDireccion.AllowUserToAddRows = False
        grdDireccion.AllowUserToDeleteRows = False
        grdDireccion.AllowUserToResizeColumns = False
        grdDireccion.AllowUserToResizeRows = False
        grdDireccion.RowHeadersVisible = False
        grdDireccion.ColumnHeadersVisible = True
        grdDireccion.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        grdDireccion.AutoGenerateColumns = False


        'Adaptamos el control de la operacion para mostrar el Label'
        'SI EL IDIOMA ESTA SELECCIONADO EN ESPAÑOL'
        If Idioma = "Español" Then
            btnCancelar.Text = "Salir"
            btnGuardar.Text = "Guardar"
            Label3.Text = "Razon Social"

            Select Case mOperacion
                Case 1 'Alta'
                    ' Replaces the held client with an empty one, so both the TextChanged
                    ' comparison and the save start from a blank record.
                    ClienteAEditar = New Clientes

                    ' Limpio las cajas de texto
                    txtRazonSocial.Text = ""
                    txtId.Visible = False
                    lblID.Visible = False

                    Label1.Text = "ALTA DE CLIENTES"
                    ' The child-record buttons are disabled in Alta because txtId stays empty for
                    ' a client not yet saved, and these buttons pass txtId.Text as the client id
                    ' to the child forms.
                    btnAgregarDireccion.Enabled = False
                    btnEliminarDireccion.Enabled = False
                    btnModificarDireccion.Enabled = False

                    btnAgregarContacto.Enabled = False
                    btnEliminarContacto.Enabled = False
                    btnModificarContacto.Enabled = False

                    btnAgregarTelefono.Enabled = False
                    btnEliminarTelefono.Enabled = False
                    btnModificarTelefono.Enabled = False

                    btnGuardar.Visible = True
                    ' Overrides the "Salir" caption set above; each case sets the final caption of
                    ' btnCancelar.
                    btnCancelar.Text = "Cancelar"

                Case 2 'Baja'
                    If Not IsNothing(mclienteABM) Then
                        ' Cargo las cajas de texto con los datos del Cliente que va a eliminar
                        txtRazonSocial.Text = mclienteABM.RazonSocial
                        txtRazonSocial.Enabled = False 'Deshabilitar el campo Razon social para que no se tenga que modificar '

                        btnAgregarDireccion.Enabled = False
                        btnEliminarDireccion.Enabled = False
                        btnModificarDireccion.Enabled = False

                        btnAgregarContacto.Enabled = False
                        btnEliminarContacto.Enabled = False
                        btnModificarContacto.Enabled = False

                        btnAgregarTelefono.Enabled = False
                        btnEliminarTelefono.Enabled = False
                        btnModificarTelefono.Enabled = False

                        txtId.Text = mclienteABM.IdCliente
                        txtId.Enabled = False
                        Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTE CLIENTE?"

                        btnGuardar.Text = "Eliminar"
                        btnGuardar.Visible = True
                        btnCancelar.Text = "Cancelar"
                        btnGuardar.BackColor = Color.Firebrick
                        btnGuardar.ForeColor = Color.AntiqueWhite

                    End If

                Case 3 'Modificacion'
                    If Not IsNothing(mclienteABM) Then
                        ' Cargo las cajas de texto con los datos del Cliente que va a modificar
                        txtRazonSocial.Text = mclienteABM.RazonSocial
                        txtId.Text = mclienteABM.IdCliente
                        'Se agregó para guardar el IDCliente '
                        IDCliente = mclienteABM.IdCliente

                        ' txtRazonSocial stays enabled here, unlike in Baja and Vista, since it is
                        ' the only field of the client this form edits.
                        txtId.Enabled = False
                        Label1.Text = "MODIFICACION DE CLIENTE"

                        btnGuardar.Visible = False
                        btnCancelar.Text = "Aceptar"


                    End If
                Case 4 'Vista'
                    ' Vista reads mclienteABM directly, so the caller must provide a client before
                    ' showing the form in this mode.
                    txtRazonSocial.Text = mclienteABM.RazonSocial
                    txtRazonSocial.Enabled = False

                    txtId.Text = mclienteABM.IdCliente
                    txtId.Enabled = False

                    Label1.Text = "VISTA DE CLIENTE"

                    ' As in Baja, these settings come after the text assignment and its
                    ' TextChanged, so they win.
                    btnGuardar.Visible = False
                    btnCancelar.Text = "Cancelar"
            End Select
        End If

        ' A new client has no stored addresses, contacts or phones, so the grids are bound only
        ' for the other operations, including when mOperacion was never set.
        If mOperacion <> TipoOperacion.Alta Then
            ActualizarDirecciones()
            ActualizarContactos()
            ActualizarTelefonos()
        End If
        ' Binding can leave the first row selected; clearing it means the Eliminar and Modificar
        ' handlers, which need exactly one selected row, do nothing until the user picks a row.
        grdContactos.ClearSelection()
        grdDireccion.ClearSelection()
        grdTelefonos.ClearSelection()
    End Sub

    ''' <summary>
    ''' Shows the client list again and closes this form; a razón social typed here but not saved
    ''' through Guardar is dropped.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        FormClientes.Visible = True
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As System.EventArgs) Handles btnGuardar.Click

        ' Alta and Modificacion share the save path, Baja deletes, and Vista or any other value
        ' does nothing.
        Select Case mOperacion

            Case 1, 3 'Alta, Modificacion

                ' Only reachable if a caller assigned Nothing to ClienteAEditar; a fresh client
                ' keeps the calls below from running on Nothing.
                If IsNothing(mclienteABM) Then
                    mclienteABM = New Clientes
                End If

                ' Allows one or more ASCII letters, digits, spaces or asterisks, so "Taller 24"
                ' passes while "" and "Pérez" fail; a name made only of spaces still passes.
                Dim rgxAlfanumSimbol As New System.Text.RegularExpressions.Regex("^[a-zA-Z0-9 *]+$") 'PERMITE SOLO CARACTERES ALFANUMERICOS    
                Dim rgxLetras As New System.Text.RegularExpressions.Regex("^[a-zA-Z *]+$") 'PERMITE SOLO LETRAS 
                Dim rgxEmail As New System.Text.RegularExpressions.Regex("^\w+[\w.]*@[\w.]+\.[a-zA-Z]{3}(\.[a-zA-Z]{2,3})?$") 'PERMITE EL INGRESO DE UNA CUENTA DE MAIL
                Dim rgxNumeros As New System.Text.RegularExpressions.Regex("^[0-9 *]+$") 'SOLO NÚMEROS


                '      MODIFICACION CON VERIFICACION DE DATOS INGRESADOS      '
                Dim mRazon As System.Text.RegularExpressions.MatchCollection = rgxAlfanumSimbol.Matches(txtRazonSocial.Text)
                ' The pattern is anchored at both ends, so Count is 1 when the whole text fits and
                ' 0 otherwise.
                If mRazon.Count > 0 Then
                    RazonSocial = True
                Else
                    RazonSocial = False
                    MsgBox("Por Favor verifique que el Nombre de la Razon Social ingresada posea solo caracteres Alfanumerico ", MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                End If

                ' The typed name is stored on the client before ValidarCliente runs, so the object
                ' holds it even when nothing is saved, and later TextChanged comparisons use this
                ' value.
                mclienteABM.RazonSocial = txtRazonSocial.Text

                'MODIFICACION CON VERIFICACION EN BASE DE DATOS

                If mclienteABM.ValidarCliente = False Then 'Si el metodo validar cliente devuelve false'

                    If (RazonSocial = True) Then

                        mclienteABM.RazonSocial = txtRazonSocial.Text
                        ' Alta and Modificacion both reach this same call, so the choice between
                        ' inserting and updating is left to Clientes.
                        mclienteABM.GuardarCliente()


                        If mOperacion = TipoOperacion.Alta Then
                            ' The discount record takes IdCliente after GuardarCliente has run, so
                            ' it must stay after the save. Only a new client gets one, with zero
                            ' discounts; a rename keeps the client's existing row.
                            Dim desc As New CapaNegocio.Descuentos()
                            desc.mIdDescCli = mclienteABM.IdCliente
                            desc.DescMO = 0
                            desc.DescREP = 0
                            desc.GuardarDescuentos()

                        End If

                        ' This form is closed before the client list is shown and refreshed, and
                        ' the confirmation is shown as a modal dialog on the shared Mensajes form.
                        Me.Close()
                        FormClientes.Show()
                        FormClientes.ActualizarGrilla()

                        Mensajes.Label1.Text = "El cliente ha sido dado de alta en el Sistema.!!!"
                        Mensajes.ShowDialog()


                    End If
                Else
                    MsgBox("La Razon Social ingresada ya existe en el sistema. Por favor verifique los datos e intentelo nuevamente ", MsgBoxStyle.Critical, "Error de datos duplicados.")

                End If

            Case 2 'baja de cliente '

                ' Row counts come from the grids as bound when the form opened, so exactly the
                ' records listed there are deleted, each identified by its hidden column 0.
                Dim canContactos As Integer = grdContactos.RowCount()
                Dim canDirecciones As Integer = grdDireccion.RowCount()
                Dim canTelefono As Integer = grdTelefonos.RowCount()

                'eliminando los contactos
                For j = 0 To canContactos - 1
                    Dim mContacto As New CapaNegocio.Contacto

                    ' Cells(0) holds the contact ID and is converted implicitly to Integer for
                    ' mId.
                    mContacto.mId = grdContactos.Rows(j).Cells(0).Value
                    mContacto.EliminarContacto()
                Next

                'eliminando las direcciones

                For j = 0 To canDirecciones - 1
                    ' This local mDireccion hides the field of the same name inside the loop.
                    Dim mDireccion As New CapaNegocio.Direccion

                    mDireccion.mId = grdDireccion.Rows(j).Cells(0).Value
                    mDireccion.EliminarDireccion()
                Next

                'eliminando los telefonos de los clientes
                For j = 0 To canTelefono - 1

                    Dim mTele As New CapaNegocio.Telefono
                    mTele.mId = grdTelefonos.Rows(j).Cells(0).Value
                    mTele.EliminarTelefonoCliente()
                Next
                ' The client is deleted last, after all of its listed contacts, addresses and
                ' phones.
                mclienteABM.EliminarCliente()

                'OPERACIONES DESPUES DE TERMINAR'
                Me.Close()
                FormClientes.Show()
                FormClientes.ActualizarGrilla()

                Mensajes.Label1.Text = "El cliente ha sido eliminado del Sistema.!!!"
                Mensajes.ShowDialog()

        End Select



    End Sub


    ''' <summary>
    ''' Actualiza la grilla de Direcciones.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ActualizarDirecciones()
        ' Rebinds the address grid from a fresh call to MostrarDirecciones; being Friend, it can
        ' be called by other forms in the project to reload the list.
        grdDireccion.Refresh()
        grdDireccion.Update()
        ' Primero borro las vinculaciones de las grilla
        grdDireccion.DataBindings.Clear()
        grdDireccion.ClearSelection()
        grdDireccion.Show()
        ' The grid shows the member named "DireccionClientes" inside the returned source, so that
        ' string must match the name used there, and its fields must match the DataPropertyName
        ' values set in Load.
        grdDireccion.DataSource = mclienteABM.MostrarDirecciones()

        ' Layout de las columnas
        grdDireccion.DataMember = "DireccionClientes"

    End Sub

    ''' <summary>
    ''' Actualiza la grilla de Contactos.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ActualizarContactos()
        grdContactos.Refresh()
        ' Primero borro las vinculaciones de las grilla
        grdContactos.DataBindings.Clear()
        grdContactos.ClearSelection()
        ' Same pattern for contacts: the grid shows the "ContactoClientes" member, mapped to the
        ' columns from Load through DataPropertyName.
        grdContactos.DataSource = mclienteABM.MostrarContactos()

        ' Layout de las columnas
        grdContactos.DataMember = "ContactoClientes"

    End Sub


    ''' <summary>
    ''' Actualiza la grilla de Teléfonos.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub ActualizarTelefonos()
        grdTelefonos.Refresh()
        ' Primero borro las vinculaciones de las grilla
        grdTelefonos.DataBindings.Clear()
        grdTelefonos.ClearSelection()
        ' Same pattern for phones, read through the "TelefonoClientes" member.
        grdTelefonos.DataSource = mclienteABM.MostrarTelefonos()

        ' Layout de las columnas
        grdTelefonos.DataMember = "TelefonoClientes"
    End Sub

    ''' <summary>
    ''' Opens DireccionABM in Alta for this client; this form is only hidden, not closed, so its
    ''' state and mclienteABM survive while the child form is open.
    ''' </summary>
    Private Sub btnAgregarDireccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarDireccion.Click

        'Creo el objeto Direcciones
        Dim fDireccionABM As New DireccionABM
        'Deshabilito el objeto Formulario de Alta Baja y Modificacion. '
        Me.Visible = False
        ' Seteo la direccion al ID del Cliente '
        fDireccionABM.IDCli = txtId.Text
        'Traigo la operacion de Alta'
        fDireccionABM.Operacion = DireccionABM.TipoOperacion.Alta
        fDireccionABM.MdiParent = MenuPrincipal
        fDireccionABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
        ' Show is not modal, so this handler returns at once and nothing here reloads the address
        ' grid afterwards.
        fDireccionABM.Show()

    End Sub

    Private Sub btnEliminarDireccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarDireccion.Click
        ' Needs a non-empty grid and exactly one selected row; since Load cleared the selection,
        ' nothing happens until the user picks a row.
        If (grdDireccion.Rows.Count > 0) AndAlso (grdDireccion.SelectedRows.Count = 1) Then
            ' Si hay elementos en la grilla y hay uno seleccionado
            Dim idDireccion As Integer = grdDireccion.SelectedRows(0).Cells(0).Value
            Dim fDireccionABM As New DireccionABM
            Me.Visible = False

            fDireccionABM.IDCli = txtId.Text
            fDireccionABM.Operacion = DireccionABM.TipoOperacion.Baja
            fDireccionABM.txtID.Text = idDireccion
            ' Cell indexes follow the column order built in Load: 1 Calle, 2 Nro, 3 Dpto, 4 Piso,
            ' 5 Localidad, 6 Provincia.
            fDireccionABM.txtCalle.Text = grdDireccion.SelectedRows(0).Cells(1).Value
            fDireccionABM.txtNumero.Text = grdDireccion.SelectedRows(0).Cells(2).Value
            fDireccionABM.cmbDpto.Text = grdDireccion.SelectedRows(0).Cells(3).Value
            fDireccionABM.CmbPiso.Text = grdDireccion.SelectedRows(0).Cells(4).Value
            fDireccionABM.txtLocalidad.Text = grdDireccion.SelectedRows(0).Cells(5).Value
            fDireccionABM.cmbProvincia.Text = grdDireccion.SelectedRows(0).Cells(6).Value
            fDireccionABM.MdiParent = MenuPrincipal
            fDireccionABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro

            fDireccionABM.Show()

        End If

    End Sub


    Private Sub btnModificarDireccion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificarDireccion.Click
        If (grdDireccion.Rows.Count > 0) AndAlso (grdDireccion.SelectedRows.Count = 1) Then
            ' Si hay elementos en la grilla y hay uno seleccionado
            Dim idDireccion As Integer = grdDireccion.SelectedRows(0).Cells(0).Value
            Dim fDireccionABM As New DireccionABM
            Me.Visible = False

            'Debo Mandar todos los datos
            fDireccionABM.IDCli = txtId.Text
            ' The prefill matches the delete handler; only Operacion differs, and DireccionABM
            ' acts on the same fields according to it.
            fDireccionABM.Operacion = DireccionABM.TipoOperacion.Modificacion
            fDireccionABM.txtID.Text = idDireccion
            fDireccionABM.txtCalle.Text = grdDireccion.SelectedRows(0).Cells(1).Value
            fDireccionABM.txtNumero.Text = grdDireccion.SelectedRows(0).Cells(2).Value
            fDireccionABM.cmbDpto.Text = grdDireccion.SelectedRows(0).Cells(3).Value
            fDireccionABM.CmbPiso.Text = grdDireccion.SelectedRows(0).Cells(4).Value
            fDireccionABM.txtLocalidad.Text = grdDireccion.SelectedRows(0).Cells(5).Value
            fDireccionABM.cmbProvincia.Text = grdDireccion.SelectedRows(0).Cells(6).Value
            fDireccionABM.MdiParent = MenuPrincipal
            fDireccionABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
            fDireccionABM.Show()

        End If
    End Sub


    Private Sub btnAgregarContacto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarContacto.Click

        Me.Visible = False
        Dim ContactoABM As New ContactosABM

        ' The client id is passed as the text of txtId, which Baja, Modificacion and Vista fill
        ' from IdCliente.
        ContactoABM.IDCli = txtId.Text

        ContactoABM.Operacion = ContactosABM.TipoOperacion.Alta
        ContactoABM.MdiParent = MenuPrincipal
        ContactoABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
        ContactoABM.Show()

    End Sub

    Private Sub btnEliminarContacto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarContacto.Click
        If (grdContactos.Rows.Count > 0) AndAlso (grdContactos.SelectedRows.Count = 1) Then
            Me.Visible = False
            Dim idContacto As Integer = grdContactos.SelectedRows(0).Cells(0).Value
            Dim ContactoABM As New ContactosABM

            ContactoABM.Operacion = ContactosABM.TipoOperacion.Baja
            ContactoABM.txtID.Text = idContacto
            ContactoABM.IDCli = txtId.Text
            ' Cells 1 to 4 are Nombre, Apellido, Sector and Email, in the order Load added them.
            ContactoABM.txtNombre.Text = grdContactos.SelectedRows(0).Cells(1).Value


            ContactoABM.txtApellido.Text = grdContactos.SelectedRows(0).Cells(2).Value
            ContactoABM.txtSector.Text = grdContactos.SelectedRows(0).Cells(3).Value
            ContactoABM.txtEmail.Text = grdContactos.SelectedRows(0).Cells(4).Value
            ContactoABM.MdiParent = MenuPrincipal
            ContactoABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
            ContactoABM.Show()

        End If
    End Sub

    Private Sub btnModificarContacto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificarContacto.Click
        If (grdContactos.Rows.Count > 0) AndAlso (grdContactos.SelectedRows.Count = 1) Then
            Me.Visible = False
            Dim idContacto As Integer = grdContactos.SelectedRows(0).Cells(0).Value
            Dim ContactoABM As New ContactosABM

            ContactoABM.IDCli = txtId.Text
            ' Same fields as the delete handler; only Operacion tells ContactosABM to edit rather
            ' than delete.
            ContactoABM.Operacion = ContactosABM.TipoOperacion.Modificacion
            ContactoABM.txtID.Text = idContacto
            ContactoABM.txtNombre.Text = grdContactos.SelectedRows(0).Cells(1).Value
            ContactoABM.txtApellido.Text = grdContactos.SelectedRows(0).Cells(2).Value
            ContactoABM.txtSector.Text = grdContactos.SelectedRows(0).Cells(3).Value
            ContactoABM.txtEmail.Text = grdContactos.SelectedRows(0).Cells(4).Value
            ContactoABM.MdiParent = MenuPrincipal
            ContactoABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
            ContactoABM.Show()

        End If
    End Sub

    Private Sub btnAgregarTelefono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarTelefono.Click

        'Creo el objeto Telefonos
        Dim TelefonoABM As New TelefonosABM
        'Deshabilito el objeto Formulario de Alta Baja y Modificacion. '
        Me.Visible = False
        ' Seteo el IDCliente '
        TelefonoABM.IDCli = txtId.Text
        'Traigo la operacion de Alta'
        TelefonoABM.Operacion = TelefonosABM.TipoOperacion.Alta
        TelefonoABM.MdiParent = MenuPrincipal
        TelefonoABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
        TelefonoABM.Show()

    End Sub

    Private Sub btnEliminarTelefono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarTelefono.Click
        If (grdTelefonos.Rows.Count > 0) AndAlso (grdTelefonos.SelectedRows.Count = 1) Then
            ' Si hay elementos en la grilla y hay uno seleccionado
            Dim idTelefono As Integer = grdTelefonos.SelectedRows(0).Cells(0).Value
            Dim TelefonoABM As New TelefonosABM
            Me.Visible = False

            TelefonoABM.IDCli = txtId.Text
            TelefonoABM.Operacion = TelefonosABM.TipoOperacion.Baja
            TelefonoABM.txtID.Text = idTelefono
            ' Cell 1 is Tipo and cell 2 is Numero, per the phone columns from Load; Tipo goes into
            ' the combo box's Text.
            TelefonoABM.cmbTipo.Text = grdTelefonos.SelectedRows(0).Cells(1).Value
            TelefonoABM.txtNumero.Text = grdTelefonos.SelectedRows(0).Cells(2).Value
            TelefonoABM.MdiParent = MenuPrincipal
            TelefonoABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
            TelefonoABM.Show()

        End If
    End Sub

    Private Sub btnModificarTelefono_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificarTelefono.Click
        If (grdTelefonos.Rows.Count > 0) AndAlso (grdTelefonos.SelectedRows.Count = 1) Then
            ' Si hay elementos en la grilla y hay uno seleccionado
            Dim idTelefono As Integer = grdTelefonos.SelectedRows(0).Cells(0).Value
            Dim TelefonoABM As New TelefonosABM
            Me.Visible = False


            TelefonoABM.IDCli = txtId.Text
            ' Same prefill as the delete handler; only Operacion differs.
            TelefonoABM.Operacion = TelefonosABM.TipoOperacion.Modificacion
            TelefonoABM.txtID.Text = idTelefono
            TelefonoABM.cmbTipo.Text = grdTelefonos.SelectedRows(0).Cells(1).Value
            TelefonoABM.txtNumero.Text = grdTelefonos.SelectedRows(0).Cells(2).Value
            TelefonoABM.MdiParent = MenuPrincipal
            TelefonoABM.StartPosition = FormStartPosition.CenterScreen ' Posición al centro
            TelefonoABM.Show()

        End If
    End Sub

    ''' <summary>
    ''' Shows Guardar only while the typed name differs from the held client's RazonSocial: with
    ''' "ACME" held, typing "ACME SA" shows Guardar and sets Cancelar to "Cancelar", and erasing
    ''' back to "ACME" hides it and restores "Aceptar".
    ''' </summary>
    Private Sub txtRazonSocial_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtRazonSocial.TextChanged
        ' This also fires when Load assigns the text, which is why Load sets the buttons after
        ' that assignment.
        If txtRazonSocial.Text <> mclienteABM.RazonSocial Then
            btnGuardar.Visible = True
            btnCancelar.Text = "Cancelar"
        Else
            btnGuardar.Visible = False
            btnCancelar.Text = "Aceptar"
        End If

    End Sub
End Class
