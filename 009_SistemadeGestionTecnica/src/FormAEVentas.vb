' Shows sales records grouped under AE numbers in three unbound grids: the distinct numbers in
' AEVentas, the line items of the selected number, and the line items matching a part number typed
' in txtPN. On load the form fills the number list, then the detail grid for whatever cell grdAE
' has selected, then the part-number grid with an empty filter. Clicking a number reloads its
' details, and the search button or Enter in txtPN reloads the part-number grid after checking the
' text against an allowed-character pattern. Each load opens a new adapter on
' Conexion.StrConnection and copies the results into the grid cell by cell.
Imports CapaAccesoDatos.ProveedorDeDatos
Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class FormAEVentas

    Private Sub FormAEVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' GROUP BY NUMERO collapses repeated numbers into one row each, and descending order puts
        ' the highest number at the top of grdAE.
        Dim Consulta As String = "SELECT NUMERO FROM AEVentas GROUP BY NUMERO ORDER BY NUMERO DESC"
        Dim adaptador As New  _
        SqlDataAdapter(Consulta, Conexion.StrConnection)
        Dim StrSql As New SqlCommandBuilder(adaptador)
        Dim dt As New DataTable
        adaptador.Fill(dt)
        Dim altura As Integer = dt.Rows.Count
        ' Rows are appended and then addressed by index i, which relies on grdAE having no rows
        ' before Load so that row i is the one just added.
        For i = 0 To altura - 1
            grdAE.Rows.Add()
            grdAE.Rows(i).Cells(0).Value() = dt.Rows(i)(0).ToString()
        Next i

        ' Grouping on all eight selected columns drops exact duplicate lines, and FECHA ascending
        ' lists an AE's items oldest first. The column order fixes the cell order in
        ' grdReparaciones: PN goes to cell 0 and ID to cell 7.
        Consulta = "SELECT PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO, ID FROM AEVentas_DESCRIPCION WHERE AE=@AE GROUP BY PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO, ID ORDER BY FECHA ASC"
        ' The AE comes from the first selected cell of grdAE, not from a row index, so the
        ' selection the grid holds after filling decides which details appear first.
        Dim valorAE As String = Convert.ToString(grdAE.SelectedCells.Item(0).Value)
        Dim columnas As Integer = Me.grdReparaciones.ColumnCount
        ' The grid is emptied before refilling so that index i in the loop below lands on the row
        ' just added rather than on an old one.
        For x = 0 To (columnas - 1)
            grdReparaciones.Rows.Clear()
        Next x
        Dim adaptador2 = New SqlDataAdapter(Consulta, Conexion.StrConnection)
        ' The AE value is sent as a query parameter, not concatenated into the SQL text.
        adaptador2.SelectCommand.Parameters.AddWithValue("@AE", valorAE)
        Dim StrSql2 = New SqlCommandBuilder(adaptador2)
        Dim dt2 As New DataTable
        adaptador2.Fill(dt2)
        Dim altura2 As Integer = dt2.Rows.Count
        For i = 0 To altura2 - 1
            grdReparaciones.Rows.Add()
            grdReparaciones.Rows(i).Cells(0).Value() = dt2.Rows(i)(0).ToString()
            grdReparaciones.Rows(i).Cells(1).Value() = dt2.Rows(i)(1).ToString()
            grdReparaciones.Rows(i).Cells(2).Value() = dt2.Rows(i)(2).ToString()
            grdReparaciones.Rows(i).Cells(3).Value() = dt2.Rows(i)(3).ToString()
            grdReparaciones.Rows(i).Cells(4).Value() = dt2.Rows(i)(4).ToString()
            grdReparaciones.Rows(i).Cells(5).Value() = dt2.Rows(i)(5).ToString()
            grdReparaciones.Rows(i).Cells(6).Value() = dt2.Rows(i)(6).ToString()
            grdReparaciones.Rows(i).Cells(7).Value() = dt2.Rows(i)(7).ToString()
        Next i

        ' Clearing txtPN makes the next query filter on PN equal to an empty string, so grdAExPN
        ' starts with only those lines whose PN is stored empty.
        txtPN.Text = ""
        ' Here AE is the first selected column, so cell 0 of grdAExPN holds the AE number and ID
        ' is not fetched. Descending AE order lists the highest AE number first.
        Consulta = "SELECT AE, PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO FROM AEVentas_DESCRIPCION WHERE PN=@PN GROUP BY PN, CANTIDAD, PRECIO, IMPORTE, FECHA, DESCRIPCION, AE, ESTADO ORDER BY AE DESC"
        Dim columnas2 As Integer = Me.grdAExPN.ColumnCount
        For x = 0 To (columnas2 - 1)
            grdAExPN.Rows.Clear()
        Next x
        Dim adaptador3 = New SqlDataAdapter(Consulta, Conexion.StrConnection)
        adaptador3.SelectCommand.Parameters.AddWithValue("@PN", txtPN.Text)
        Dim StrSql3 = New SqlCommandBuilder(adaptador3)
        Dim dt3 As New DataTable
        adaptador3.Fill(dt3)
        Dim altura3 As Integer = dt3.Rows.Count
        For i = 0 To altura3 - 1
            grdAExPN.Rows.Add()
            grdAExPN.Rows(i).Cells(0).Value() = dt3.Rows(i)(0).ToString()
            grdAExPN.Rows(i).Cells(1).Value() = dt3.Rows(i)(1).ToString()
            grdAExPN.Rows(i).Cells(2).Value() = dt3.Rows(i)(2).ToString()
            grdAExPN.Rows(i).Cells(3).Value() = dt3.Rows(i)(3).ToString()
            grdAExPN.Rows(i).Cells(4).Value() = dt3.Rows(i)(4).ToString()
            grdAExPN.Rows(i).Cells(5).Value() = dt3.Rows(i)(5).ToString()
            grdAExPN.Rows(i).Cells(6).Value() = dt3.Rows(i)(6).ToString()
            grdAExPN.Rows(i).Cells(7).Value() = dt3.Rows(i)(7).ToString()
        Next i

    End Sub

    ''' <summary>
    ''' Runs on CellMouseClick and, like Load, reads the AE from the first selected cell instead of
    ''' from the clicked row in e.
    ''' </summary>
    Private Sub grdAE_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
        Handles grdAE.CellMouseClick


        ' Same query and cell mapping as the second step of Load, so both paths fill
        ' grdReparaciones the same way, and a change to one must be copied to the other.
        Dim Consulta As String = "SELECT PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO, ID FROM AEVentas_DESCRIPCION WHERE AE=@AE GROUP BY PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO, ID ORDER BY FECHA ASC"
        Dim valorAE As String = Convert.ToString(grdAE.SelectedCells.Item(0).Value)
        Dim columnas As Integer = Me.grdReparaciones.ColumnCount
        For x = 0 To (columnas - 1)
            grdReparaciones.Rows.Clear()
        Next x
        Dim adaptador = New SqlDataAdapter(Consulta, Conexion.StrConnection)
        adaptador.SelectCommand.Parameters.AddWithValue("@AE", valorAE)
        Dim StrSql = New SqlCommandBuilder(adaptador)
        Dim dt As New DataTable
        adaptador.Fill(dt)
        Dim altura As Integer = dt.Rows.Count
        For i = 0 To altura - 1
            grdReparaciones.Rows.Add()
            grdReparaciones.Rows(i).Cells(0).Value() = dt.Rows(i)(0).ToString()
            grdReparaciones.Rows(i).Cells(1).Value() = dt.Rows(i)(1).ToString()
            grdReparaciones.Rows(i).Cells(2).Value() = dt.Rows(i)(2).ToString()
            grdReparaciones.Rows(i).Cells(3).Value() = dt.Rows(i)(3).ToString()
            grdReparaciones.Rows(i).Cells(4).Value() = dt.Rows(i)(4).ToString()
            grdReparaciones.Rows(i).Cells(5).Value() = dt.Rows(i)(5).ToString()
            grdReparaciones.Rows(i).Cells(6).Value() = dt.Rows(i)(6).ToString()
            grdReparaciones.Rows(i).Cells(7).Value() = dt.Rows(i)(7).ToString()
        Next i

    End Sub

    ''' <summary>
    ''' On No the form stays open and unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("¿Esta seguro que desea Salir del Formulario de AE Ventas?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, _
        "Información del Sistema") = MsgBoxResult.Yes Then
            ' Close and Dispose run before MenuPrincipal is shown and enabled again, so the menu
            ' becomes usable once this form is gone.
            Me.Close()
            Me.Dispose()
            MenuPrincipal.Show()
            MenuPrincipal.Enabled = True
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The pattern accepts one or more letters, digits or hyphens over the whole text: "AB-12"
        ' passes, while "AB 12", "AB_12" or an empty box fail.
        Dim exp = New Regex("^[a-zA-Z0-9\-]+$")
        Dim resultado = exp.Matches(txtPN.Text)
        ' Because the pattern is anchored at both ends it yields either one match or none, so a
        ' count above zero works as a pass or fail test.
        If resultado.Count > 0 Then
            ' Same query and cell mapping as the third step of Load, but filtered on the text
            ' typed in txtPN.
            Dim Consulta As String = "SELECT AE, PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO FROM AEVentas_DESCRIPCION WHERE PN=@PN GROUP BY PN, CANTIDAD, PRECIO, IMPORTE, FECHA, DESCRIPCION, AE, ESTADO ORDER BY AE DESC"
            Dim columnas As Integer = Me.grdAExPN.ColumnCount
            For x = 0 To (columnas - 1)
                grdAExPN.Rows.Clear()
            Next x
            Dim adaptador = New SqlDataAdapter(Consulta, Conexion.StrConnection)
            adaptador.SelectCommand.Parameters.AddWithValue("@PN", txtPN.Text)
            Dim StrSql = New SqlCommandBuilder(adaptador)
            Dim dt As New DataTable
            adaptador.Fill(dt)
            Dim altura As Integer = dt.Rows.Count
            For i = 0 To altura - 1
                grdAExPN.Rows.Add()
                grdAExPN.Rows(i).Cells(0).Value() = dt.Rows(i)(0).ToString()
                grdAExPN.Rows(i).Cells(1).Value() = dt.Rows(i)(1).ToString()
                grdAExPN.Rows(i).Cells(2).Value() = dt.Rows(i)(2).ToString()
                grdAExPN.Rows(i).Cells(3).Value() = dt.Rows(i)(3).ToString()
                grdAExPN.Rows(i).Cells(4).Value() = dt.Rows(i)(4).ToString()
                grdAExPN.Rows(i).Cells(5).Value() = dt.Rows(i)(5).ToString()
                grdAExPN.Rows(i).Cells(6).Value() = dt.Rows(i)(6).ToString()
                grdAExPN.Rows(i).Cells(7).Value() = dt.Rows(i)(7).ToString()
            Next i

        Else
            ' Rejected input is cleared and focus goes back to txtPN; grdAExPN keeps the results
            ' of the previous search.
            MsgBox _
            ("Por Favor verifique que el Numero de Parte ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres",
            MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
            txtPN.Text = ""
            txtPN.Focus()
        End If

    End Sub

    Private Sub txtPN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPN.KeyPress
        ' Only Enter starts a search; every other key reaches the TextBox as usual.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key as handled stops the TextBox from processing Enter itself.
            e.Handled = True
            ' Repeats the check and query of btnBuscar_Click line for line, so pressing Enter and
            ' clicking the button give the same result and must be changed together.
            Dim exp = New Regex("^[a-zA-Z0-9\-]+$")
            Dim resultado = exp.Matches(txtPN.Text)
            If resultado.Count > 0 Then
                Dim Consulta As String = "SELECT AE, PN, DESCRIPCION, CANTIDAD, PRECIO, IMPORTE, FECHA, ESTADO FROM AEVentas_DESCRIPCION WHERE PN=@PN GROUP BY PN, CANTIDAD, PRECIO, IMPORTE, FECHA, DESCRIPCION, AE, ESTADO ORDER BY AE DESC"
                Dim columnas As Integer = Me.grdAExPN.ColumnCount
                For x = 0 To (columnas - 1)
                    grdAExPN.Rows.Clear()
                Next x
                Dim adaptador = New SqlDataAdapter(Consulta, Conexion.StrConnection)
                adaptador.SelectCommand.Parameters.AddWithValue("@PN", txtPN.Text)
                Dim StrSql = New SqlCommandBuilder(adaptador)
                Dim dt As New DataTable
                adaptador.Fill(dt)
                Dim altura As Integer = dt.Rows.Count
                For i = 0 To altura - 1
                    grdAExPN.Rows.Add()
                    grdAExPN.Rows(i).Cells(0).Value() = dt.Rows(i)(0).ToString()
                    grdAExPN.Rows(i).Cells(1).Value() = dt.Rows(i)(1).ToString()
                    grdAExPN.Rows(i).Cells(2).Value() = dt.Rows(i)(2).ToString()
                    grdAExPN.Rows(i).Cells(3).Value() = dt.Rows(i)(3).ToString()
                    grdAExPN.Rows(i).Cells(4).Value() = dt.Rows(i)(4).ToString()
                    grdAExPN.Rows(i).Cells(5).Value() = dt.Rows(i)(5).ToString()
                    grdAExPN.Rows(i).Cells(6).Value() = dt.Rows(i)(6).ToString()
                    grdAExPN.Rows(i).Cells(7).Value() = dt.Rows(i)(7).ToString()
                Next i

            Else
                MsgBox _
                ("Por Favor verifique que el Numero de Parte ingresado posea solo caracteres Alfanumericos, la seguridad del sistema no permite otro tipo de caracteres",
                MsgBoxStyle.Critical, "Error de tipo de Datos incorrecto")
                txtPN.Text = ""
                txtPN.Focus()
            End If
        End If

    End Sub

    Private Sub grdAE_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdAE.CellContentClick

    End Sub
End Class
