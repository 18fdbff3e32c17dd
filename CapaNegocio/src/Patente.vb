Imports CapaAccesoDatos
Public Class Patente
    Private mUsuario As String
    Private mAccion As String
    Private mRol As String
    Private mPermiso As String
    Public dataset As New DataSet
    Public Adapter As SqlClient.SqlDataAdapter

    Public Function MostrarPatentesFamilia() As DataSet
        ' Each call builds a new adapter, and the command builder attached to it derives the
        ' insert, update and delete commands from the select, so a later Adapter.Update can write
        ' edits to this table back.
        Adapter = New SqlClient.SqlDataAdapter(ABMFamiliaPatentes.StringSQLPatentes, ProveedorDeDatos.Conexion.StrConnection)
        Dim MyCommand_building As New SqlClient.SqlCommandBuilder(Adapter)
        ' The table is cleared first, so rows from earlier calls are not repeated.
        If dataset.Tables.Contains(ABMFamiliaPatentes.StringTablaPatentes) Then dataset.Tables(ABMFamiliaPatentes.StringTablaPatentes).Clear()
        Adapter.Fill(dataset, ABMFamiliaPatentes.StringTablaPatentes)
        ' The same DataSet is returned on every call, so callers that kept it from an earlier call
        ' also see this refill.
        Return dataset
    End Function

End Class
