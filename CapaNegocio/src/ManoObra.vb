' Reads and updates the row of the ManoObra table. VerManoObra fills this instance's dataset from
' StringVerManoObra into the StringManoObra table. InsertarManoObra overwrites the row with
' IDManoObra 1, writing the value held in b as Dolares and today's date as Fecha.
Imports CapaAccesoDatos.ABMReparaciones
Imports CapaAccesoDatos
Imports System.Data.SqlClient

Public Class ManoObra

    Private mManoObra As Double
    Private mFecha As String

    Public Sub New()
        dataset = New DataSet
    End Sub


    Public Property b() As Double
        Get
            Return mManoObra
        End Get
        Set(ByVal value As Double)
            mManoObra = value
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

    Public Function VerManoObra() As DataSet

        Adapter = New SqlDataAdapter(StringVerManoObra, ProveedorDeDatos.Conexion.StrConnection)
        Dim scb As New SqlCommandBuilder(Adapter)

        ' The DataSet is created once in the constructor and not cleared here, so each call fills
        ' the same object.
        Adapter.Fill(dataset, StringManoObra)

        Return dataset
    End Function


    Public Overridable Sub InsertarManoObra()

        Dim mId As Integer = 1

        ' The date is always written as dd/MM/yyyy text, while mManoObra becomes text in the
        ' current culture's format.
        Dim strInsert As String = "UPDATE ManoObra SET Dolares='" & mManoObra & "', Fecha='" & Format(Date.Today(), "dd/MM/yyyy") & "'WHERE IDManoObra= " & mId & ""


        Try
            'Actualizo el informe
            ProveedorDeDatos.Conexion.ExecuteNonQuery(strInsert)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar la Mano de Obra", ex)
        End Try
    End Sub


End Class
