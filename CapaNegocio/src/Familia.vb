' Fills the public DataSet field with families, using the query and table name from
' ABMFamiliaPatentes.
Imports CapaAccesoDatos
Public Class Familia

    Private mTipoFamilia As String
    Private mPatente As String
    Public dataset As New DataSet
    Public Adapter As SqlClient.SqlDataAdapter

    Public Function MostrarFamilias() As DataSet
        Adapter = New SqlClient.SqlDataAdapter(ABMFamiliaPatentes.StringSQLFamilias, ProveedorDeDatos.Conexion.StrConnection)
        ' Lets a later Adapter.Update derive insert, update and delete commands from the select.
        Dim MyCommand_building As New SqlClient.SqlCommandBuilder(Adapter)
        Adapter.Fill(dataset, ABMFamiliaPatentes.StringTablaFamilia)
        Return dataset
    End Function
End Class
