''' <summary>
''' Lets an operator view the permission set of each family or assign a family to a user, with
''' RadioButton1 selecting view mode and RadioButton2 selecting assign mode. Load fills CmbUsuarios
''' from a user-and-family table and cmbFamilias from the family list, binds the hidden id and the
''' role box to the selected user, and disables the working controls until a mode is chosen. Each
''' mode handler enables its own group box and moves the one cmbFamilias control next to it.
''' Changing the family reads the permission table again and checks the TreeView nodes from the row
''' that belongs to that family. In assign mode that change also copies the family into txtRol and
''' enables btnModificar, whose click passes the family name and the user id to the data layer and
''' closes the form; the confirmed exit path closes it too, and both re-enable MenuPrincipal.
''' </summary>
Public Class ABMFamilias
    ''' <summary>
    ''' Only BtnModificar_Click uses this instance, storing the selected id in IdUsuario; Load
    ''' creates its own local instances to fill the combos.
    ''' </summary>
    Dim usuarios As New CapaNegocio.Usuarios
    Dim familias As New CapaNegocio.Familia

    ''' <summary>
    ''' Loads users and families and binds the user fields. Everything is then disabled until one of
    ''' the two radio buttons picks a mode.
    ''' </summary>
    Private Sub ABMSimpleDesconectado_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These locals are separate from the usuarios and familias fields, so loading the combos
        ' does not go through the fields.
        Dim persona As New CapaNegocio.Usuarios
        Dim Cfamilia As New CapaNegocio.Familia
        ' Tables(0) is the first table of the returned DataSet, and a DataSet with no tables makes
        ' this index throw before any control is set up.
        CmbUsuarios.DataSource = persona.TraerFamiliasdeUsuario.Tables(0)
        ' cmbFamilias lists the families returned by MostrarFamilias, and its Text is what the
        ' permission Select Case and AsignarFamilia later match on.
        cmbFamilias.DataSource = Cfamilia.MostrarFamilias.Tables(0)
        ' DataSource is typed Object, so Columns is resolved at run time. The caption of the first
        ' column becomes the member each combo displays.
        CmbUsuarios.DisplayMember = CmbUsuarios.DataSource.Columns(0).Caption.ToString
        cmbFamilias.DisplayMember = cmbFamilias.DataSource.columns(0).caption.ToString

        ' With the default update mode of a Windows Forms binding, text left in txtRol is written
        ' back to the current user's Familia cell in the in-memory table when the box validates;
        ' nothing in this class saves that table.
        txtRol.DataBindings.Add("Text", CmbUsuarios.DataSource, "Familia")
        ' Both text boxes bind to the same DataTable as CmbUsuarios, so they share its position
        ' and follow the selected user. The table from TraerFamiliasdeUsuario has the columns
        ' Familia and Id_Usuario.
        TxtID.DataBindings.Add("Text", CmbUsuarios.DataSource, "Id_Usuario")
        ' TxtID is hidden but still holds the bound id that BtnModificar_Click reads.
        TxtID.Visible = False

        ' Expanded once here so every permission node is visible without the user opening the
        ' groups.
        TreeView1.ExpandAll()

        ' The radio buttons and BtnVolver are not in this list, so after Load they are the only
        ' controls handled in this class that the user can act on.
        TreeView1.Enabled = False
        ' BtnAgregar and BtnEliminar are disabled here, in both mode handlers and on every family
        ' change in assign mode; no line in this class enables them.
        BtnAgregar.Enabled = False
        BtnEliminar.Enabled = False
        btnModificar.Enabled = False
        GroupBox1.Enabled = False
        CmbUsuarios.Enabled = False
        Label1.Enabled = False
        txtRol.Enabled = False
        Label2.Enabled = False
        GroupBox2.Enabled = False
        lblFamilias.Enabled = False
        ' cmbFamilias sits at (0, 0) until a radio handler moves it, so it stays hidden until
        ' then.
        cmbFamilias.Visible = False
        Label5.Enabled = False


    End Sub

    ''' <summary>
    ''' Asks before leaving. On Yes the form is closed and disposed, and MenuPrincipal is enabled
    ''' again. BtnModificar_Click leaves the same way, so any new exit path should also re-enable
    ''' MenuPrincipal.
    ''' </summary>
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVolver.Click
        ' MsgBoxStyle values are flags that add up: Critical (16) plus YesNo (4) gives 20, a stop
        ' icon with Yes and No buttons. Any answer other than Yes leaves the form open and
        ' unchanged.
        If MsgBox("¿Esta seguro que desea regresar al menu Principal ?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Información del Sistema") = MsgBoxResult.Yes Then
            ' The method keeps running after Close and Dispose, which is why MenuPrincipal can
            ' still be re-enabled two lines later; nothing on this form should be touched after
            ' these two calls.
            Me.Close()
            Me.Dispose()
            ' MenuPrincipal is reached through its Visual Basic default instance. Nothing in this
            ' class disables it, so this line only turns it back on.
            MenuPrincipal.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' The radio handlers give the button a different caption per mode, but this handler decides by
    ''' RadioButton2.Checked, not by the caption. The bar animation runs first in either mode on the
    ''' UI thread, so the form does not respond until the loop ends.
    ''' </summary>
    Private Sub BtnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModificar.Click
        ' Increment(12000) is clamped to Maximum, so every pass ends with Value at 1000, and the
        ' next pass sets it back to i. After the loop the bar is full.
        ProgressBar1.Maximum = 1000
        ' 0 To Maximum is inclusive, so the loop makes 1001 passes. Value = i needs i within
        ' Minimum..Maximum, so a Minimum above 0 would make the first pass throw.
        For i As Integer = 0 To ProgressBar1.Maximum
            ProgressBar1.Value = i
            ProgressBar1.Increment(12000)
        Next
        ' Only assign mode acts here: the hidden TxtID, bound to Id_Usuario of the selected user,
        ' supplies the id. In view mode the click only runs the progress bar.
        If RadioButton2.Checked = True Then
            ' The id is also stored on the usuarios field, but AsignarFamilia below receives
            ' TxtID.Text directly, not this property.
            usuarios.IdUsuario = TxtID.Text
            ' The data-access class is called directly, outside CapaNegocio. The family goes in as
            ' its display text from cmbFamilias, and the user goes in as the id text of the row
            ' CmbUsuarios currently points at.
            CapaAccesoDatos.ABMFamiliaPatentes.AsignarFamilia(cmbFamilias.Text, TxtID.Text)
            ' Unlike BtnSalir_Click, this path closes without asking. If AsignarFamilia throws,
            ' these lines are never reached and the form stays open.
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Enabled = True
        Else

        End If


    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when this button is unchecked, and the body does not test Checked.
    ''' Both radio handlers therefore run on each switch, and they set many of the same controls.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' btnModificar is not set here. On first entry, or after view mode cleared it, it stays
        ' disabled until a family change in cmbFamilias or a tree click enables it.
        btnModificar.Text = "Asignar Familia"
        ' Disabling GroupBox2 also disables every control placed inside it.
        GroupBox2.Enabled = False
        lblFamilias.Enabled = False
        cmbFamilias.Visible = True
        ' cmbFamilias belongs to the form, not to a group box, so disabling GroupBox2 does not
        ' disable it. Here it sits under Label5: GroupBox1 at (228, 225) plus Label5 at (6, 158)
        ' puts the label at (234, 383), and the combo 20 pixels lower.
        cmbFamilias.Location = New Point(235, 403)
        ' Enabling GroupBox1 alone is not enough, because Load also cleared the Enabled flag of
        ' each child, so the lines below turn them back on one by one.
        GroupBox1.Enabled = True
        CmbUsuarios.Enabled = True
        Label1.Enabled = True
        txtRol.Enabled = True
        Label2.Enabled = True
        BtnAgregar.Enabled = False
        BtnEliminar.Enabled = False
        ' Label5 is the caption cmbFamilias sits under in this mode, so it is enabled only here.
        Label5.Enabled = True
        ' The tree only shows permissions, so it stays disabled in assign mode.
        TreeView1.Enabled = False
    End Sub


    ''' <summary>
    ''' In view mode only the family list is usable. The tree stays disabled until cmbFamilias is
    ''' clicked, and btnModificar stays disabled until the tree is clicked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        btnModificar.Text = "Modificar Permisos"
        ' Only cmbFamilias and the tree matter in view mode, so the user side is switched off.
        ' CmbUsuarios and txtRol keep their bound values while disabled.
        GroupBox1.Enabled = False
        CmbUsuarios.Enabled = False
        Label1.Enabled = False
        txtRol.Enabled = False
        Label2.Enabled = False
        ' GroupBox2 and lblFamilias are enabled so the family list placed under lblFamilias below
        ' appears as active.
        GroupBox2.Enabled = True
        lblFamilias.Enabled = True
        cmbFamilias.Visible = True
        ' Placed under lblFamilias: GroupBox2 at (12, 225) plus (4, 32) puts the label at (16,
        ' 257), and the combo goes just below at (19, 282).
        cmbFamilias.Location = New Point(19, 282)
        ' btnModificar is cleared on every switch into view mode, even if a family change in
        ' assign mode had enabled it. The cmbFamilias click and then a tree click are needed again
        ' before it can be pressed.
        btnModificar.Enabled = False
        BtnAgregar.Enabled = False
        BtnEliminar.Enabled = False
        ' cmbFamilias has just moved away from Label5, so that label is dimmed.
        Label5.Enabled = False
        ' The tree is disabled again on each switch. Checks shown for an earlier family stay on
        ' screen, but the nodes cannot be clicked until cmbFamilias is clicked.
        TreeView1.Enabled = False

    End Sub

    ''' <summary>
    ''' Clicking the family list is what enables the tree.
    ''' </summary>
    Private Sub cmbFamilias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFamilias.Click
        ' The mode is not tested, so in assign mode a click on the list enables the tree as well.
        TreeView1.Enabled = True

    End Sub

    ''' <summary>
    ''' Setting the DataSource in Load raises this event while neither radio button is checked. The
    ''' tests below then leave txtRol and the tree untouched.
    ''' </summary>
    Private Sub cmbFamilias_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFamilias.SelectedIndexChanged

        ' This block runs before the tree refresh below. So in assign mode btnModificar is enabled
        ' even when the family text matches none of the Case labels.
        If RadioButton2.Checked = True Then
            ' Shows the chosen family in txtRol, whose text is bound to the current user's Familia
            ' column. Selecting another user in CmbUsuarios replaces it with that user's bound
            ' value.
            txtRol.Text = cmbFamilias.Text
            BtnAgregar.Enabled = False
            BtnEliminar.Enabled = False
            ' In assign mode a family change is what makes the save button usable. It stays
            ' enabled through later changes until a switch to view mode clears it.
            btnModificar.Enabled = True

        End If

        ' Or evaluates both sides, which gives the same result as OrElse here. The tree is
        ' refreshed in assign mode too, where it is normally disabled, so the chosen family's
        ' permissions are still shown.
        If RadioButton1.Checked = True Or RadioButton2.Checked = True Then
            Dim Nfamilias As New CapaNegocio.Patente
            Dim Dsfamilias As New DataSet
            ' The permission table is fetched again on every selection change.
            Dsfamilias = Nfamilias.MostrarPatentesFamilia


            ' Tables(0) is the permission table. Its rows are chosen by position below, not by a
            ' family key column.
            Dim dt As DataTable = Dsfamilias.Tables(0)

            ' Each family is found by its display text and then read from a fixed row: Tecnico 0,
            ' Tecnico Supervisor 1, Administrador 2, Ventas 3, Gerencia 4, Asistente Comercial 5,
            ' Soporte Tecnico 6. MostrarPatentesFamilia must return at least seven rows in that
            ' order. A family text not listed here leaves the tree as it was.
            Select Case cmbFamilias.Text
                ' Each Case label is compared with the whole text. Under the default Option
                ' Compare Binary the comparison is case-sensitive, so "tecnico" or an extra space
                ' falls through every Case.
                Case "Tecnico"
                    Dim tecnico As DataRow
                    ' Example: if the permission table had only three rows, Tecnico, Tecnico
                    ' Supervisor and Administrador would load, and choosing Ventas would throw at
                    ' dt.Rows(3).
                    tecnico = dt.Rows(0)

                    ' With Option Strict Off the string is converted to Double before it is
                    ' compared with 1. So "1" and "1.0" both count as granted, and "0" clears the
                    ' check. A DBNull value gives an empty string, which cannot be converted and
                    ' throws.
                    If tecnico.Item("IngresarReparaciones").ToString = 1 Then
                        ' The tree does not carry checks between parent and children, so each
                        ' parent is set here from its first child's flag only. A family with
                        ' RealizarReparaciones but without IngresarReparaciones shows Reparaciones
                        ' unchecked. Node indexes follow the designer order (Reparaciones,
                        ' Administar, Seguridad, Informes), so reordering nodes there changes
                        ' which flag each node shows.
                        Me.TreeView1.Nodes(0).Checked = True
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = True
                    Else
                        ' The Else branch clears the parent together with its first child, so a
                        ' parent checked for the previous family does not remain checked when this
                        ' flag is not 1.
                        Me.TreeView1.Nodes(0).Checked = False
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = False
                    End If
                    ' RealizarReparaciones sets only the second child, so it never changes the
                    ' Reparaciones parent. Example: IngresarReparaciones 1 with
                    ' RealizarReparaciones 0 leaves Reparaciones checked with only its first child
                    ' checked.
                    If tecnico.Item("RealizarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = False
                    End If

                    ' AdministrarClientes also sets the Administar parent, the same way
                    ' IngresarReparaciones sets Reparaciones.
                    If tecnico.Item("AdministrarClientes").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Checked = True
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = True

                    Else
                        Me.TreeView1.Nodes(1).Checked = False
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = False

                    End If

                    ' Children 1 to 4 of Administar take one column each, in this order:
                    ' AdministrarReparaciones, AdministrarEquipos, AdministrarTareas,
                    ' AdministrarRepuestos.
                    If tecnico.Item("AdministrarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = False

                    End If

                    If tecnico.Item("AdministrarEquipos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = False

                    End If

                    ' Example: a row with AdministrarClientes 0 and AdministrarTareas 1 ends with
                    ' Administar unchecked while its fourth child is checked.
                    If tecnico.Item("AdministrarTareas").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = False

                    End If
                    ' Nodes(1).Nodes(4) needs Administar to have at least five children. A shorter
                    ' node list in the designer makes this index throw.
                    If tecnico.Item("AdministrarRepuestos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = False

                    End If

                    ' SeguridadBackup also sets the Seguridad parent.
                    If tecnico.Item("SeguridadBackup").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Checked = True
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Checked = False
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = False
                    End If

                    ' Seguridad children 1 to 3 follow SeguridadUsuarios, SeguridadPatentes and
                    ' SeguridadBitacora, in that order.
                    If tecnico.Item("SeguridadUsuarios").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = False
                    End If

                    If tecnico.Item("SeguridadPatentes").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = False
                    End If

                    If tecnico.Item("SeguridadBitacora").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = False
                    End If

                    ' InformeServicio also sets the Informes parent.
                    If tecnico.Item("InformeServicio").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Checked = True
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Checked = False
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = False
                    End If

                    ' Informes has three children here. InformePresupuesto and InformeIngreso fill
                    ' the second and third.
                    If tecnico.Item("InformePresupuesto").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = False
                    End If


                    ' InformeIngreso is the last of the 14 columns read for a family. Each column
                    ' is written in both branches, so after a case finishes, all four parents and
                    ' all 14 children reflect the new row.
                    If tecnico.Item("InformeIngreso").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = False
                    End If
                ' The remaining six cases repeat the same 14 tests and change only the row index.
                ' Any change to a column or a node index has to be made in all seven cases.
                Case "Tecnico Supervisor"
                    Dim tecnico_S As DataRow
                    ' Second row of the permission table. The checks below map the same columns to
                    ' the same nodes as the Tecnico case.
                    tecnico_S = dt.Rows(1)
                    ' Item with a column name throws when the table has no such column, so a
                    ' renamed column fails here for every family, not just this one.
                    If tecnico_S.Item("IngresarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Checked = True
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Checked = False
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = False
                    End If
                    If tecnico_S.Item("RealizarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = False
                    End If

                    ' Example for this row: a stored 1 becomes "1", which converts to 1.0 and
                    ' equals 1, so Nodes(1) and its first child are both checked.
                    If tecnico_S.Item("AdministrarClientes").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Checked = True
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = True

                    Else
                        Me.TreeView1.Nodes(1).Checked = False
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = False

                    End If

                    If tecnico_S.Item("AdministrarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = False

                    End If

                    If tecnico_S.Item("AdministrarEquipos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = False

                    End If

                    If tecnico_S.Item("AdministrarTareas").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = False

                    End If
                    If tecnico_S.Item("AdministrarRepuestos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = False

                    End If

                    If tecnico_S.Item("SeguridadBackup").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Checked = True
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Checked = False
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = False

                    End If

                    If tecnico_S.Item("SeguridadUsuarios").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = False
                    End If

                    If tecnico_S.Item("SeguridadPatentes").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = False
                    End If

                    If tecnico_S.Item("SeguridadBitacora").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = False
                    End If

                    If tecnico_S.Item("InformeServicio").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Checked = True
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Checked = False
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = False

                    End If

                    If tecnico_S.Item("InformePresupuesto").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = False

                    End If


                    If tecnico_S.Item("InformeIngreso").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = False
                    End If
                Case "Administrador"
                    Dim Administrador As DataRow
                    ' Third row of the permission table, with the same column-to-node mapping as
                    ' the Tecnico case.
                    Administrador = dt.Rows(2)

                    ' A flag stored as 2 or -1 becomes "2" or "-1". Those convert to numbers other
                    ' than 1, so the node is cleared just as it would be for 0.
                    If Administrador.Item("IngresarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Checked = True
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Checked = False
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = False
                    End If
                    If Administrador.Item("RealizarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = False
                    End If

                    If Administrador.Item("AdministrarClientes").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Checked = True
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = True

                    Else
                        Me.TreeView1.Nodes(1).Checked = False
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = False

                    End If

                    If Administrador.Item("AdministrarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = False

                    End If

                    If Administrador.Item("AdministrarEquipos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = False

                    End If

                    If Administrador.Item("AdministrarTareas").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = False

                    End If
                    If Administrador.Item("AdministrarRepuestos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = False

                    End If

                    ' Setting Checked raises the tree's AfterCheck event. No handler for that
                    ' event appears in this class, so these writes change only what is displayed.
                    If Administrador.Item("SeguridadBackup").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Checked = True
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Checked = False
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = False
                    End If

                    If Administrador.Item("SeguridadUsuarios").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = False
                    End If

                    If Administrador.Item("SeguridadPatentes").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = False
                    End If

                    If Administrador.Item("SeguridadBitacora").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = False
                    End If

                    If Administrador.Item("InformeServicio").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Checked = True
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Checked = False
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = False

                    End If

                    If Administrador.Item("InformePresupuesto").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = False

                    End If


                    If Administrador.Item("InformeIngreso").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = False

                    End If
                Case "Ventas"
                    Dim Ventas As DataRow
                    ' Fourth row of the permission table, with the same column-to-node mapping as
                    ' the Tecnico case.
                    Ventas = dt.Rows(3)
                    If Ventas.Item("IngresarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Checked = True
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Checked = False
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = False
                    End If
                    If Ventas.Item("RealizarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = False
                    End If

                    If Ventas.Item("AdministrarClientes").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Checked = True
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = True

                    Else
                        Me.TreeView1.Nodes(1).Checked = False
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = False

                    End If

                    If Ventas.Item("AdministrarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = False

                    End If

                    If Ventas.Item("AdministrarEquipos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = False

                    End If

                    If Ventas.Item("AdministrarTareas").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = False

                    End If
                    If Ventas.Item("AdministrarRepuestos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = False

                    End If

                    ' Example: SeguridadBackup 0 with SeguridadBitacora 1 leaves Seguridad
                    ' unchecked but its fourth child checked.
                    If Ventas.Item("SeguridadBackup").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Checked = True
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Checked = False
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = False

                    End If

                    If Ventas.Item("SeguridadUsuarios").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = False
                    End If

                    If Ventas.Item("SeguridadPatentes").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = False
                    End If

                    If Ventas.Item("SeguridadBitacora").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = False
                    End If

                    If Ventas.Item("InformeServicio").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Checked = True
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Checked = False
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = False

                    End If

                    If Ventas.Item("InformePresupuesto").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = False

                    End If


                    If Ventas.Item("InformeIngreso").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = False

                    End If

                    ' Nothing follows the Select, so this ends the handler just as the other cases
                    ' do. Code added after the Select would not run for Ventas.
                    Exit Sub

                Case "Gerencia"
                    Dim Gerencia As DataRow
                    ' Fifth row of the permission table, with the same column-to-node mapping as
                    ' the Tecnico case.
                    Gerencia = dt.Rows(4)

                    ' Nothing checks that row 4 belongs to Gerencia. If the permission query
                    ' returns its rows in a different order, this case shows another family's
                    ' flags.
                    If Gerencia.Item("IngresarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Checked = True
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Checked = False
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = False
                    End If
                    If Gerencia.Item("RealizarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = False
                    End If

                    If Gerencia.Item("AdministrarClientes").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Checked = True
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = True

                    Else
                        Me.TreeView1.Nodes(1).Checked = False
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = False

                    End If

                    If Gerencia.Item("AdministrarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = False

                    End If

                    If Gerencia.Item("AdministrarEquipos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = False

                    End If

                    If Gerencia.Item("AdministrarTareas").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = False

                    End If
                    If Gerencia.Item("AdministrarRepuestos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = False

                    End If

                    If Gerencia.Item("SeguridadBackup").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Checked = True
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Checked = False
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = False

                    End If

                    If Gerencia.Item("SeguridadUsuarios").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = False
                    End If

                    If Gerencia.Item("SeguridadPatentes").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = False
                    End If

                    If Gerencia.Item("SeguridadBitacora").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = False
                    End If

                    If Gerencia.Item("InformeServicio").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Checked = True
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Checked = False
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = False

                    End If

                    If Gerencia.Item("InformePresupuesto").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = False

                    End If


                    If Gerencia.Item("InformeIngreso").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = False

                    End If
                Case "Asistente Comercial"
                    Dim AxComercial As DataRow
                    ' Sixth row of the permission table, with the same column-to-node mapping as
                    ' the Tecnico case.
                    AxComercial = dt.Rows(5)

                    ' As in the other cases, a DBNull in one of these 14 columns stops the handler
                    ' partway through. The nodes set earlier show this family, and the later ones
                    ' still show the previous family.
                    If AxComercial.Item("IngresarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Checked = True
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Checked = False
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = False
                    End If
                    If AxComercial.Item("RealizarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = False
                    End If

                    If AxComercial.Item("AdministrarClientes").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Checked = True
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = True

                    Else
                        Me.TreeView1.Nodes(1).Checked = False
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = False

                    End If

                    If AxComercial.Item("AdministrarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = False

                    End If

                    If AxComercial.Item("AdministrarEquipos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = False

                    End If

                    If AxComercial.Item("AdministrarTareas").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = False

                    End If
                    If AxComercial.Item("AdministrarRepuestos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = False

                    End If

                    If AxComercial.Item("SeguridadBackup").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Checked = True
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Checked = False
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = False

                    End If

                    If AxComercial.Item("SeguridadUsuarios").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = False
                    End If

                    If AxComercial.Item("SeguridadPatentes").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = False
                    End If

                    If AxComercial.Item("SeguridadBitacora").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = False
                    End If

                    If AxComercial.Item("InformeServicio").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Checked = True
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Checked = False
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = False

                    End If

                    If AxComercial.Item("InformePresupuesto").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = False

                    End If


                    If AxComercial.Item("InformeIngreso").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = False

                    End If
                Case "Soporte Tecnico"
                    Dim SoporteT As DataRow
                    ' Seventh row of the permission table, with the same column-to-node mapping as
                    ' the Tecnico case.
                    SoporteT = dt.Rows(6)

                    ' Rows(6) is the highest index read in this handler, which is why seven rows
                    ' is the minimum; rows after the seventh are never read.
                    If SoporteT.Item("IngresarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Checked = True
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Checked = False
                        Me.TreeView1.Nodes(0).Nodes(0).Checked = False
                    End If
                    If SoporteT.Item("RealizarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(0).Nodes(1).Checked = False
                    End If

                    If SoporteT.Item("AdministrarClientes").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Checked = True
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = True

                    Else
                        Me.TreeView1.Nodes(1).Checked = False
                        Me.TreeView1.Nodes(1).Nodes(0).Checked = False

                    End If

                    If SoporteT.Item("AdministrarReparaciones").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(1).Checked = False

                    End If

                    If SoporteT.Item("AdministrarEquipos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(2).Checked = False

                    End If

                    If SoporteT.Item("AdministrarTareas").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(3).Checked = False

                    End If
                    If SoporteT.Item("AdministrarRepuestos").ToString = 1 Then
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = True
                    Else
                        Me.TreeView1.Nodes(1).Nodes(4).Checked = False

                    End If

                    If SoporteT.Item("SeguridadBackup").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Checked = True
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Checked = False
                        Me.TreeView1.Nodes(2).Nodes(0).Checked = False

                    End If

                    If SoporteT.Item("SeguridadUsuarios").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(1).Checked = False
                    End If

                    If SoporteT.Item("SeguridadPatentes").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(2).Checked = False
                    End If

                    If SoporteT.Item("SeguridadBitacora").ToString = 1 Then
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = True
                    Else
                        Me.TreeView1.Nodes(2).Nodes(3).Checked = False
                    End If

                    ' The Informes parent follows InformeServicio alone. A family with only
                    ' InformeIngreso set shows Informes unchecked and its third child checked.
                    If SoporteT.Item("InformeServicio").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Checked = True
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Checked = False
                        Me.TreeView1.Nodes(3).Nodes(0).Checked = False

                    End If

                    If SoporteT.Item("InformePresupuesto").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(1).Checked = False

                    End If


                    If SoporteT.Item("InformeIngreso").ToString = 1 Then
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = True
                    Else
                        Me.TreeView1.Nodes(3).Nodes(2).Checked = False

                    End If

            End Select



        End If
    End Sub

    ''' <summary>
    ''' Any click in the tree enables btnModificar, whether or not a check box changed.
    ''' </summary>
    Private Sub TreeView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.Click
        ' Nothing in this class reads the node check states, so in view mode the enabled
        ' btnModificar only runs the progress bar, because BtnModificar_Click saves only when
        ' RadioButton2 is checked.
        btnModificar.Enabled = True
    End Sub

    ''' <summary>
    ''' This handler is empty. The user's Familia and Id_Usuario follow the selection through the
    ''' bindings set in Load, not through this handler.
    ''' </summary>
    Private Sub CmbUsuarios_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbUsuarios.SelectedIndexChanged

    End Sub
End Class
