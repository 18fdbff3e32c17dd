' Reads and updates the Moneda row. CotizacionDolar fills this instance's dataset from
' StringCotizacionDolar into the StringMoneda table. InsertarCotizacion overwrites the row with
' IDMoneda 1, writing the Cotizacion and Fecha text with quotes doubled.
Imports CapaAccesoDatos.ABMReparaciones
Imports CapaAccesoDatos
Imports System.Data.SqlClient

Public Class Moneda

    Private mCotizacion As String
    Private mFecha As String

    Public Sub New()
        dataset = New DataSet
    End Sub

    Public Property Cotizacion() As String
        Get
            Return mCotizacion
        End Get
        Set(ByVal value As String)
            mCotizacion = value
        End Set
    End Property

    Public Property Fecha() As String
        Get
            Return mFecha
        End Get
        Set(ByVal value As String)
            mFecha = value
        End Set
    End Property

    Public dataset As DataSet
    Public Adapter As SqlDataAdapter

    Public Function CotizacionDolar() As DataSet

        Adapter = New SqlDataAdapter(StringCotizacionDolar, ProveedorDeDatos.Conexion.StrConnection)
        Dim scb As New SqlCommandBuilder(Adapter)

        ' The DataSet is created once in the constructor and not cleared here, so each call fills
        ' the same object.
        Adapter.Fill(dataset, StringMoneda)

        Return dataset
    End Function


    Public Overridable Sub InsertarCotizacion()

        Dim mId As Integer = 1

        ' Unlike ManoObra, the date comes from the caller's Fecha rather than today's date, and
        ' both values are stored exactly as given.
        Dim strInsert As String = "UPDATE Moneda SET Cotizacion='" & Replace(mCotizacion, "'", "''") & "', Fecha='" & Replace(mFecha, "'", "''") & "'WHERE IDMoneda= " & mId & ""


        Try
            'Actualizo el informe
            ProveedorDeDatos.Conexion.ExecuteNonQuery(strInsert)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar la Cotizacion", ex)
        End Try
    End Sub


End Class
