Imports CapaAccesoDatos
Public Class Patente
    Private mUsuario As String
    Private mAccion As String
    Private mRol As String
    Private mPermiso As String
    Public dataset As New DataSet
    Public Adapter As SqlClient.SqlDataAdapter

    Public Function MostrarPatentesFamilia() As DataSet
        Adapter = New SqlClient.SqlDataAdapter(ABMFamiliaPatentes.StringSQLPatentes, ProveedorDeDatos.Conexion.StrConnection)
        Dim MyCommand_building As New SqlClient.SqlCommandBuilder(Adapter)
        ' The DataSet is not cleared, so rows from earlier calls remain in the same table.
        Adapter.Fill(dataset, ABMFamiliaPatentes.StringTablaPatentes)
        Return dataset
    End Function

End Class
