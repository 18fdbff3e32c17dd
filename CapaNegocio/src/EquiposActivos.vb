' Holds one row of the Reparaciones table in private fields and moves it between the database and
' callers. New(pId) loads a row by id through CargarReparaciones, New(DataRow) copies a row
' through MostrarEquipo, and New() starts with id 0. The three Mostrar methods copy differently
' shaped rows into the same fields. Guardar, GuardarReparacion, the two GuardarObservacion methods
' and Eliminar build SQL from those fields and run it through ProveedorDeDatos.Conexion. mId
' decides the write path: at 0 Guardar inserts with a fresh id from ObtenerProximoId, and any
' other value makes it update that row. The list and search functions fill the public dataset or
' dataset2 from the StringMostrarRepraciones or StringMostrarEgresos queries, adding a
' parameterised filter before the ORDER BY.
Partial Public Class EquiposActivos

    Private mSerie As String
    Private mTecnico As String
    ''' <summary>
    ''' Filled from the Modelo column, while mModelo takes ModeloCN; Guardar writes this field into
    ''' IDEquipo and mModelo into ModeloCN.
    ''' </summary>
    Private mEquipo As String
    Private mFalla As String
    Private mTarea As String
    ''' <summary>
    ''' Holds the Descripcion column after loading, but Guardar and GuardarReparacion write whatever
    ''' it holds into IDEstado.
    ''' </summary>
    Private mEstadoReparacion As String
    Private mObservaciones As String
    ''' <summary>
    ''' MostrarEquipo puts FechaReparacion here and MostrarEquipoHistorico puts FechaEgreso;
    ''' GuardarReparacion writes it to FechaReparacion.
    ''' </summary>
    Private mEgreso As String
    Private mVisto As String
    ''' <summary>
    ''' The only money field held as a Double. ManoObra, Repuestos, Pesos and Dolares are kept as
    ''' text and default to "0,00" when their column is null.
    ''' </summary>
    Private mCotizacion As Double
    Private mIngreso As String
    Private mModelo As String
    Private mSector As String
    Private mNumeroOrden As Integer
    ''' <summary>
    ''' The Deposito and Historico loaders fill it from FechaReparacion, and CargarReparaciones
    ''' copies mEgreso into it. Guardar writes it to FechaReparacion, and
    ''' BuscarNumeroSeriexCodigoInforme filters by it.
    ''' </summary>
    Private mFechaInforme As String
    Private mPesos As String
    Private mDolares As String
    Private mEmpresa As String
    Private mManoObra As String
    Private mRepuestos As String
    ''' <summary>
    ''' Only CargarReparaciones reads it from the database, and GuardarReparacion writes it back. On
    ''' an object not loaded by id it stays 0 unless IDUsuario is set.
    ''' </summary>
    Private mIDUsuario As Integer
    ''' <summary>
    ''' Set only by BuscarSeriexIngreso.
    ''' </summary>
    Private mEncontroSerie As Boolean = False
    ''' <summary>
    ''' A public field rather than a property; BuscarCliente filters by it, and nothing in this
    ''' class assigns it.
    ''' </summary>
    Public mIDCliente As Integer

    Public Property IDUsuario() As Integer
        Get
            Return mIDUsuario
        End Get
        Set(ByVal value As Integer)
            mIDUsuario = value
        End Set
    End Property

    ''' <summary>
    ''' Shared by every instance. ObtenerProximoId overwrites it on each call, so it holds the last
    ''' id handed out in this process.
    ''' </summary>
    Protected Shared ProximoId As Integer
    ''' <summary>
    ''' 0 marks a repair not yet stored: Guardar inserts when it is 0, and Eliminar and
    ''' CargarReparaciones refuse any value not above 0.
    ''' </summary>
    Private mId As Integer = 0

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

    Public Property ManoObra() As String
        Get
            Return mManoObra
        End Get
        Set(ByVal value As String)
            mManoObra = value
        End Set
    End Property

    Public Property Repuestos() As String
        Get
            Return mRepuestos
        End Get
        Set(ByVal value As String)
            mRepuestos = value
        End Set
    End Property

    Public Property Sector() As String
        Get
            Return mSector
        End Get
        Set(ByVal value As String)
            mSector = value
        End Set
    End Property

    Public Property FechaIngreso() As String
        Get
            Return mIngreso
        End Get
        Set(ByVal value As String)
            mIngreso = value
        End Set
    End Property

    Public Property FechaEgreso() As String
        Get
            Return mEgreso
        End Get
        Set(ByVal value As String)
            mEgreso = value
        End Set
    End Property

    Public Property FechaInforme() As String
        Get
            Return mFechaInforme
        End Get
        Set(ByVal value As String)
            mFechaInforme = value
        End Set
    End Property

    Public Property Estado() As String
        Get
            Return mEstadoReparacion
        End Get
        Set(ByVal value As String)
            mEstadoReparacion = value
        End Set
    End Property

    Public Property Tecnico() As String
        Get
            Return mTecnico
        End Get
        Set(ByVal value As String)
            mTecnico = value
        End Set
    End Property

    Public Property Modelo() As String
        Get
            Return mModelo
        End Get
        Set(ByVal value As String)
            mModelo = value
        End Set
    End Property

    Public Property Falla() As String
        Get
            Return mFalla
        End Get
        Set(ByVal value As String)
            mFalla = value
        End Set
    End Property

    Public Property Tarea() As String
        Get
            Return mTarea
        End Get
        Set(ByVal value As String)
            mTarea = value
        End Set
    End Property

    Public Property Pesos() As String
        Get
            Return mPesos
        End Get
        Set(ByVal value As String)
            mPesos = value
        End Set
    End Property

    Public Property Dolares() As String
        Get
            Return mDolares
        End Get
        Set(ByVal value As String)
            mDolares = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes mCotizacion. Guardar and GuardarReparacion write it as text in the current culture's
    ''' number format.
    ''' </summary>
    Public Property Dolar() As Double
        Get
            Return mCotizacion
        End Get
        Set(ByVal value As Double)
            mCotizacion = value
        End Set
    End Property

    Public Property Numero() As Integer
        Get
            Return mNumeroOrden
        End Get
        Set(ByVal value As Integer)
            mNumeroOrden = value
        End Set
    End Property

    Public Property Observaciones() As String
        Get
            Return mObservaciones
        End Get
        Set(ByVal value As String)
            mObservaciones = value
        End Set
    End Property

    Public Property Visto() As String
        Get
            Return mVisto
        End Get
        Set(ByVal value As String)
            mVisto = value
        End Set
    End Property

    Public Property EncontroSerie() As Boolean
        Get
            Return mEncontroSerie
        End Get
        Set(ByVal value As Boolean)
            mEncontroSerie = value
        End Set
    End Property

    Public Property Equipo() As String
        Get
            Return mEquipo
        End Get
        Set(ByVal value As String)
            mEquipo = value
        End Set
    End Property

    Public Property Empresa() As String
        Get
            Return mEmpresa
        End Get
        Set(ByVal value As String)
            mEmpresa = value
        End Set
    End Property

    ''' <summary>
    ''' The stored repair is loaded at once; an id not above 0, or an id with no row, makes
    ''' CargarReparaciones throw from the constructor.
    ''' </summary>
    Public Sub New(ByVal pId As Integer)
        mId = pId
        CargarReparaciones()
    End Sub

    ''' <summary>
    ''' mId stays 0, so the first Guardar inserts.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' MostrarEquipo needs every column it reads, including RazonSocial, Visto, TotalPesos and
    ''' TotalDolares.
    ''' </summary>
    Public Sub New(ByVal pDr As DataRow)
        MostrarEquipo(pDr)
    End Sub

    ''' <summary>
    ''' Sets mEncontroSerie to whether any repair with this serie has a state other than 'S'. Only
    ''' the row count is used.
    ''' </summary>
    Public Overridable Sub BuscarSeriexIngreso()
        Dim ds As DataSet

        ' Nothing compares equal to "" in this test, so both an unset and an empty serie throw
        ' instead of querying.
        If mSerie <> "" Then
            ' The serie is used as a LIKE pattern, so % or _ inside it act as wildcards. The GROUP
            ' BY over every selected column folds identical rows together.
            ds = CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteDataset("SELECT RE.IDReparacion, OS.Numero, RE.Serie, E.Descripcion, EQ.Modelo, RE.Falla, RE.Tarea, OS.FechaIngreso, RE.Observaciones, RE.FechaReparacion, RE.ModeloCN, RE.Sector, RE.Dolar, RE.ManoObra, RE.Repuestos " & _
                        "FROM Reparaciones as RE, OrdenServicio as OS, Estados as E, Equipos as EQ " & _
                        "WHERE RE.IDOrden=OS.IDOrden AND RE.IDEstado=E.IDEstado AND RE.IDEquipo=EQ.IDEquipo AND E.Estado <>'S' AND  RE.Serie LIKE '" & Replace(mSerie, "'", "''") & "' GROUP BY RE.IDReparacion, OS.Numero, RE.Serie, E.Descripcion, EQ.Modelo, RE.Falla, RE.Tarea, OS.FechaIngreso, RE.Observaciones, RE.FechaReparacion, RE.ModeloCN, RE.Sector, RE.Dolar, RE.ManoObra, RE.Repuestos")

            If ds.Tables(0).Rows.Count = 0 Then
                Me.mEncontroSerie = False
            Else
                Me.mEncontroSerie = True
            End If
        Else
            Throw New ApplicationException("Se intentó mostar una Reparacion sin Id especificado")
        End If
    End Sub

    Public Function ModificarReparacion(ByVal mserie As Object) As DataTable
        Try
            Return mserie
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Function BorrarReparacion(ByVal mserie As Object) As DataTable
        Try
            Return mserie
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Public Overridable Sub CargarReparaciones()
        ' mId must be set first, either by New(pId) or by the Id property.
        If mId > 0 Then
            ' The list SQL for one repair, whatever its state, plus its technician's id, which
            ' GuardarReparacion writes back.
            Dim ds As DataSet = CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteDataset(Replace(Replace(CapaAccesoDatos.ABMReparaciones.StringMostrarRepraciones, "E.Estado<>'S' AND E.Estado<>'U'", "RE.IDReparacion = " & mId), "U.Nombre,", "U.Nombre, RE.IDUsuario,"))
            ' Both Replace calls above need that exact text in StringMostrarRepraciones. Without
            ' the filter text the query is not narrowed to this id, and without "U.Nombre," the
            ' IDUsuario read below throws.
            If Not IsNothing(ds) AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                MostrarEquipo(ds.Tables(0).Rows(0))
                ' MostrarEquipo leaves FechaReparacion in mEgreso. Copying it here lets a later
                ' Guardar, which writes FechaInforme, keep the stored date.
                mFechaInforme = mEgreso
                ' A DBNull IDUsuario cannot convert to Integer, so it throws here.
                mIDUsuario = ds.Tables(0).Rows(0)("IDUsuario")
            Else
                Throw New ApplicationException("Fallo al cargar la Reparacion")
            End If
        Else
            Throw New ApplicationException("Se intentó cargar una Reparacion sin Id especificado")
        End If
    End Sub

    ''' <summary>
    ''' Columns read without a DBNull check (Numero, Serie, Descripcion, Modelo, FechaIngreso,
    ''' Falla, Observaciones) must not be null. A null or missing column throws, the error is shown
    ''' in a message box and passed on to the caller, and fields after that point keep their earlier values.
    ''' </summary>
    Public Overridable Sub MostrarEquipo(pdr As DataRow)
        Try
            mId = pdr("IDReparacion")
            mNumeroOrden = pdr("Numero")
            mSerie = pdr("Serie")
            If pdr("Sector") Is DBNull.Value Then
                mSector = ""
            Else
                mSector = pdr("Sector")
            End If
            mEstadoReparacion = pdr("Descripcion")
            mEquipo = pdr("Modelo")
            mIngreso = pdr("FechaIngreso")
            mFalla = pdr("Falla")
            If pdr("Tarea") Is DBNull.Value Then
                mTarea = ""
            Else
                mTarea = pdr("Tarea")
            End If
            mObservaciones = pdr("Observaciones")
            If pdr("Visto") Is DBNull.Value Then
                mVisto = ""
            Else
                mVisto = pdr("Visto")
            End If
            If pdr("FechaReparacion") Is DBNull.Value Then
                mEgreso = ""
            Else
                mEgreso = pdr("FechaReparacion")
            End If
            If pdr("ModeloCN") Is DBNull.Value Then
                mModelo = ""
            Else
                mModelo = pdr("ModeloCN")
            End If
            If pdr("RazonSocial") Is DBNull.Value Then
                mEmpresa = ""
            Else
                mEmpresa = pdr("RazonSocial")
            End If
            If pdr("Dolar") Is DBNull.Value Then
                ' The text is converted into the Double field, which gives 0.
                mCotizacion = "0,00"
            Else
                mCotizacion = pdr("Dolar")
            End If
            If pdr("ManoObra") Is DBNull.Value Then
                ' The remaining money fields stay text, so a null becomes the literal "0,00" with
                ' a comma decimal.
                mManoObra = "0,00"
            Else
                mManoObra = pdr("ManoObra")
            End If
            If pdr("Repuestos") Is DBNull.Value Then
                mRepuestos = "0,00"
            Else
                mRepuestos = pdr("Repuestos")
            End If
            If pdr("TotalPesos") Is DBNull.Value Then
                mPesos = "0,00"
            Else
                mPesos = pdr("TotalPesos")
            End If
            If pdr("TotalDolares") Is DBNull.Value Then
                mDolares = "0,00"
            Else
                mDolares = pdr("TotalDolares")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Throw with no operand rethrows the same exception and keeps its stack trace.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Does the same copy as MostrarEquipo for deposit rows, except that FechaReparacion goes into
    ''' mFechaInforme instead of mEgreso. RazonSocial, TotalPesos and TotalDolares are not read, so
    ''' Empresa, Pesos and Dolares keep their earlier values.
    ''' </summary>
    Public Overridable Sub MostrarEquipoDeposito(pdr As DataRow)
        Try
            mId = pdr("IDReparacion")
            mNumeroOrden = pdr("Numero")
            mSerie = pdr("Serie")
            If pdr("Sector") Is DBNull.Value Then
                mSector = ""
            Else
                mSector = pdr("Sector")
            End If
            mEstadoReparacion = pdr("Descripcion")
            mEquipo = pdr("Modelo")
            mIngreso = pdr("FechaIngreso")
            mFalla = pdr("Falla")
            If pdr("Tarea") Is DBNull.Value Then
                mTarea = ""
            Else
                mTarea = pdr("Tarea")
            End If
            mObservaciones = pdr("Observaciones")
            If pdr("Visto") Is DBNull.Value Then
                mVisto = ""
            Else
                mVisto = pdr("Visto")
            End If
            If pdr("FechaReparacion") Is DBNull.Value Then
                mFechaInforme = ""
            Else
                mFechaInforme = pdr("FechaReparacion")
            End If
            If pdr("ModeloCN") Is DBNull.Value Then
                mModelo = ""
            Else
                mModelo = pdr("ModeloCN")
            End If

            If pdr("Dolar") Is DBNull.Value Then
                mCotizacion = "0,00"
            Else
                mCotizacion = pdr("Dolar")
            End If
            If pdr("ManoObra") Is DBNull.Value Then
                mManoObra = "0,00"
            Else
                mManoObra = pdr("ManoObra")
            End If
            If pdr("Repuestos") Is DBNull.Value Then
                mRepuestos = "0,00"
            Else
                mRepuestos = pdr("Repuestos")
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Throw

        End Try
    End Sub

    ''' <summary>
    ''' For history rows, FechaReparacion goes into mFechaInforme, FechaEgreso into mEgreso and
    ''' Nombre into mTecnico; this is the only loader that sets mTecnico. Visto, TotalPesos and
    ''' TotalDolares are not read, so those fields keep their earlier values.
    ''' </summary>
    Public Overridable Sub MostrarEquipoHistorico(pdr As DataRow)
        Try
            mId = pdr("IDReparacion")
            mNumeroOrden = pdr("Numero")
            mSerie = pdr("Serie")
            If pdr("Sector") Is DBNull.Value Then
                mSector = ""
            Else
                mSector = pdr("Sector")
            End If
            mEstadoReparacion = pdr("Descripcion")
            mEquipo = pdr("Modelo")
            mIngreso = pdr("FechaIngreso")
            mFalla = pdr("Falla")
            If pdr("Tarea") Is DBNull.Value Then
                mTarea = ""
            Else
                mTarea = pdr("Tarea")
            End If
            mObservaciones = pdr("Observaciones")

            If pdr("FechaReparacion") Is DBNull.Value Then
                mFechaInforme = ""
            Else
                mFechaInforme = pdr("FechaReparacion")
            End If
            If pdr("ModeloCN") Is DBNull.Value Then
                mModelo = ""
            Else
                mModelo = pdr("ModeloCN")
            End If
            If pdr("RazonSocial") Is DBNull.Value Then
                mEmpresa = ""
            Else
                mEmpresa = pdr("RazonSocial")
            End If
            If pdr("Dolar") Is DBNull.Value Then
                mCotizacion = "0,00"
            Else
                mCotizacion = pdr("Dolar")
            End If
            If pdr("ManoObra") Is DBNull.Value Then
                mManoObra = "0,00"
            Else
                mManoObra = pdr("ManoObra")
            End If
            If pdr("Repuestos") Is DBNull.Value Then
                mRepuestos = "0,00"
            Else
                mRepuestos = pdr("Repuestos")
            End If
            If pdr("FechaEgreso") Is DBNull.Value Then
                mEgreso = ""
            Else
                mEgreso = pdr("FechaEgreso")
            End If
            If pdr("Nombre") Is DBNull.Value Then
                mTecnico = ""
            Else
                mTecnico = pdr("Nombre")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Throw

        End Try
    End Sub


    Public Overridable Sub Guardar()
        Dim strSQL As String
        ' Taken before mId changes, because the catch must know whether this call assigned the id.
        Dim esNuevo As Boolean = (mId = 0)

        If mId = 0 Then
            ' The id is taken before the SQL is built so the new row carries it. If the insert
            ' then fails, mId returns to 0, so a second call inserts again.
            mId = ObtenerProximoId()
            ' The insert writes IDUsuario as the fixed '1' and leaves out ManoObra, Repuestos,
            ' TotalPesos and TotalDolares. Every value, ids included, is quoted as text.
            strSQL = "INSERT INTO Reparaciones(IDReparacion, IDOrden, Serie, IDEstado, IDEquipo, IDUsuario, Falla, Observaciones, ModeloCN, Sector, Tarea, FechaReparacion, Dolar) " & _
              "VALUES (" & "'" & mId & "','" & mNumeroOrden & "', " & "'" & Replace(mSerie, "'", "''") & "' , " & "'" & Replace(Estado, "'", "''") & "' , " & "'" & Replace(mEquipo, "'", "''") & "' , '1' , " & "'" & Replace(Falla, "'", "''") & "', " & "'" & Replace(Observaciones, "'", "''") & "', " & "'" & Replace(Modelo, "'", "''") & "','" & Replace(Sector, "'", "''") & "','" & Replace(Tarea, "'", "''") & "', " & "'" & Replace(FechaInforme, "'", "''") & "', " & "'" & Dolar & "')"
        Else
            ' The update also writes the money text fields and filters only by mId, so any nonzero
            ' id takes this path. Dolar is turned into text by the current culture, so 1234.5 is
            ' written as '1234,5' under a comma-decimal culture.
            strSQL = "UPDATE Reparaciones SET Serie = " & "'" & Replace(mSerie, "'", "''") & "', " & "IDOrden =  " & "'" & mNumeroOrden & "', " & "IDEstado =  " & "'" & Replace(Estado, "'", "''") & "', " & "IDEquipo =  " & "'" & Replace(mEquipo, "'", "''") & "', " & "Falla =  " & "'" & Replace(Falla, "'", "''") & "', " & "Observaciones =  " & "'" & Replace(Observaciones, "'", "''") & "', " & "ModeloCN =  " & "'" & Replace(Modelo, "'", "''") & "', " & "Sector =  " & "'" & Replace(Sector, "'", "''") & "', " & "Dolar =  " & "'" & Dolar & "', " & "ManoObra =  " & "'" & Replace(ManoObra, "'", "''") & "', " & "TotalPesos =  " & "'" & Replace(Pesos, "'", "''") & "', " & "TotalDolares =  " & "'" & Replace(Dolares, "'", "''") & "', " & "Repuestos =  " & "'" & Replace(Repuestos, "'", "''") & "', " & "Tarea =  " & "'" & Replace(Tarea, "'", "''") & "', " & "FechaReparacion =  " & "'" & Replace(FechaInforme, "'", "''") & "' " & "WHERE IDReparacion = " & mId
        End If

        Try
            CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception
            If esNuevo Then mId = 0
            Throw New ApplicationException("Fallo al insertar o modificar una Reparacion", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Guardar, this takes the date from mEgreso and writes mIDUsuario, both filled by
    ''' CargarReparaciones. It does not check mId, so at 0 the WHERE matches only IDReparacion 0.
    ''' </summary>
    Public Overridable Sub GuardarReparacion()
        Dim strSQL As String

        strSQL = "UPDATE Reparaciones SET FechaReparacion = '" & Replace(mEgreso, "'", "''") & "', " & "ManoObra =  " & "'" & Replace(ManoObra, "'", "''") & "', " & "Repuestos =  " & "'" & Replace(mRepuestos, "'", "''") & "', " & "Dolar =  " & "'" & mCotizacion & "', " & "TotalDolares =  " & "'" & Replace(mDolares, "'", "''") & "', " & "Tarea =  " & "'" & Replace(mTarea, "'", "''") & "', " & "IDUsuario =  " & "'" & mIDUsuario & "', " & "IDEstado =  " & "'" & Replace(mEstadoReparacion, "'", "''") & "', " & "TotalPesos =  " & "'" & Replace(mPesos, "'", "''") & "' " & "WHERE IDReparacion = " & mId


        Try
            CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al insertar o modificar una Reparacion", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Also sets IDEstado to the fixed value 11; GuardarObservacion2 writes Visto alone and leaves
    ''' the state as it is.
    ''' </summary>
    Public Overridable Sub GuardarObservacion()
        Dim strSQL As String

        strSQL = "UPDATE Reparaciones SET Visto = '" & Replace(mVisto, "'", "''") & "', IDEstado =  '11' WHERE IDReparacion = " & mId

        Try
            CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al ingresar la Observacion", ex)
        End Try
    End Sub

    Public Overridable Sub GuardarObservacion2()
        Dim strSQL As String

        strSQL = "UPDATE Reparaciones SET  Visto =  " & "'" & Replace(mVisto, "'", "''") & "' WHERE IDReparacion = " & mId

        Try
            CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery(strSQL)
        Catch ex As Exception
            Throw New ApplicationException("Fallo al ingresar la Observacion2", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only ids above 0 reach the DELETE. mId is kept afterwards, so a later Guardar runs an UPDATE
    ''' against the removed id instead of inserting.
    ''' </summary>
    Public Overridable Sub Eliminar()
        If mId > 0 Then

            Try
                CapaAccesoDatos.ProveedorDeDatos.Conexion.ExecuteNonQuery( _
                "DELETE FROM Reparaciones " & _
                "WHERE IDReparacion = " & mId)
            Catch ex As Exception
                Throw New ApplicationException("Fallo al borrar la Reparacion", ex)
            End Try

        Else
            Throw New ApplicationException("Se intentó eliminar una Reparacion sin Id especificado")
        End If
    End Sub

    ''' <summary>
    ''' The database is read on every call, as Ordenes does, so repairs stored by other clients
    ''' are counted. If ObtenerId returns 41, this returns 42. A DBNull result, such as from an
    ''' empty table, makes the id 1.
    ''' </summary>
    Public Shared Function ObtenerProximoId() As Integer
        Dim response As Object
        response = CapaAccesoDatos.ABMReparaciones.ObtenerId("Reparaciones")

        If response Is DBNull.Value Then
            ProximoId = 0
        Else
            ProximoId = response
        End If
        ProximoId = ProximoId + 1
        Return ProximoId
    End Function

    ''' <summary>
    ''' Shared by MostrarEquipos and every Buscar function except BuscarSeriexIngreso. Each clears
    ''' and refills this one object, so a DataSet returned by an earlier call is emptied by the
    ''' next.
    ''' </summary>
    Public dataset As New DataSet
    ''' <summary>
    ''' Only MostrarEquiposDeposito fills it, so its rows survive the other searches.
    ''' </summary>
    Public dataset2 As New DataSet
    ''' <summary>
    ''' Replaced on every list or search call, so it keeps the last query and its parameters.
    ''' </summary>
    Public Adapter As SqlClient.SqlDataAdapter

    Public Function MostrarEquipos() As DataSet
        Adapter = New SqlClient.SqlDataAdapter(CapaAccesoDatos.ABMReparaciones.StringMostrarRepraciones, CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
        ' Clear removes the rows but keeps the tables, so Fill loads into the existing StringTabla
        ' table rather than adding a second one.
        dataset.Clear()
        Adapter.Fill(dataset, CapaAccesoDatos.ABMReparaciones.StringTabla)
        Return dataset
    End Function

    Public Function BuscarNumeroOrden() As DataSet
        ' The filter is spliced in before " ORDER BY", so the base query must already have a WHERE
        ' and contain that text. Replace changes every occurrence. If Numero is stored as text,
        ' '0015' casts to 15 and matches mNumeroOrden 15.
        Adapter = New SqlClient.SqlDataAdapter(Replace(CapaAccesoDatos.ABMReparaciones.StringMostrarRepraciones, " ORDER BY", " AND CAST(OS.Numero AS integer) = @Numero ORDER BY"), CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@Numero", mNumeroOrden)
        dataset.Clear()
        Adapter.Fill(dataset, CapaAccesoDatos.ABMReparaciones.StringTabla)
        Return dataset
    End Function

    Public Function BuscarNumeroSerie() As DataSet
        ' An exact match, unlike the LIKE in BuscarSeriexIngreso. An unset serie is sent as "", so
        ' the parameter always has a value and only empty series match.
        Adapter = New SqlClient.SqlDataAdapter(Replace(CapaAccesoDatos.ABMReparaciones.StringMostrarRepraciones, " ORDER BY", " AND RE.Serie = @Serie ORDER BY"), CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@Serie", If(mSerie, ""))
        dataset.Clear()
        Adapter.Fill(dataset, CapaAccesoDatos.ABMReparaciones.StringTabla)
        Return dataset
    End Function

    Public Function BuscarCliente() As DataSet
        Adapter = New SqlClient.SqlDataAdapter(Replace(CapaAccesoDatos.ABMReparaciones.StringMostrarRepraciones, " ORDER BY", " AND OS.IDCliente = @IDCliente ORDER BY"), CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
        ' At 0, the default, only OS.IDCliente 0 matches.
        Adapter.SelectCommand.Parameters.AddWithValue("@IDCliente", mIDCliente)
        dataset.Clear()
        Adapter.Fill(dataset, CapaAccesoDatos.ABMReparaciones.StringTabla)
        Return dataset
    End Function

    Public Function MostrarEquiposDeposito() As DataSet
        ' Fills dataset2, which is separate from the dataset the other searches reuse.
        Adapter = New SqlClient.SqlDataAdapter(CapaAccesoDatos.ABMReparaciones.StringMostrarEgresos, CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
        dataset2.Clear()
        Adapter.Fill(dataset2, CapaAccesoDatos.ABMReparaciones.StringTabla)
        Return dataset2
    End Function

    Public Function BuscarNumeroSeriexCodigoInforme() As DataSet
        ' Uses the deposit query but fills dataset, not dataset2, so it empties what
        ' MostrarEquipos or the Buscar functions returned. Both the order number and
        ' FechaReparacion must match; an unset mFechaInforme is sent as "".
        Adapter = New SqlClient.SqlDataAdapter(Replace(CapaAccesoDatos.ABMReparaciones.StringMostrarEgresos, " ORDER BY", " AND CAST(OS.Numero AS integer) = @Numero AND RE.FechaReparacion = @FechaReparacion ORDER BY"), CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
        Adapter.SelectCommand.Parameters.AddWithValue("@Numero", mNumeroOrden)
        Adapter.SelectCommand.Parameters.AddWithValue("@FechaReparacion", If(mFechaInforme, ""))
        dataset.Clear()
        Adapter.Fill(dataset, CapaAccesoDatos.ABMReparaciones.StringTabla)
        Return dataset
    End Function


End Class
