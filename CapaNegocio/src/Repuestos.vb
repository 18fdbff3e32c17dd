' Manages spare parts across three tables: Repuestos holds the part, PrecioRepuesto holds its
' cost, sale price and date, and EquRep links parts to equipment. Guardar inserts or updates a
' price row and a part row, choosing by whether mId is 0, and also stores a default image for a
' new part. The delete methods remove link, price and part rows. mId's meaning shifts by method
' (price id in Guardar, part id in Eliminar, equipment id in VerRepuestoPorEquipo), while mId1
' carries the part id. The listing queries share DatasetRepuestos and add PR.Multi to
' ABMRepuestos.StringMostrarRepuestos by text replacement.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports CapaAccesoDatos
Imports CapaAccesoDatos.ProveedorDeDatos
Partial Public Class Repuestos

    Private mEquipos As String
    ''' <summary>
    ''' Integer behind the String Stock property, so setting non-numeric text there fails on
    ''' conversion.
    ''' </summary>
    Private mStock As Integer
    Private mDescripcion As String
    Private mCompra As String
    ''' <summary>
    ''' Prices are kept as text behind Double properties, so each get and set converts between the
    ''' two.
    ''' </summary>
    Private mPrecioCosto As String
    Private mPrecioVenta As String
    Private mNumeroParte As String
    Private mFecha As String
    Private mMulti As String
    Protected Shared ProximoId As Integer
    Public mId As Integer = 0
    ''' <summary>
    ''' Part id used by AsociarRepuesto, EliminarRepuesto and both Guardar branches.
    ''' </summary>
    Public mId1 As Integer
    Public DSRepuestos As New DataSet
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

    Public Property Equipo() As String
        Get
            Return mEquipos
        End Get
        Set(ByVal value As String)
            mEquipos = value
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

    Public Property Stock() As String
        Get
            Return mStock
        End Get
        Set(ByVal value As String)
            mStock = value
        End Set
    End Property

    Public Property Compra() As String
        Get
            Return mCompra
        End Get
        Set(ByVal value As String)
            mCompra = value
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

    Public Property PrecioCosto() As Double
        Get
            Return mPrecioCosto
        End Get
        Set(ByVal value As Double)
            mPrecioCosto = value
        End Set
    End Property
    Public Property PrecioVenta() As Double
        Get
            Return mPrecioVenta
        End Get
        Set(ByVal value As Double)
            mPrecioVenta = value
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

    Public Property Multi() As String
        Get
            Return mMulti
        End Get
        Set(ByVal value As String)
            mMulti = value
        End Set
    End Property


    ''' <summary>
    ''' Loads at once and throws ApplicationException if pId is not positive or no part matches.
    ''' </summary>
    Public Sub New(ByVal pId As Integer)
        mId = pId
        CargarRepuestos()
    End Sub

    Public Sub New()

    End Sub

    ''' <summary>
    ''' MostrarRepuesto sets mId to the row's IDRepuesto. Copying it into mId1 lets methods keyed on
    ''' either id act on the same part.
    ''' </summary>
    Public Sub New(ByVal pDr As DataRow)
        MostrarRepuesto(pDr)
        mId1 = mId
    End Sub

    Public Function ValidarRepuesto() As Boolean
        ' Returns the result of ComprobarRepuesto for the current part number, unchanged.
        If (CapaAccesoDatos.Integridad.ComprobarRepuesto(mNumeroParte)) Then
            Return True
        Else
            Return False
        End If
    End Function
    Function ModificarRepuesto() As Boolean

    End Function
    Function NuevoRepuesto() As Boolean

    End Function
    Function BuscarRepuesto() As Boolean

    End Function

    Public Overridable Sub CargarRepuestos()
        If (mId > 0) Then
            ' The appended text starts with AND and no space. StringMostrarRepuestos must
            ' therefore end in whitespace inside a WHERE clause and use the alias R.
            Dim ds As DataSet = Conexion.ExecuteDataset(ABMRepuestos.StringMostrarRepuestos & "AND R.IDRepuesto = " & mId)
            If Not IsNothing(ds) AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                MostrarRepuesto(ds.Tables(0).Rows(0))
                mId1 = mId
            Else
                Throw New ApplicationException("Fallo al cargar el Repuesto")
            End If
        Else
            Throw New ApplicationException("Se intentó cargar un Repuesto sin Id especificado")
        End If
    End Sub

    Public Overridable Sub MostrarRepuesto(ByVal pDr As DataRow)
        Try
            ' Reads IDRepuesto, NroParte, Descripcion, Stock, Compra, Costo and Venta; equipment,
            ' date and Multi are left untouched. Errors are only shown, so CargarRepuestos does
            ' not see a failed load.
            mId = CType(pDr.Item("IDRepuesto"), Integer)
            mNumeroParte = CType(pDr.Item("NroParte"), String)
            mDescripcion = CType(pDr.Item("Descripcion"), String)
            mStock = CType(pDr.Item("Stock"), Integer)
            mCompra = CType(pDr.Item("Compra"), String)
            mPrecioCosto = CType(pDr.Item("Costo"), String)
            mPrecioVenta = CType(pDr.Item("Venta"), String)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try


    End Sub

    Public Function VerRepuestoPorEquipo() As DataSet
        ' mId holds the equipment id here.
        Adapter = New SqlDataAdapter(Replace(ABMRepuestos.StringMostrarRepuestos, "PR.Costo ", "PR.Costo, PR.Multi ") & "AND R.IDRepuesto IN (SELECT IDRepuesto FROM EquRep WHERE IDEquipo = @IDEquipo)", Conexion.StrConnection)
        ' The Replace adds PR.Multi only if the base query contains "PR.Costo " with a trailing
        ' space; otherwise the query runs unchanged with no Multi column. The subquery keeps only
        ' parts linked to this equipment in EquRep.
        Adapter.SelectCommand.Parameters.AddWithValue("@IDEquipo", mId)
        DatasetRepuestos.Clear()
        Adapter.Fill(DatasetRepuestos, ABMRepuestos.StringTabla)
        Return DatasetRepuestos
    End Function

    Public Function TodosRepuestos() As DataSet
        Adapter = New SqlDataAdapter(Replace(ABMRepuestos.StringMostrarRepuestos, "PR.Costo ", "PR.Costo, PR.Multi "), Conexion.StrConnection)
        ' All three listing methods clear and refill this one DataSet, so each call replaces the
        ' previous result.
        DatasetRepuestos.Clear()
        Adapter.Fill(DatasetRepuestos, ABMRepuestos.StringTabla)
        Return DatasetRepuestos
    End Function

    Public Function MostrarNumeroParte() As DataSet
        Adapter = New SqlDataAdapter(Replace(ABMRepuestos.StringMostrarRepuestos, "PR.Costo ", "PR.Costo, PR.Multi ") & "AND R.NroParte LIKE @NroParte", Conexion.StrConnection)
        ' Wrapped in % for a contains match: ABC becomes %ABC%. An unset part number gives %% and
        ' matches every non-null NroParte, and any % or _ in the value acts as a wildcard.
        Adapter.SelectCommand.Parameters.AddWithValue("@NroParte", "%" & mNumeroParte & "%")
        DatasetRepuestos.Clear()
        Adapter.Fill(DatasetRepuestos, ABMRepuestos.StringTabla)
        Return DatasetRepuestos
    End Function

    Public Overridable Sub AsociarRepuesto()
        ' mId1 must already hold the part id, set by Guardar, a loading constructor or IDRepuesto.
        Dim strSQL As String = "INSERT INTO EquRep (IDRepuesto, IDEquipo) VALUES (" & mId1 & ", '" & EscaparSQL(mEquipos) & "')"

        Try
            Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar o modificar el Repuesto", ex)
        End Try
    End Sub
    Public Overridable Sub Guardar()
        Dim strSQL1 As String
        Dim strSQL As String
        Dim Nuevo As Boolean
        ' An mId of 0 marks a new part: both ids are drawn and both rows inserted. Otherwise the
        ' price row with IDPrecio mId and the part row with IDRepuesto mId1 are updated.
        If (mId = 0) Then
            mId = ObtenerProximoIdPrecio()
            mId1 = ObtenerProximoId()
            Nuevo = True
            strSQL = "INSERT INTO PrecioRepuesto (IDPrecio, IDRepuesto, IDEquipo, Costo, Venta, Fecha, Multi) VALUES (" & mId & ", " & mId1 & " , '" & EscaparSQL(mEquipos) & "' , '" & EscaparSQL(mPrecioCosto) & "','" & EscaparSQL(mPrecioVenta) & "','" & EscaparSQL(mFecha) & "','" & EscaparSQL(mMulti) & "')"
            ' New parts get IDEstado '1' and are tied to mEquipos in both tables.
            strSQL1 = "INSERT INTO Repuestos (IDRepuesto, NroParte, IDEstado, Descripcion, IDEquipo) VALUES (" & mId1 & ", '" & EscaparSQL(mNumeroParte) & "' , '1' , '" & EscaparSQL(mDescripcion) & "', '" & EscaparSQL(mEquipos) & "')"
        Else
            Nuevo = False
            strSQL1 = "UPDATE Repuestos SET NroParte = '" & EscaparSQL(mNumeroParte) & "', IDEstado =  '1', Descripcion =  '" & EscaparSQL(mDescripcion) & "' WHERE IDRepuesto = " & mId1
            strSQL = "UPDATE PrecioRepuesto SET IDRepuesto = '" & mId1 & "', Costo =  '" & EscaparSQL(mPrecioCosto) & "', Multi =  '" & EscaparSQL(mMulti) & "', Venta =  '" & EscaparSQL(mPrecioVenta) & "', Fecha =  '" & EscaparSQL(mFecha) & "' WHERE IDPrecio = " & mId

        End If

        Try
            ' In both branches the price statement runs before the part statement. Either failure
            ' is rethrown wrapped in ApplicationException.
            Conexion.ExecuteNonQuery(strSQL)
            Conexion.ExecuteNonQuery(strSQL1)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar o modificar el Repuesto", ex)
        End Try
        ' Only new parts get the image; updates leave BLOBData as it is.
        If Nuevo = True Then
            'GUARDAR FOTOS
            Dim strConn As New SqlConnection(CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
            Dim StrUpdate As New SqlCommand("UPDATE Repuestos SET BLOBData=@BLOBData WHERE IDRepuesto=" & mId1, strConn)
            Dim rutafile As String = "C:\FOTOS REPUESTOS_2011\default.jpg"
            Dim bdImages() As Byte

            Dim fsFile As New System.IO.FileStream(rutafile, FileMode.Open, FileAccess.Read)
            ' ReDim takes the upper bound, hence Length - 1: a 2048-byte file gives indices 0 to
            ' 2047.
            ReDim bdImages(fsFile.Length - 1)
            fsFile.Read(bdImages, 0, bdImages.Length)
            fsFile.Close()

            ' The bytes go as a VarBinary parameter sized to the byte count, not inside the SQL
            ' text.
            Dim param As New SqlParameter("@BLOBData", SqlDbType.VarBinary, bdImages.Length, ParameterDirection.Input, False, 0, 0, Nothing, DataRowVersion.Current, bdImages)
            StrUpdate.Parameters.Add(param)
            ' Uses its own SqlConnection, opened only around this one command.
            strConn.Open()

            StrUpdate.ExecuteNonQuery()
            strConn.Close()
        End If
    End Sub

    Public Overridable Sub Eliminar()
        If (mId > 0) Then
            Try
                ' Dependent price and link rows are removed before the part row. mId must be the
                ' part id here, as the loading constructors set it.
                Conexion.ExecuteNonQuery("DELETE FROM PrecioRepuesto WHERE IDRepuesto = " & mId)
                Conexion.ExecuteNonQuery("DELETE FROM EquRep WHERE IDRepuesto = " & mId)
                Conexion.ExecuteNonQuery("DELETE FROM Repuestos WHERE IDRepuesto = " & mId)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar el Repuesto", ex)
            End Try
        Else
            Throw New ApplicationException("Se intentó eliminar un Repuesto sin Id especificado")
        End If
    End Sub

    Public Overridable Sub EliminarRepuesto()
        If (mId1 > 0) Then
            Try
                ' Only unlinks the part from equipment; the part and its prices remain.
                Conexion.ExecuteNonQuery("DELETE FROM EquRep WHERE IDRepuesto = " & mId1)

            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar el Repuesto", ex)
            End Try
        Else
            Throw New ApplicationException("Se intentó eliminar un Repuesto sin Id especificado")
        End If
    End Sub

    ''' <summary>
    ''' Returns the shared ProximoId as it stands, reading the top Repuestos id only while that
    ''' counter is 0.
    ''' </summary>
    Private Shared Function ObtenerProximoId() As Integer
        If (ProximoId = 0) Then
            Dim obj As Object = CapaAccesoDatos.ABMRepuestos.ObtenerId("Repuestos")
            If obj Is DBNull.Value Then
                ProximoId = 0
            Else
                ProximoId = CType(obj, Integer)
            End If
        End If

        Return ProximoId
    End Function

    'Proximo Precio
    Private Shared Function ObtenerProximoIdPrecio() As Integer
        ' Reads the top PrecioRepuesto id only while the shared counter is 0, then adds one per
        ' call. A stored 9 yields 10, then 11; DBNull yields 1.
        If (ProximoId = 0) Then
            Dim obj As Object = CapaAccesoDatos.ABMRepuestos.ObtenerId("PrecioRepuesto")
            If obj Is DBNull.Value Then
                ProximoId = 0
            Else
                ProximoId = CType(obj, Integer)
            End If
        End If
        ProximoId += 1
        Return ProximoId
    End Function

    Private Shared Function EscaparSQL(ByVal valor As String) As String
        ' Doubles each single quote so the value stays one SQL literal.
        Return Replace(valor, "'", "''")
    End Function

End Class
