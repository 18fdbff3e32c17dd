Option Strict On
Option Explicit On


Public Class ReparacionesSyncAdapter
    Inherits Microsoft.Synchronization.Data.Server.SyncAdapter
    
    Public Sub New()
        MyBase.New
        Me.InitializeCommands
        Me.InitializeAdapterProperties
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeCommands()
        Me.InsertCommand = New System.Data.SqlClient.SqlCommand()
        Me.InsertCommand.CommandText = "INSERT INTO dbo.Reparaciones ([IDReparacion], [IDOrden], [Serie], [IDEstado], [I"& _ 
            "DEquipo], [IDUsuario], [DVH], [Falla], [Tarea], [Observaciones], [FechaReparacio"& _ 
            "n], [Modelo], [LastEditDate], [CreationDate]) VALUES (@IDReparacion, @IDOrden, @S"& _ 
            "erie, @IDEstado, @IDEquipo, @IDUsuario, @DVH, @Falla, @Tarea, @Observaciones, @Fe"& _ 
            "chaReparacion, @Modelo, @LastEditDate, @CreationDate) SET @sync_row_count = @@row"& _ 
            "count"
        Me.InsertCommand.CommandType = System.Data.CommandType.Text
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDReparacion", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDOrden", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Serie", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDEstado", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDEquipo", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDUsuario", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DVH", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Falla", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Tarea", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Observaciones", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FechaReparacion", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Modelo", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Dim param1 As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param1.Direction = System.Data.ParameterDirection.Output
        Me.InsertCommand.Parameters.Add(param1)
        Me.DeleteCommand = New System.Data.SqlClient.SqlCommand()
        Me.DeleteCommand.CommandText = "DELETE FROM dbo.Reparaciones WHERE ([IDReparacion] = @IDReparacion) AND (@sync_fo"& _ 
            "rce_write = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_co"& _ 
            "unt = @@rowcount"
        Me.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDReparacion", System.Data.SqlDbType.Int))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        param1 = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param1.Direction = System.Data.ParameterDirection.Output
        Me.DeleteCommand.Parameters.Add(param1)
        Me.UpdateCommand = New System.Data.SqlClient.SqlCommand()
        Me.UpdateCommand.CommandText = "UPDATE dbo.Reparaciones SET [IDOrden] = @IDOrden, [Serie] = @Serie, [IDEstado] = "& _ 
            "@IDEstado, [IDEquipo] = @IDEquipo, [IDUsuario] = @IDUsuario, [DVH] = @DVH, [Fall"& _ 
            "a] = @Falla, [Tarea] = @Tarea, [Observaciones] = @Observaciones, [FechaReparacion"& _ 
            "] = @FechaReparacion, [Modelo] = @Modelo, [LastEditDate] = @LastEditDate, [Creati"& _ 
            "onDate] = @CreationDate WHERE ([IDReparacion] = @IDReparacion) AND (@sync_force_w"& _ 
            "rite = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count ="& _ 
            " @@rowcount"
        Me.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDOrden", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Serie", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDEstado", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDEquipo", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDUsuario", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DVH", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Falla", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Tarea", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Observaciones", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FechaReparacion", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Modelo", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDReparacion", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Dim param2 As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param2.Direction = System.Data.ParameterDirection.Output
        Me.UpdateCommand.Parameters.Add(param2)
        Me.SelectConflictDeletedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictDeletedRowsCommand.CommandText = "SELECT [IDReparacion], [DeletionDate] FROM dbo.Reparaciones_Tombstone WHERE ([IDR"& _ 
            "eparacion] = @IDReparacion)"
        Me.SelectConflictDeletedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictDeletedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDReparacion", System.Data.SqlDbType.Int))
        Me.SelectConflictUpdatedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictUpdatedRowsCommand.CommandText = "SELECT [IDReparacion], [IDOrden], [Serie], [IDEstado], [IDEquipo], [IDUsuario], [D"& _ 
            "VH], [Falla], [Tarea], [Observaciones], [FechaReparacion], [Modelo], [LastEditDat"& _ 
            "e], [CreationDate] FROM dbo.Reparaciones WHERE ([IDReparacion] = @IDReparacion)"
        Me.SelectConflictUpdatedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictUpdatedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDReparacion", System.Data.SqlDbType.Int))
        Me.SelectIncrementalInsertsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalInsertsCommand.CommandText = "SELECT [IDReparacion], [IDOrden], [Serie], [IDEstado], [IDEquipo], [IDUsuario], ["& _ 
            "DVH], [Falla], [Tarea], [Observaciones], [FechaReparacion], [Modelo], [LastEditDa"& _ 
            "te], [CreationDate] FROM dbo.Reparaciones WHERE ([CreationDate] > @sync_last_rece"& _ 
            "ived_anchor AND [CreationDate] <= @sync_new_received_anchor)"
        Me.SelectIncrementalInsertsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalDeletesCommand.CommandText = "SELECT [IDReparacion], [DeletionDate] FROM dbo.Reparaciones_Tombstone WHERE (@syn"& _ 
            "c_initialized = 1 AND [DeletionDate] > @sync_last_received_anchor AND [DeletionDa"& _ 
            "te] <= @sync_new_received_anchor)"
        Me.SelectIncrementalDeletesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_initialized", System.Data.SqlDbType.Bit))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalUpdatesCommand.CommandText = "SELECT [IDReparacion], [IDOrden], [Serie], [IDEstado], [IDEquipo], [IDUsuario], [D"& _ 
            "VH], [Falla], [Tarea], [Observaciones], [FechaReparacion], [Modelo], [LastEditDat"& _ 
            "e], [CreationDate] FROM dbo.Reparaciones WHERE ([LastEditDate] > @sync_last_recei"& _ 
            "ved_anchor AND [LastEditDate] <= @sync_new_received_anchor AND [CreationDate] <= "& _ 
            "@sync_last_received_anchor)"
        Me.SelectIncrementalUpdatesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeAdapterProperties()
        Me.TableName = "Reparaciones"
    End Sub
End Class

Public Class OrdenServicioSyncAdapter
    Inherits Microsoft.Synchronization.Data.Server.SyncAdapter
    
    Public Sub New()
        MyBase.New
        Me.InitializeCommands
        Me.InitializeAdapterProperties
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeCommands()
        Me.InsertCommand = New System.Data.SqlClient.SqlCommand()
        Me.InsertCommand.CommandText = "INSERT INTO dbo.OrdenServicio ([IDCliente], [FechaIngreso], [Numero], [IDOrden], "& _ 
            "[LastEditDate], [CreationDate]) VALUES (@IDCliente, @FechaIngreso, @Numero, @IDO"& _ 
            "rden, @LastEditDate, @CreationDate) SET @sync_row_count = @@rowcount"
        Me.InsertCommand.CommandType = System.Data.CommandType.Text
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDCliente", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FechaIngreso", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Numero", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDOrden", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Dim param1 As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param1.Direction = System.Data.ParameterDirection.Output
        Me.InsertCommand.Parameters.Add(param1)
        Me.DeleteCommand = New System.Data.SqlClient.SqlCommand()
        Me.DeleteCommand.CommandText = "DELETE FROM dbo.OrdenServicio WHERE ([IDOrden] = @IDOrden) AND (@sync_force_write"& _ 
            " = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count = @@"& _ 
            "rowcount"
        Me.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDOrden", System.Data.SqlDbType.Int))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        param1 = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param1.Direction = System.Data.ParameterDirection.Output
        Me.DeleteCommand.Parameters.Add(param1)
        Me.UpdateCommand = New System.Data.SqlClient.SqlCommand()
        Me.UpdateCommand.CommandText = "UPDATE dbo.OrdenServicio SET [IDCliente] = @IDCliente, [FechaIngreso] = @FechaIng"& _ 
            "reso, [Numero] = @Numero, [LastEditDate] = @LastEditDate, [CreationDate] = @Creat"& _ 
            "ionDate WHERE ([IDOrden] = @IDOrden) AND (@sync_force_write = 1 OR ([LastEditDate"& _ 
            "] <= @sync_last_received_anchor)) SET @sync_row_count = @@rowcount"
        Me.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDCliente", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FechaIngreso", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Numero", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDOrden", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Dim param2 As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        param2.Direction = System.Data.ParameterDirection.Output
        Me.UpdateCommand.Parameters.Add(param2)
        Me.SelectConflictDeletedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictDeletedRowsCommand.CommandText = "SELECT [IDOrden], [DeletionDate] FROM dbo.OrdenServicio_Tombstone WHERE ([IDOrden]"& _ 
            " = @IDOrden)"
        Me.SelectConflictDeletedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictDeletedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDOrden", System.Data.SqlDbType.Int))
        Me.SelectConflictUpdatedRowsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectConflictUpdatedRowsCommand.CommandText = "SELECT [IDCliente], [FechaIngreso], [Numero], [IDOrden], [LastEditDate], [Creatio"& _ 
            "nDate] FROM dbo.OrdenServicio WHERE ([IDOrden] = @IDOrden)"
        Me.SelectConflictUpdatedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictUpdatedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDOrden", System.Data.SqlDbType.Int))
        Me.SelectIncrementalInsertsCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalInsertsCommand.CommandText = "SELECT [IDCliente], [FechaIngreso], [Numero], [IDOrden], [LastEditDate], [Creatio"& _ 
            "nDate] FROM dbo.OrdenServicio WHERE ([CreationDate] > @sync_last_received_anchor"& _ 
            " AND [CreationDate] <= @sync_new_received_anchor)"
        Me.SelectIncrementalInsertsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalDeletesCommand.CommandText = "SELECT [IDOrden], [DeletionDate] FROM dbo.OrdenServicio_Tombstone WHERE (@sync_ini"& _ 
            "tialized = 1 AND [DeletionDate] > @sync_last_received_anchor AND [DeletionDate] "& _ 
            "<= @sync_new_received_anchor)"
        Me.SelectIncrementalDeletesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_initialized", System.Data.SqlDbType.Bit))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectIncrementalUpdatesCommand.CommandText = "SELECT [IDCliente], [FechaIngreso], [Numero], [IDOrden], [LastEditDate], [Creatio"& _ 
            "nDate] FROM dbo.OrdenServicio WHERE ([LastEditDate] > @sync_last_received_anchor"& _ 
            " AND [LastEditDate] <= @sync_new_received_anchor AND [CreationDate] <= @sync_las"& _ 
            "t_received_anchor)"
        Me.SelectIncrementalUpdatesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeAdapterProperties()
        Me.TableName = "OrdenServicio"
    End Sub
End Class

Public Class SIGTCacheServerSyncProvider
    Inherits Microsoft.Synchronization.Data.Server.DbServerSyncProvider
    
    Private _clientesSyncAdapter As ClientesSyncAdapter
    
    Private _reparacionesSyncAdapter As ReparacionesSyncAdapter
    
    Private _ordenServicioSyncAdapter As OrdenServicioSyncAdapter
    
    Public Sub New()
        MyBase.New
        Dim strConn As String = My.MySettings.Default.SIGTConnection
        Me.InitializeConnection(strConn)
        Me.InitializeSyncAdapters
        Me.InitializeNewAnchorCommand
    End Sub
    
    Public Sub New(ByVal connectionString As String)
        MyBase.New
        Me.InitializeConnection(connectionString)
        Me.InitializeSyncAdapters
        Me.InitializeNewAnchorCommand
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property ClientesSyncAdapter() As ClientesSyncAdapter
        Get
            Return Me._clientesSyncAdapter
        End Get
        Set
            Me._clientesSyncAdapter = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property ReparacionesSyncAdapter() As ReparacionesSyncAdapter
        Get
            Return Me._reparacionesSyncAdapter
        End Get
        Set
            Me._reparacionesSyncAdapter = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property OrdenServicioSyncAdapter() As OrdenServicioSyncAdapter
        Get
            Return Me._ordenServicioSyncAdapter
        End Get
        Set
            Me._ordenServicioSyncAdapter = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeConnection(ByVal connectionString As String)
        Me.Connection = New System.Data.SqlClient.SqlConnection(connectionString)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeSyncAdapters()
        Me._clientesSyncAdapter = New ClientesSyncAdapter()
        Me.SyncAdapters.Add(Me._clientesSyncAdapter)
        Me._reparacionesSyncAdapter = New ReparacionesSyncAdapter()
        Me.SyncAdapters.Add(Me._reparacionesSyncAdapter)
        Me._ordenServicioSyncAdapter = New OrdenServicioSyncAdapter()
        Me.SyncAdapters.Add(Me._ordenServicioSyncAdapter)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeNewAnchorCommand()
        Me.SelectNewAnchorCommand = New System.Data.SqlClient.SqlCommand()
        Me.SelectNewAnchorCommand.CommandText = "Select @sync_new_received_anchor = GETUTCDATE()"
        Me.SelectNewAnchorCommand.CommandType = System.Data.CommandType.Text
        Dim param1 As System.Data.SqlClient.SqlParameter = New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime)
        param1.Direction = System.Data.ParameterDirection.Output
        Me.SelectNewAnchorCommand.Parameters.Add(param1)
    End Sub
End Class
