' Holds a translation hook whose Traducir returns the given word unchanged, whatever language code
' is passed.
Imports CapaAccesoDatos
Imports System.Data.SqlClient

Public Class Idioma

    Private mNombreControl, mIdioma, mFormulario, mDescripcion As String

    Public Function Traducir(ByVal palabra As String, ByVal idioma As Short) As String
        Dim out As String
        Try
            out = palabra
        Catch ex As Exception
            out = ""
        End Try
        Return out
    End Function

End Class
