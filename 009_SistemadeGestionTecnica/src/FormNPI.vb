' Lists repair records in a grid and lets the user attach an NPI number to the repairs matched by
' a typed or scanned report code. On load the grid columns are bound by name, filled from
' oreparaciones.MostrarEquiposDeposito, and each row is coloured by whether its NPI cell is empty.
' Pressing Enter in txtCodigo splits the code into a five-digit number and a date and stores both
' on oreparaciones. It then reloads the grid from BuscarNumeroSeriexCodigoInforme and ticks every
' row found. After a digits-only NPI is entered, AsignarNPI inserts the NPI record and links the
' ticked rows to it, and the grid returns to the full list.
Imports System.Windows.Forms
Imports System.DateTime
Imports System.Text.RegularExpressions

Public Class FormNPI

    ''' <summary>
    ''' Shared business object: KeyPress writes Numero and FechaInforme to it before the search, and
    ''' its dataset and dataset2 are cleared before the grid reloads.
    ''' </summary>
    Dim oreparaciones As New CapaNegocio.EquiposActivos
    ''' <summary>
    ''' Holds the NPI typed in the prompt; AsignarNPI puts it straight into SQL, so it must contain
    ''' only digits when that method runs.
    ''' </summary>
    Dim NPI As String
    ''' <summary>
    ''' AsignarNPI asks this object for an id for "NPI" right after the insert and links the ticked
    ''' repairs to that id.
    ''' </summary>
    Dim oNPI As New CapaAccesoDatos.ABMNPI

    ''' <summary>
    ''' Asks for confirmation, then closes and disposes the form and shows and re-enables
    ''' MenuPrincipal.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If MsgBox("¿Esta seguro que desea Salir del Formulario?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same confirm-and-return-to-menu sequence as Button8_Click.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("¿Esta seguro que desea Salir del Formulario?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same confirm-and-return-to-menu sequence as Button8_Click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If MsgBox("¿Esta seguro que desea Salir del Formulario?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Prompts for an NPI and only reports whether the answer was empty; nothing is stored.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Resultado As String

        Resultado = InputBox("Ingrese el número de NPI.", "Asignacion de NPI a la reparación.")
        If Resultado = "" Then
            MsgBox("vacio")
        Else
            MsgBox("OK")
        End If
    End Sub

    Private Sub FormNPI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Column 0 must already exist as the tick column. Each Add appends after it, so the first
        ' added column lands at index 1, and AsignarNPI and ColorearGrilla rely on these exact
        ' indices (1 for NPI, 17 for IDReparacion).
        With grdReparaciones

            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            ' Columns are bound only through DataPropertyName, so a field missing from the data
            ' source leaves its column blank instead of adding a new one.
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = True

            With .Columns
                .Add("cNPI", "Numero NPI")
                .Item(1).DataPropertyName = "NPI"
                .Item(1).Width = 130

                .Add("cFecha", "Fecha NPI")
                .Item(2).DataPropertyName = "Fecha"
                .Item(2).Width = 100

                .Add("cSerie", "Serie")
                .Item(3).DataPropertyName = "Serie"
                .Item(3).Width = 130

                .Add("cEquipo", "Equipo")
                .Item(4).DataPropertyName = "Modelo"
                .Item(4).Width = 100

                .Add("cRazonSocial", "RazonSocial")
                .Item(5).DataPropertyName = "RazonSocial"
                .Item(5).Width = 200

                .Add("cOrden", "Nro.Orden")
                .Item(6).DataPropertyName = "Numero"
                .Item(6).Width = 100

                .Add("cIngreso", "Ingreso")
                .Item(7).DataPropertyName = "FechaIngreso"
                .Item(7).Width = 100

                .Add("cEgreso", "Reparación")
                .Item(8).DataPropertyName = "FechaReparacion"
                .Item(8).Width = 100
                .Item(8).Visible = False

                .Add("cEstado", "Ubicacion")
                .Item(9).DataPropertyName = "Descripcion"
                .Item(9).Width = 130

                .Add("cDolar", "Dolar")
                .Item(10).DataPropertyName = "Dolar"
                .Item(10).Width = 50

                .Add("cManoObra", "Mano de Obra ($)")
                .Item(11).DataPropertyName = "ManoObra"
                .Item(11).Width = 150

                .Add("cRepuestos", "Repuestos (U$S)")
                .Item(12).DataPropertyName = "Repuestos"
                .Item(12).Width = 150

                .Add("cObservacion", "Observacion")
                .Item(13).DataPropertyName = "Observaciones"
                .Item(13).Width = 300
                .Item(13).Visible = False

                .Add("cVisto", "Observacion Interna")
                .Item(14).DataPropertyName = "Visto"
                .Item(14).Width = 300
                .Item(14).Visible = False

                .Add("cFalla", "Falla")
                .Item(15).DataPropertyName = "Falla"
                .Item(15).Width = 300
                .Item(15).Visible = False

                .Add("cTarea", "Tarea")
                .Item(16).DataPropertyName = "Tarea"
                .Item(16).Width = 300
                .Item(16).Visible = False

                ' Hidden key column; AsignarNPI uses its value in the UPDATE's WHERE clause to
                ' pick each repair.
                .Add("cId", "Id")
                .Item(17).DataPropertyName = "IDReparacion"
                .Item(17).Visible = False
                .Item(17).Width = 30

                .Add("cSector", "Sector")
                .Item(18).DataPropertyName = "Sector"
                .Item(18).Width = 130

                .Add("cTecnico", "Tecnico Asignado")
                .Item(19).DataPropertyName = "Nombre"
                .Item(19).Width = 150
            End With

        End With

        ' Colouring must follow the data load, because it reads the NPI cell of rows already in
        ' the grid.
        ActualizarGrilla()
        ColorearGrilla()
        grdReparaciones.ClearSelection()
        txtCodigo.Focus()
    End Sub



    ''' <summary>
    ''' Rebinds the grid to the full list from MostrarEquiposDeposito; DataMember selects which
    ''' table of the returned source is shown and must match its name exactly.
    ''' </summary>
    Friend Sub ActualizarGrilla()

        grdReparaciones.Refresh()
        Me.grdReparaciones.DataBindings.Clear()
        Me.grdReparaciones.ClearSelection()

        grdReparaciones.DataSource = oreparaciones.MostrarEquiposDeposito()
        grdReparaciones.DataMember = "Reparaciones, OrdenServicio, Estados, Equipos, Clientes, Usuarios"

    End Sub
    ''' <summary>
    ''' Same rebinding as ActualizarGrilla but from BuscarNumeroSeriexCodigoInforme; the KeyPress
    ''' handler sets oreparaciones.Numero and FechaInforme before calling it.
    ''' </summary>
    Friend Sub BuscarCodigoInforme()

        grdReparaciones.Refresh()
        Me.grdReparaciones.DataBindings.Clear()
        Me.grdReparaciones.ClearSelection()

        grdReparaciones.DataSource = oreparaciones.BuscarNumeroSeriexCodigoInforme()
        grdReparaciones.DataMember = "Reparaciones, OrdenServicio, Estados, Equipos, Clientes, Usuarios"

    End Sub


    ''' <summary>
    ''' Inserts one NPI row dated today and links every ticked grid row to it through
    ''' Reparaciones.IDNPI.
    ''' </summary>
    Friend Sub AsignarNPI()

        Dim fila As Integer
        Dim cantidadreg As Integer
        Dim Sql As String
        Dim op As Boolean = False
        Dim IDNPI As Integer
        cantidadreg = grdReparaciones.Rows.Count()
        ' With an empty grid nothing is written and op stays False, so no success message follows.
        If cantidadreg = 0 Then
            MsgBox("Para asignar NPI debe tener en el listado al menos un equipo en Deposito.", MsgBoxStyle.Critical, "Informacion del Sistema")
        Else

            ' NPI is concatenated unquoted as a number, relying on the digits-only check in
            ' txtCodigo_KeyPress; the date is text in day/month/year order.
            Sql = " INSERT INTO NPI (Fecha,NPI) VALUES ('" & System.DateTime.Now.ToString("dd/MM/yyyy") & "'," & NPI & ")"
            CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery(Sql)

            ' The id fetched here is the one every ticked repair is pointed at, so it must belong
            ' to the row inserted above.
            IDNPI = oNPI.ObtenerId("NPI")
            For fila = 0 To cantidadreg - 1
                ' Column 0 is the tick column; KeyPress sets it True for every found row.
                If grdReparaciones.Rows(fila).Cells(0).Value = True Then
                    Sql = "UPDATE Reparaciones SET IDNPI = " & IDNPI & ""
                    ' Cells(17) is the hidden IDReparacion column bound in FormNPI_Load.
                    Sql = Sql & " WHERE IDReparacion = " & grdReparaciones.Rows(fila).Cells(17).Value & ""
                    CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery(Sql)
                End If
                ' op becomes True on the first pass of the loop, so the message below depends only
                ' on the grid having rows.
                op = True
            Next
        End If
        If op = True Then
            MsgBox("El número de NPI se asigno correctamente.", MsgBoxStyle.Information, "Informacion del Sistema")
        End If

    End Sub

    ''' <summary>
    ''' Paints rows with no NPI (DBNull in column 1) LemonChiffon and rows that already have one
    ''' LightGreen.
    ''' </summary>
    Friend Sub ColorearGrilla()

        Dim cantcolor As Integer = grdReparaciones.RowCount
        Dim cont As Integer
        For cont = 0 To cantcolor - 1 Step 1
            If IsDBNull(grdReparaciones.Rows(cont).Cells(1).Value()) Then
                grdReparaciones.Rows(cont).DefaultCellStyle.BackColor = Color.LemonChiffon
            Else
                grdReparaciones.Rows(cont).DefaultCellStyle.BackColor = Color.LightGreen
            End If
        Next
        grdReparaciones.Update()

    End Sub

    Private Sub txtCodigo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigo.KeyPress

        ' Only Enter triggers the lookup; marking it handled stops the text box from processing
        ' the key further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Dim strNewVALUE As String
            Dim strFechaIngreso As String
            ' The pattern is anchored at both ends, so a match means the whole text is letters,
            ' digits, slashes or hyphens.
            Dim exp As New Regex("^[a-zA-Z0-9/-]+$")
            Dim mached As MatchCollection = exp.Matches(txtCodigo.Text)

            If mached.Count > 0 Then
                ' Codes shorter than 15 characters, or not starting with five digits, get the
                ' error message below.
                If txtCodigo.TextLength >= 15 AndAlso Regex.IsMatch(Mid(txtCodigo.Text, 1, 5), "^[0-9]+$") Then


                    ' Exactly 15 characters means one-character separators: "12345AA/BB/CCCC"
                    ' yields number 12345 and date "AA/BB/CCCC" from positions 6-7, 9-10 and
                    ' 12-15.
                    If txtCodigo.TextLength = 15 Then
                        strNewVALUE = Mid(txtCodigo.Text, 1, 5)
                        strFechaIngreso = Mid(txtCodigo.Text, 6, 2) & "/" & Mid(txtCodigo.Text, 9, 2) & "/" & Mid(txtCodigo.Text, 12, 4)
                    Else
                        ' Longer codes are read as having two-character separators:
                        ' "12345AA--BB--CCCC" takes positions 6-7, 10-11 and 14-17, again giving
                        ' "AA/BB/CCCC"; other layouts are sliced at the same positions.
                        strNewVALUE = Mid(txtCodigo.Text, 1, 5)
                        strFechaIngreso = Mid(txtCodigo.Text, 6, 2) & "/" & Mid(txtCodigo.Text, 10, 2) & "/" & Mid(txtCodigo.Text, 14, 4)
                    End If
                    oreparaciones.FechaInforme = strFechaIngreso
                    ' The regex allows letters, so the first five characters are checked for
                    ' digits above before CInt converts them.
                    oreparaciones.Numero = CInt(strNewVALUE)
                    ' Clears the previous search result before BuscarCodigoInforme reloads the
                    ' grid.
                    oreparaciones.dataset.Clear()
                    BuscarCodigoInforme()
                    Dim cantreg As Integer = Me.grdReparaciones.RowCount()
                    Dim cont As Integer
                    ' Ticks every found row so AsignarNPI links all of them.
                    For cont = 0 To cantreg - 1
                        Me.grdReparaciones.Rows(cont).Cells(0).Value = True
                    Next

                    ' When nothing matches, no prompt appears and the grid keeps showing the empty
                    ' search result.
                    If cantreg <> 0 Then
                        NPI = InputBox("Ingrese el número de NPI.", "Asignacion de NPI a la reparación.")
                        ' A cancelled prompt returns an empty string and is rejected here as well.
                        If NPI = "" OrElse Not Regex.IsMatch(NPI, "^[0-9]+$") Then
                            MsgBox("El número de NPI ingresado es incorretco.", MsgBoxStyle.Information, "NPI Incorrecto")
                            txtCodigo.Focus()
                            ' After a rejected NPI the grid goes back to the full list and is
                            ' recoloured, and the same happens after a successful assignment.
                            oreparaciones.dataset2.Clear()
                            ActualizarGrilla()
                            ColorearGrilla()
                        Else
                            AsignarNPI()
                            txtCodigo.Focus()
                            oreparaciones.dataset2.Clear()
                            ActualizarGrilla()
                            ColorearGrilla()
                        End If
                    End If
                Else
                    MsgBox("Por Favor verifique que el Código de Informe ingresado sea el correcto.", MsgBoxStyle.Critical, "Codigo Incorrecto")
                End If
            Else
                ' Invalid characters also reset the grid to the full list.
                MsgBox("Por Favor verifique que el Código de Informe ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres", MsgBoxStyle.Critical, "Codigo Incorrecto")
                txtCodigo.Focus()
                oreparaciones.dataset2.Clear()
                ActualizarGrilla()
                ColorearGrilla()
            End If
            ' Every Enter press clears the box, ready for the next code.
            txtCodigo.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Recolours all rows after any click on cell content.
    ''' </summary>
    Private Sub grdReparaciones_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReparaciones.CellContentClick
        ColorearGrilla()
    End Sub

    Private Sub txtCodigo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigo.TextChanged

    End Sub
End Class
