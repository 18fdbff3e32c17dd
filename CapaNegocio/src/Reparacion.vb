' Represents a part used in a repair, identified by order number and equipment serial, and reads
' such rows from RepuestosUtilizados. VerRepuestoPorEquipoReparado filters on mOrden and mSerie
' together, and MostrarRepuesto copies a returned row into the fields. Nothing here writes to the
' database.
Imports System.Data
Imports System.Data.SqlClient
Imports CapaAccesoDatos
Imports CapaAccesoDatos.ProveedorDeDatos
Public Class Reparacion

    '---Tabla de Reparaciones
    Dim mOrden, mSerie, mDescripcion, mPrecio, mNumeroParte, mFecha As String
    '----Funciones----
    Protected Shared ProximoId As Integer
    ''' <summary>
    ''' Public and also exposed through Id. The pId constructor only stores it and loads nothing.
    ''' </summary>
    Public mId As Integer = 0
    Public mId1 As Integer
    Public dataset As New DataSet
    Public DatasetRepuestos As New DataSet
    Public Adapter As SqlDataAdapter

    Public Property Id() As Integer
        Get
            Return mId
        End Get
        Set(ByVal value As Integer)
            mId = value
        End Set
    End Property

    Public Property Serie() As String
        Get
            Return mSerie
        End Get
        Set(ByVal value As String)
            mSerie = value
        End Set
    End Property
    Public Property IDRepuesto() As Integer
        Get
            Return mId1
        End Get
        Set(ByVal value As Integer)
            mId1 = value
        End Set
    End Property
    Public Property Orden() As String
        Get
            Return mOrden
        End Get
        Set(ByVal value As String)
            mOrden = value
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

    Public Property Descripcion() As String
        Get
            Return mDescripcion
        End Get
        Set(ByVal value As String)
            mDescripcion = value
        End Set
    End Property

    Public Property Precio() As String
        Get
            Return mPrecio
        End Get
        Set(ByVal value As String)
            mPrecio = value
        End Set
    End Property


    Public Property NumeroParte() As String
        Get
            Return mNumeroParte
        End Get
        Set(ByVal value As String)
            mNumeroParte = value
        End Set
    End Property


    Public Sub New(ByVal pId As Integer)
        mId = pId

    End Sub

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Builds from a row with NroParte, Descripcion, Serie, Orden and PrecioVenta columns; a bad
    ''' row still yields an object after the message box.
    ''' </summary>
    Public Sub New(ByVal pDr As DataRow)
        MostrarRepuesto(pDr)
    End Sub

    Public Function VerRepuestoPorEquipoReparado() As DataSet
        ' Both parameters must match. An unset order or serial is sent as an empty string, which
        ' matches only rows storing empty text in that column.
        Adapter = New SqlDataAdapter("SELECT ID, NroParte, Descripcion, PrecioVenta, Serie, Orden FROM RepuestosUtilizados WHERE Orden = @Orden AND Serie = @Serie", Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@Orden", If(mOrden, ""))
        Adapter.SelectCommand.Parameters.AddWithValue("@Serie", If(mSerie, ""))
        ' Cleared before each fill so repeated calls don't accumulate rows in the returned
        ' DataSet, which is the same instance every time.
        DatasetRepuestos.Clear()
        Adapter.Fill(DatasetRepuestos, ABMRepuestos.StringTablaReptilizados)
        Return DatasetRepuestos
    End Function

    Public Overridable Sub MostrarRepuesto(ByVal pDr As DataRow)
        Try

            ' Columns are read in order and a failure is only shown, not thrown. Fields before the
            ' failing column hold the new row's values, and those after keep their old ones.
            ' PrecioVenta is converted to text, and the ids are not taken from the row.
            mNumeroParte = CType(pDr.Item("NroParte"), String)
            mDescripcion = CType(pDr.Item("Descripcion"), String)
            mSerie = CType(pDr.Item("Serie"), String)
            mOrden = CType(pDr.Item("Orden"), String)
            mPrecio = CType(pDr.Item("PrecioVenta"), String)


        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub


End Class
