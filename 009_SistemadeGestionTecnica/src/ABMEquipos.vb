' A form for adding, deleting or editing one equipment record (Equipos), together with the
' configuration codes attached to it through the shared CNEquipo object oCN. The caller must set
' Operacion, and EquipoAEditar for Baja or Modificacion, before the form loads, because the Load
' handler reads both to decide which controls are shown and whether the code grid and picture are
' filled. btnGuardar then branches on the same operation, either saving after a duplicate check or
' deleting every listed code and then the equipment. The picture is read from and written to the
' Equipos table directly through SqlClient, using txtId as the key, and closing or leaving the
' form asks EquiposABM to refresh its grid.
Imports CapaNegocio
Imports System.IO
Imports CapaAccesoDatos
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Public Class ABMEquipos

#Region "         Declaraciones "

    ''' <summary>
    ''' Holds the equipment being edited. It stays Nothing until the caller sets EquipoAEditar, or
    ''' until Load in Alta or btnGuardar creates a new one.
    ''' </summary>
    Private mEquipoABM As Equipos
    Private mOperacion As TipoOperacion
    ''' <summary>
    ''' One CNEquipo shared by grid loading, adding and deleting codes. Its Id is assigned from
    ''' txtId before each VerCNPorEquipo or Guardar call, and its IdCN names the code to delete.
    ''' </summary>
    Dim oCN As New CNEquipo


#End Region

#Region "        Propiedades "

    ''' <summary>
    ''' Propiedad que almacena el tipo de operacione a realizar por el formulario .
    ''' </summary>
    ''' <value>Un valor de tipo enumerado TipoOperacion.</value>
    ''' <returns>Un valor de tipo enumerado TipoOperacion.</returns>
    ''' <remarks></remarks>
    Friend Property Operacion() As TipoOperacion
        Get
            Return mOperacion
        End Get
        Set(ByVal value As TipoOperacion)
            mOperacion = value
        End Set
    End Property

    ''' <summary>
    ''' Propiedad que almacena el Equipo a utilizar por el formulario.
    ''' </summary>
    ''' <value>Un objeto de la clase Equipos</value>
    ''' <returns>Un objeto de la clase Equipos</returns>
    ''' <remarks></remarks>
    Friend Property EquipoAEditar() As Equipos
        Get
            Return mEquipoABM
        End Get
        Set(ByVal value As Equipos)
            mEquipoABM = value
        End Set
    End Property

#End Region

#Region "         Procedimientos "


    Private Sub EquiposModificar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Because AutoGenerateColumns is False, only the three columns added below appear, each
        ' filled through its DataPropertyName. Column index 1 (IDEquipoCN) is read by the delete
        ' paths to identify a code, and index 2 holds the code text used in messages.
        With grdCN
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False


            With .Columns
                .Add("cId", "IDEquipo")
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Visible = False
                .Item(0).Width = 30
                .Add("cIdCN", "IDEquipoCN")
                .Item(1).DataPropertyName = "IDEquipoCN"
                .Item(1).Visible = False
                .Item(1).Width = 150
                .Add("cCodigo", "Número de Configuración")
                .Item(2).DataPropertyName = "Codigo"
                .Item(2).Width = 300

            End With
        End With

        ' Vista has no branch body, so the form keeps its designer state.
        Select Case mOperacion
            Case TipoOperacion.Alta

                ' In Alta txtId stays empty, so every code control is disabled and codes can only
                ' be attached to an equipment that already has an Id.
                EquipoAEditar = New Equipos

                txtModelo.Text = ""
                txtDescripcion.Text = ""
                txtId.Visible = False
                Label2.Visible = False
                Label1.Text = "ALTA DE EQUIPOS"
                btnAgregar.Enabled = False
                btnEliminar.Enabled = False
                grdCN.Enabled = False
                btnEliminar.Enabled = False
                btnAgregar.Enabled = False
                txtCN.Enabled = False

            ' Baja shows the record read-only, turns Guardar into a red Eliminar button, and loads
            ' the grid so btnGuardar can delete each listed code.
            Case TipoOperacion.Baja
                If Not IsNothing(mEquipoABM) Then

                    txtModelo.Text = mEquipoABM.Equipo
                    txtModelo.Enabled = False

                    txtDescripcion.Text = mEquipoABM.Descripcion
                    txtDescripcion.Enabled = False

                    txtId.Text = mEquipoABM.Id
                    txtId.Enabled = False

                    txtId.Visible = False
                    Label2.Visible = False
                    Label1.Text = "¿SEGURO QUE DESEA ELIMINAR ESTE EQUIPO?"
                    btnGuardar.Text = "Eliminar"
                    btnGuardar.BackColor = Color.Firebrick
                    btnGuardar.ForeColor = Color.AntiqueWhite
                    txtCN.Enabled = False
                    btnAgregar.Enabled = False
                    btnEliminar.Enabled = False
                    grdCN.Enabled = False

                    ' Set before ActualizarGrillaCNEquipos so that oCN carries this equipment's Id
                    ' when VerCNPorEquipo is called.
                    oCN.Id = txtId.Text
                    ActualizarGrillaCNEquipos()
                    MostrarImagen()
                End If


            ' Modificacion hides Guardar and labels Cancelar "Aceptar" until the model or
            ' description changes. Agregar and Eliminar stay disabled until txtCN or a grid cell
            ' is clicked.
            Case TipoOperacion.Modificacion
                If Not IsNothing(mEquipoABM) Then

                    txtModelo.Text = mEquipoABM.Equipo

                    txtDescripcion.Text = mEquipoABM.Descripcion
                    txtId.Text = mEquipoABM.Id
                    txtId.Enabled = False
                    Label1.Text = "MODIFICACION DEL EQUIPO"
                    txtId.Visible = False
                    Label2.Visible = False

                    btnGuardar.Visible = False

                    btnCancelar.Text = "Aceptar"
                    oCN.Id = txtId.Text
                    ActualizarGrillaCNEquipos()
                    btnAgregar.Enabled = False
                    btnEliminar.Enabled = False
                    MostrarImagen()
                End If

            Case TipoOperacion.Vista
        End Select

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Select Case mOperacion
            Case TipoOperacion.Alta, TipoOperacion.Modificacion

                ' Guards against a Nothing record, so Equipo and Descripcion below always have an
                ' object to write to.
                If IsNothing(mEquipoABM) Then
                    mEquipoABM = New Equipos
                End If

                ' In Modificacion an unchanged model is this equipment itself, not a duplicate.
                Dim MismoModelo As Boolean = (mOperacion = TipoOperacion.Modificacion AndAlso txtModelo.Text = mEquipoABM.Equipo)
                mEquipoABM.Equipo = txtModelo.Text
                mEquipoABM.Descripcion = txtDescripcion.Text

                ' Otherwise the model is saved only when ValidarEquipo returns False. Any other
                ' result shows the duplicate message and keeps the form open.
                If MismoModelo OrElse (Not mEquipoABM.ValidarEquipo) Then
                    mEquipoABM.Guardar()
                    Me.Close()
                Else
                    MsgBox("El Modelo de equipo ingresado ya existe en el sistema. Por favor verifique los datos e intentelo nuevamente ", MsgBoxStyle.Critical, "Error de datos duplicados.")
                End If

            ' The grid rows are walked by index, pointing oCN.IdCN at each row's IDEquipoCN before
            ' calling Eliminar. With three rows, k = 3 and i runs 0 to 2, giving three deletions.
            ' The equipment itself is deleted only after all of its codes.
            Case TipoOperacion.Baja

                Dim i As Integer
                Dim k As Integer
                k = grdCN.RowCount
                For i = 0 To k - 1

                    oCN.IdCN = grdCN.Rows(i).Cells(1).Value

                    oCN.Eliminar()

                Next
                MsgBox("El equipo ha sido eliminado del sistema. ", MsgBoxStyle.Information, "Información del Sistema.")

                mEquipoABM.Eliminar()
                Me.Close()

        End Select
    End Sub
    ''' <summary>
    ''' Deactivate is raised whenever this form loses activation, including when it closes, so
    ''' EquiposABM reloads its grid after any change made here.
    ''' </summary>
    Private Sub ABMEquipos_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        EquiposABM.ActualizarGrilla()
    End Sub
    ''' <summary>
    ''' Rebinds the grid to the source returned by VerCNPorEquipo for the current oCN.Id. The bound
    ''' member is then chosen by the DataMember string set after the DataSource.
    ''' </summary>
    Friend Sub ActualizarGrillaCNEquipos()

        grdCN.Refresh()
        grdCN.DataBindings.Clear()
        grdCN.ClearSelection()
        grdCN.DataSource = oCN.VerCNPorEquipo()
        grdCN.DataMember = "Equipos, EquiposCN"
    End Sub
    ''' <summary>
    ''' Unbinds the grid by clearing both DataSource and DataMember, which leaves it with no rows.
    ''' </summary>
    Friend Sub LimpiarGrillaCNEquipos()
        grdCN.Refresh()
        grdCN.DataBindings.Clear()
        grdCN.ClearSelection()
        grdCN.DataSource = Nothing
        grdCN.DataMember = Nothing
    End Sub
    ''' <summary>
    ''' An empty txtCN is rejected with a message. Otherwise the code is stored at once through
    ''' oCN.Guardar, so Guardar is hidden and Cancelar becomes "Aceptar", since nothing is left
    ''' pending.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        If txtCN.Text = "" Then
            MsgBox("El valor ingresado en invalido. Por favor verifique los datos e intentelo nuevamente ", MsgBoxStyle.Critical, "Error de datos duplicados.")
        Else
            btnGuardar.Visible = False
            btnCancelar.Text = "Aceptar"
            oCN.Codigo = txtCN.Text
            oCN.Id = txtId.Text
            ' Resets the id left over from any earlier grid delete before Guardar runs.
            oCN.IdCN = 0
            oCN.Guardar()
            grdCN.Refresh()
            ActualizarGrillaCNEquipos()
            MsgBox("El codigo '" & txtCN.Text & "' ha sido ingresado correctamente ", MsgBoxStyle.Information, "Información del Sistema.")
            txtCN.Text = ""
            oCN.Id = txtId.Text
        End If
    End Sub

    ''' <summary>
    ''' Needs a selected row, which this button only has once grdCN_CellContentClick enables it.
    ''' MultiSelect is False, so SelectedRows(0) is the single chosen row. The code is deleted
    ''' immediately and the grid is reloaded.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        btnGuardar.Visible = False
        btnCancelar.Text = "Aceptar"
        btnEliminar.Enabled = False

        oCN.IdCN = grdCN.SelectedRows(0).Cells(1).Value
        MsgBox("El codigo '" & grdCN.SelectedRows(0).Cells(2).Value & "' ha sido eliminado correctamente ", MsgBoxStyle.Information, "Información del Sistema.")
        oCN.Eliminar()
        ActualizarGrillaCNEquipos()



    End Sub
    ''' <summary>
    ''' Eliminar is enabled only when the grid has at least one row. Agregar is disabled either way,
    ''' so the two actions are never enabled together from here.
    ''' </summary>
    Private Sub grdCN_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCN.CellContentClick

        If grdCN.RowCount > 0 Then
            btnEliminar.Enabled = True
            btnAgregar.Enabled = False
        Else
            btnAgregar.Enabled = False
            btnEliminar.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' In Modificacion, Guardar is shown only while the model or the description differs from
    ''' the stored one, as ABMClientes does for its name.
    ''' </summary>
    Private Sub txtModelo_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtModelo.TextChanged, txtDescripcion.TextChanged
        If mOperacion = TipoOperacion.Modificacion Then
            btnGuardar.Visible = (txtModelo.Text <> mEquipoABM.Equipo OrElse txtDescripcion.Text <> mEquipoABM.Descripcion)
            btnCancelar.Text = If(btnGuardar.Visible, "Cancelar", "Aceptar")
        End If
    End Sub
    ''' <summary>
    ''' Clicking the code box switches the form to adding, enabling Agregar and disabling Eliminar.
    ''' </summary>
    Private Sub txtCN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCN.Click
        btnAgregar.Enabled = True
        btnEliminar.Enabled = False
    End Sub

#End Region

#Region "         Enumeraciones "

    ''' <summary>
    ''' Enumeración de las distintas operaciones que puede realizar el formulario.
    ''' </summary>
    ''' <remarks></remarks>
    Friend Enum TipoOperacion
        ''' <summary>
        ''' Numbering starts at 1, so a TipoOperacion left at its default of 0 matches none of the
        ''' Select Case branches.
        ''' </summary>
        Alta = 1
        Baja = 2
        Modificacion = 3
        Vista = 4
    End Enum

#End Region


    ''' <summary>
    ''' Queries the Equipos row whose IDEquipo equals txtId and takes the last row returned. A
    ''' DBNull BLOBData leaves picBlob unchanged.
    ''' </summary>
    Friend Sub MostrarImagen()

        Dim i As Integer

        Dim conn As New SqlConnection(ProveedorDeDatos.Conexion.StrConnection)
        Dim cmd As New SqlCommand("SELECT IDEquipo, BLOBData FROM Equipos WHERE IDEquipo=@IDEquipo ORDER BY IDEquipo", conn)
        cmd.Parameters.AddWithValue("@IDEquipo", txtId.Text)
        Dim da As New SqlDataAdapter(cmd)
        Dim ds As New DataSet

        da.Fill(ds, "Equipos")

        i = ds.Tables("Equipos").Rows.Count
        If (i > 0) Then

            If (ds.Tables("Equipos").Rows(i - 1).Item("BLOBData") Is DBNull.Value) Then

            Else

                ' The stored bytes are decoded with Image.FromStream. If they are not a readable
                ' image, the ArgumentException is swallowed and the previous picture stays.
                Dim myEmployeePhoto As Byte() = CType(ds.Tables("Equipos").Rows(i - 1).Item("BLOBData"), Byte())
                Dim mstream As New System.IO.MemoryStream(myEmployeePhoto)

                Try
                    picBlob.Image = Image.FromStream(mstream)
                Catch ex As ArgumentException
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick a file, stores its full bytes as VarBinary in BLOBData for the equipment
    ''' in txtId, and then reloads the picture. Any failure while reading or updating is reported in
    ''' a message box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim myEmployeePhoto As Byte()
        Dim FileStream As System.IO.FileStream
        Dim FileName As String
        Dim myStream As Stream = Nothing
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.InitialDirectory = "C:\FOTOS REPUESTOS_2011"
        openFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Try
                ' This dialog stream is only checked for Nothing and closed in Finally. The bytes
                ' themselves are read through a separate FileStream opened on FileName.
                myStream = openFileDialog1.OpenFile()
                If (myStream IsNot Nothing) Then
                    Using conn As New SqlConnection(ProveedorDeDatos.Conexion.StrConnection)
                    Dim cmd As New SqlCommand("UPDATE Equipos SET BLOBData=@BLOBData WHERE IDEquipo=@IDEquipo", conn)
                    cmd.Parameters.AddWithValue("@IDEquipo", txtId.Text)
                    FileName = openFileDialog1.FileName
                    FileStream = New System.IO.FileStream(FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    Using FileStream
                    ' ReDim takes an upper bound, so Length - 1 sizes the array to the file
                    ' length. For example, a 2048-byte file gives bounds 0 to 2047, which is 2048
                    ' elements.
                    ReDim myEmployeePhoto(FileStream.Length - 1)
                    FileStream.Read(myEmployeePhoto, 0, myEmployeePhoto.Length)
                    FileStream.Close()
                    End Using

                    ' The parameter size is set to the byte count, so the whole array is sent.
                    Dim myParm As New SqlParameter("@BLOBData", SqlDbType.VarBinary, myEmployeePhoto.Length, ParameterDirection.Input, False, 0, 0, Nothing, DataRowVersion.Current, myEmployeePhoto)
                    cmd.Parameters.Add(myParm)
                    conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                    End Using
                End If
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try
        End If
        ' Runs even when the dialog is cancelled, which simply reloads the current picture.
        MostrarImagen()
    End Sub
End Class
