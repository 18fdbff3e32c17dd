' Looks up a sold unit by serial number and lists per-item serial counts for a chosen model and
' year. The serial lookup runs when btnBuscar is clicked or Enter is pressed in txtSerie. It joins
' serial movements, transactions, customer accounts, items and customs dispatches, then copies the
' first result row into the single row of grdReparaciones. On load, grdEquipos is given fixed
' columns and bound through ActualizarEquipos. Clicking a model there, or changing ComboAño, runs
' a grouped count query and refills grdVentas. Every handler writes to Rows(0) of grdReparaciones,
' so that grid must already hold one row when the form loads.
Imports System.Data.OleDb
Imports CapaNegocio
Imports CapaAccesoDatos

Public Class FormConsultaEquipoVendido


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The user must confirm before leaving. On Yes the form is closed and disposed, and
        ' MenuPrincipal is shown and re-enabled so work continues from the menu.
        If MsgBox("¿Esta seguro que desea Salir del Formulario Reparaciones?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Información del Sistema") = MsgBoxResult.Yes Then
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim Sql As String
        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        Dim i As Integer
        ' The GROUP BY lists every selected column, so it removes identical rows that the joins
        ' produce, for example several MVSITEMS lines for the same transaction and item. Only
        ' accounts whose CUEPREFI is 'C' are included, and one account name is excluded.
        Sql = "SELECT MV.CODITM, MV.NROSERIE, C2.NOMBRE, T.FECHA, D.FECHA, D.ADUANA, I.DESCRIPCION, MV.DESPACHO " & _
                "FROM MVSNROSERIE as MV,TRANSAC as T , CTACTES as C2, MVSITEMS as MS, DESPACHOS AS D, ITEMS as I " & _
                "WHERE MS.NROTRANS=MV.NROTRANS " & _
                "AND MV.NROSERIE=? " & _
                "AND MS.NROTRANS=T.NROTRANS " & _
                "AND T.CODCTACTE=C2.CODCTACTE " & _
                " AND MS.CODITM=MV.CODITM " & _
                "AND C2.NOMBRE<>'GOMEZ RAUL MARTIN' " & _
                "AND MV.DESPACHO=D.DESPACHO " & _
                " AND C2.CUEPREFI='C' " & _
                "AND MV.CODITM=I.CODITM " & _
                "GROUP BY MV.CODITM, MV.NROSERIE, C2.NOMBRE, T.FECHA, D.FECHA, D.ADUANA, MV.DESPACHO, I.DESCRIPCION"
        da = New OleDbDataAdapter(Sql, ProveedorDeDatos.Conexion.ConexionBAS)
        ' OleDb binds parameters by position to the single ?, so the name "@NROSERIE" does not
        ' affect matching.
        da.SelectCommand.Parameters.AddWithValue("@NROSERIE", txtSerie.Text)
        dt = New DataTable
        ' Fill opens and closes the connection itself when the connection is closed.
        da.Fill(dt)
        i = dt.Rows.Count
        ' Only the first row is shown, even when the serial matches several customers or dates.
        ' Cells are filled in a different order from the SELECT: serial, customer, item code,
        ' description, dispatch date, transaction date, customs office, dispatch.
        If i > 0 Then
            grdReparaciones.Rows(0).Cells(0).Value = dt.Rows(0).Item(1).ToString
            grdReparaciones.Rows(0).Cells(1).Value = dt.Rows(0).Item(2).ToString
            grdReparaciones.Rows(0).Cells(2).Value = dt.Rows(0).Item(0).ToString
            grdReparaciones.Rows(0).Cells(3).Value = dt.Rows(0).Item(6).ToString
            grdReparaciones.Rows(0).Cells(4).Value = dt.Rows(0).Item(4).ToString
            grdReparaciones.Rows(0).Cells(5).Value = dt.Rows(0).Item(3).ToString
            grdReparaciones.Rows(0).Cells(6).Value = dt.Rows(0).Item(5).ToString
            grdReparaciones.Rows(0).Cells(7).Value = dt.Rows(0).Item(7).ToString
        Else
            ' When nothing is found, the user is warned and the row is reset to strings of spaces,
            ' the same blank state set on load.
            MsgBox("El número de Serie ingresado es inexistente", MsgBoxStyle.Critical, "Información del Sistema")
            grdReparaciones.Rows(0).Cells(0).Value = "                                 "
            grdReparaciones.Rows(0).Cells(1).Value = "          "
            grdReparaciones.Rows(0).Cells(2).Value = "          "
            grdReparaciones.Rows(0).Cells(3).Value = "          "
            grdReparaciones.Rows(0).Cells(4).Value = "          "
            grdReparaciones.Rows(0).Cells(5).Value = "          "
            grdReparaciones.Rows(0).Cells(6).Value = "          "
            grdReparaciones.Rows(0).Cells(7).Value = "          "
        End If
    End Sub

    Private Sub FormConsultaEquipoVendido_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These blank values match the reset in the not-found branches, so the row looks the same
        ' before any search as after a failed one.
        grdReparaciones.Rows(0).Cells(0).Value = "                                 "
        grdReparaciones.Rows(0).Cells(1).Value = "          "
        grdReparaciones.Rows(0).Cells(2).Value = "          "
        grdReparaciones.Rows(0).Cells(3).Value = "          "
        grdReparaciones.Rows(0).Cells(4).Value = "          "
        grdReparaciones.Rows(0).Cells(5).Value = "          "
        grdReparaciones.Rows(0).Cells(6).Value = "          "
        grdReparaciones.Rows(0).Cells(7).Value = "          "

        Me.txtSerie.Focus()

        ' The grid is made read-only, with single full-row selection. The handlers below read
        ' SelectedRows(0), which then is always the clicked row.
        With grdEquipos
            .AllowDrop = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .AutoGenerateColumns = False
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            .MultiSelect = False

            With .Columns
                ' Each Item(n) is set just after its Add, so the indexes assume the grid has no
                ' columns yet. Because AutoGenerateColumns is False, binding shows only IDEquipo,
                ' Modelo and Descripcion, and two of those are hidden.
                .Add("cId", "Id")
                .Item(0).DataPropertyName = "IDEquipo"
                .Item(0).Visible = False
                .Item(0).Width = 30
                .Add("cEquipo", "Modelo Equipo")
                .Item(1).DataPropertyName = "Modelo"
                .Item(1).Width = 120
                .Add("cDescripcion", "Descripción")
                .Item(2).DataPropertyName = "Descripcion"
                .Item(2).Visible = False
                .Item(2).Width = 300

            End With

        End With
        ' Binding happens after the columns exist, so the data attaches to these columns and no
        ' extra ones are generated.
        ActualizarEquipos() 'Para cargar los equipos al grid Equipos

    End Sub

    ''' <summary>
    ''' Enter (Chr(13)) runs the same query and cell mapping as btnBuscar_Click. A change to one
    ''' must be copied to the other.
    ''' </summary>
    Private Sub txtSerie_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerie.KeyPress
        If e.KeyChar = Chr(13) Then
            Dim Sql As String
            Sql = "SELECT MV.CODITM, MV.NROSERIE, C2.NOMBRE, T.FECHA, D.FECHA, D.ADUANA, I.DESCRIPCION, MV.DESPACHO " & _
                    "FROM MVSNROSERIE as MV,TRANSAC as T , CTACTES as C2, MVSITEMS as MS, DESPACHOS AS D, ITEMS as I " & _
                    "WHERE MS.NROTRANS=MV.NROTRANS " & _
                    "AND MV.NROSERIE=? " & _
                    "AND MS.NROTRANS=T.NROTRANS " & _
                    "AND T.CODCTACTE=C2.CODCTACTE " & _
                    " AND MS.CODITM=MV.CODITM " & _
                    "AND C2.NOMBRE<>'GOMEZ RAUL MARTIN' " & _
                    "AND MV.DESPACHO=D.DESPACHO " & _
                    " AND C2.CUEPREFI='C' " & _
                    "AND MV.CODITM=I.CODITM " & _
                    "GROUP BY MV.CODITM, MV.NROSERIE, C2.NOMBRE, T.FECHA, D.FECHA, D.ADUANA, MV.DESPACHO, I.DESCRIPCION"

            Dim da As OleDbDataAdapter
            Dim dt As DataTable
            Dim i As Integer
            da = New OleDbDataAdapter(Sql, ProveedorDeDatos.Conexion.ConexionBAS)
            da.SelectCommand.Parameters.AddWithValue("@NROSERIE", txtSerie.Text)
            dt = New DataTable
            da.Fill(dt)
            i = dt.Rows.Count
            If i > 0 Then
                grdReparaciones.Rows(0).Cells(0).Value = dt.Rows(0).Item(1).ToString
                grdReparaciones.Rows(0).Cells(1).Value = dt.Rows(0).Item(2).ToString
                grdReparaciones.Rows(0).Cells(2).Value = dt.Rows(0).Item(0).ToString
                grdReparaciones.Rows(0).Cells(3).Value = dt.Rows(0).Item(6).ToString
                grdReparaciones.Rows(0).Cells(4).Value = dt.Rows(0).Item(4).ToString
                grdReparaciones.Rows(0).Cells(5).Value = dt.Rows(0).Item(3).ToString
                grdReparaciones.Rows(0).Cells(6).Value = dt.Rows(0).Item(5).ToString
                grdReparaciones.Rows(0).Cells(7).Value = dt.Rows(0).Item(7).ToString
            Else
                MsgBox("El número de Serie ingresado es inexistente", MsgBoxStyle.Critical, "Información del Sistema")
                grdReparaciones.Rows(0).Cells(0).Value = "                                 "
                grdReparaciones.Rows(0).Cells(1).Value = "          "
                grdReparaciones.Rows(0).Cells(2).Value = "          "
                grdReparaciones.Rows(0).Cells(3).Value = "          "
                grdReparaciones.Rows(0).Cells(4).Value = "          "
                grdReparaciones.Rows(0).Cells(5).Value = "          "
                grdReparaciones.Rows(0).Cells(6).Value = "          "
                grdReparaciones.Rows(0).Cells(7).Value = "          "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles ComboAño, despite the handler's name. The first ? is the year pattern and the second
    ''' is the model pattern, so the two AddWithValue calls must stay in that order.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboAño.SelectedIndexChanged
        Dim Sql As String
        Dim Modelo As String
        Sql = "SELECT M.CODITM, I.DESCRIPCION, COUNT(M.NROSERIE) as CANTIDAD FROM MVSNROSERIEACUM as M, DESPACHOS as D, ITEMS as I WHERE M.DESPACHO=D.DESPACHO AND D.FECHA LIKE ? AND I.CODITM=M.CODITM AND I.CODAGR='CIE' AND I.DESCRIPCION LIKE ? GROUP BY M.CODITM, I.DESCRIPCION"
        ' With no row selected in grdEquipos there is no model to filter by, so nothing is done.
        If grdEquipos.SelectedRows.Count = 0 Then Exit Sub
        ' Cells(1) is the Modelo column. Trim removes padding so the LIKE pattern does not demand
        ' trailing spaces.
        Modelo = Trim(grdEquipos.SelectedRows(0).Cells(1).Value)

        Dim i As Integer
        Dim y As Integer
        ' grdVentas is emptied before refilling, so results from a previous year or model do not
        ' pile up.
        y = grdVentas.ColumnCount
        For i = 0 To y - 1
            grdVentas.Rows.Clear()
        Next

        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        da = New OleDbDataAdapter(Sql, ProveedorDeDatos.Conexion.ConexionBAS)
        ' Wrapping in % turns the combo text into a substring match on the dispatch date. Empty
        ' text gives "%%", which matches any non-null date.
        da.SelectCommand.Parameters.AddWithValue("@FECHA", "%" & ComboAño.Text & "%")
        da.SelectCommand.Parameters.AddWithValue("@DESCRIPCION", "%" & Modelo & "%")
        dt = New DataTable
        da.Fill(dt)
        Dim r As Integer
        r = dt.Rows.Count

        ' Row i of grdVentas is added just before its cells are set, so it mirrors row i of dt:
        ' item code, description and serial count.
        For i = 0 To r - 1
            grdVentas.Rows.Add()
            grdVentas.Rows(i).Cells(0).Value = dt.Rows(i).Item(0).ToString
            grdVentas.Rows(i).Cells(1).Value = dt.Rows(i).Item(1).ToString
            grdVentas.Rows(i).Cells(2).Value = dt.Rows(i).Item(2).ToString

        Next
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Sql As String
        ' Same grouped count as the year and model query, but with no filters, so each 'CIE'
        ' item's serials are counted across all dispatches. The handler has no Handles clause.
        Sql = "SELECT M.CODITM, I.DESCRIPCION, COUNT(M.NROSERIE) as CANTIDAD FROM MVSNROSERIEACUM as M, DESPACHOS as D, ITEMS as I WHERE M.DESPACHO=D.DESPACHO AND I.CODITM=M.CODITM AND I.CODAGR='CIE' GROUP BY M.CODITM, I.DESCRIPCION"

        Dim i As Integer
        Dim y As Integer
        y = grdVentas.ColumnCount
        For i = 0 To y - 1
            grdVentas.Rows.Clear()
        Next

        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        da = New OleDbDataAdapter(Sql, ProveedorDeDatos.Conexion.ConexionBAS)
        dt = New DataTable
        da.Fill(dt)
        Dim r As Integer
        r = dt.Rows.Count

        For i = 0 To r - 1
            grdVentas.Rows.Add()
            grdVentas.Rows(i).Cells(0).Value = dt.Rows(i).Item(0).ToString
            grdVentas.Rows(i).Cells(1).Value = dt.Rows(i).Item(1).ToString
            grdVentas.Rows(i).Cells(2).Value = dt.Rows(i).Item(2).ToString

        Next
    End Sub

    ''' <summary>
    ''' Friend, so code outside this form can refresh the equipment list. Bindings and selection are
    ''' cleared before the new source is set.
    ''' </summary>
    Friend Sub ActualizarEquipos() 'Para Actualizar el Grid de Equipos

        Dim clsEquipos As New Equipos
        Me.grdEquipos.Refresh()
        Me.grdEquipos.DataBindings.Clear()
        Me.grdEquipos.ClearSelection()
        'Seteo la fuente de datos
        Me.grdEquipos.DataSource = clsEquipos.MostrarEquipos()
        ' DataMember "Equipos" selects the table of that name in whatever MostrarEquipos returns.
        ' The column DataPropertyName values set in Load must match its column names.
        Me.grdEquipos.DataMember = "Equipos"
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Fires for a click on any cell, including the header row. The SelectedRows check skips the
    ''' query when no row is selected.
    ''' </summary>
    Private Sub grdEquipos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEquipos.CellClick
        Dim Sql As String
        If grdEquipos.SelectedRows.Count > 0 Then
            Dim Modelo As String
            Sql = "SELECT M.CODITM, I.DESCRIPCION, COUNT(M.NROSERIE) as CANTIDAD FROM MVSNROSERIEACUM as M, DESPACHOS as D, ITEMS as I WHERE M.DESPACHO=D.DESPACHO AND D.FECHA LIKE ? AND I.CODITM=M.CODITM AND I.CODAGR='CIE' AND I.DESCRIPCION LIKE ? GROUP BY M.CODITM, I.DESCRIPCION"
            Modelo = Trim(grdEquipos.SelectedRows(0).Cells(1).Value)
            Dim i As Integer
            Dim y As Integer
            y = grdVentas.ColumnCount
            For i = 0 To y - 1
                grdVentas.Rows.Clear()
            Next

            Dim da As OleDbDataAdapter
            Dim dt As DataTable
            da = New OleDbDataAdapter(Sql, ProveedorDeDatos.Conexion.ConexionBAS)
            ' Uses the current ComboAño text. With no year chosen, the "%%" pattern leaves only
            ' the model filter in effect.
            da.SelectCommand.Parameters.AddWithValue("@FECHA", "%" & ComboAño.Text & "%")
            da.SelectCommand.Parameters.AddWithValue("@DESCRIPCION", "%" & Modelo & "%")
            dt = New DataTable
            da.Fill(dt)
            Dim r As Integer
            r = dt.Rows.Count

            For i = 0 To r - 1
                grdVentas.Rows.Add()
                grdVentas.Rows(i).Cells(0).Value = dt.Rows(i).Item(0).ToString
                grdVentas.Rows(i).Cells(1).Value = dt.Rows(i).Item(1).ToString
                grdVentas.Rows(i).Cells(2).Value = dt.Rows(i).Item(2).ToString

            Next
        End If

    End Sub

    Private Sub grdEquipos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEquipos.CellContentClick

    End Sub
End Class
