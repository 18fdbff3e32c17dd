Public Class SIGTCacheClientSyncProvider
    Inherits Microsoft.Synchronization.Data.SqlServerCe.SqlCeClientSyncProvider
    
    Public Sub New()
        MyBase.New
        Me.ConnectionString = Global.Sistema_de_Gestion_Tecnica.My.MySettings.Default.ClientSIGTConnectionString
    End Sub
    
    Public Sub New(ByVal connectionString As String)
        MyBase.New
        Me.ConnectionString = connectionString
    End Sub
End Class

Public Class SIGTCacheSyncAgent
    Inherits Microsoft.Synchronization.SyncAgent
    
    Private _clientesSyncTable As ClientesSyncTable
    
    Private _reparacionesSyncTable As ReparacionesSyncTable
    
    Private _ordenServicioSyncTable As OrdenServicioSyncTable
    
    Public Sub New()
        MyBase.New
        Me.InitializeSyncProviders
        Me.InitializeSyncTables
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Clientes() As ClientesSyncTable
        Get
            Return Me._clientesSyncTable
        End Get
        Set
            Me.Configuration.SyncTables.Remove(Me._clientesSyncTable)
            Me._clientesSyncTable = value
            Me.Configuration.SyncTables.Add(Me._clientesSyncTable)
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Reparaciones() As ReparacionesSyncTable
        Get
            Return Me._reparacionesSyncTable
        End Get
        Set
            Me.Configuration.SyncTables.Remove(Me._reparacionesSyncTable)
            Me._reparacionesSyncTable = value
            Me.Configuration.SyncTables.Add(Me._reparacionesSyncTable)
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property OrdenServicio() As OrdenServicioSyncTable
        Get
            Return Me._ordenServicioSyncTable
        End Get
        Set
            Me.Configuration.SyncTables.Remove(Me._ordenServicioSyncTable)
            Me._ordenServicioSyncTable = value
            Me.Configuration.SyncTables.Add(Me._ordenServicioSyncTable)
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeSyncProviders()
        Me.RemoteProvider = New SIGTCacheServerSyncProvider
        Me.LocalProvider = New SIGTCacheClientSyncProvider
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeSyncTables()
        Me._clientesSyncTable = New ClientesSyncTable
        Me._clientesSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("ClientesSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._clientesSyncTable)
        Me._reparacionesSyncTable = New ReparacionesSyncTable
        Me._reparacionesSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("ReparacionesSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._reparacionesSyncTable)
        Me._ordenServicioSyncTable = New OrdenServicioSyncTable
        Me._ordenServicioSyncTable.SyncGroup = New Microsoft.Synchronization.Data.SyncGroup("OrdenServicioSyncTableSyncGroup")
        Me.Configuration.SyncTables.Add(Me._ordenServicioSyncTable)
    End Sub
    
    Public Class ClientesSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable
        
        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeTableOptions()
            Me.TableName = "Clientes"
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class
    
    Public Class ReparacionesSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable
        
        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeTableOptions()
            Me.TableName = "Reparaciones"
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class
    
    Public Class OrdenServicioSyncTable
        Inherits Microsoft.Synchronization.Data.SyncTable
        
        Public Sub New()
            MyBase.New
            Me.InitializeTableOptions
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeTableOptions()
            Me.TableName = "OrdenServicio"
            Me.CreationOption = Microsoft.Synchronization.Data.TableCreationOption.UploadExistingOrCreateNewTable
        End Sub
    End Class
End Class

Public Class ClientesSyncAdapter
    Inherits Microsoft.Synchronization.Data.Server.SyncAdapter
    
    Public Sub New()
        MyBase.New
        Me.InitializeCommands
        Me.InitializeAdapterProperties
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeCommands()
        Me.InsertCommand = New System.Data.SqlClient.SqlCommand
        Me.InsertCommand.CommandText = "INSERT INTO dbo.Clientes ([RazonSocial], [DVH], [IDEstado], [IDCliente], [LastEdit"& _ 
            "Date], [CreationDate]) VALUES (@RazonSocial, @DVH, @IDEstado, @IDCliente, @Last"& _ 
            "EditDate, @CreationDate) SET @sync_row_count = @@rowcount"
        Me.InsertCommand.CommandType = System.Data.CommandType.Text
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RazonSocial", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DVH", System.Data.SqlDbType.NVarChar))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDEstado", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDCliente", System.Data.SqlDbType.Int))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Dim RowCountParam AS System.Data.SqlClient.SqlParameter
        RowCountParam = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        RowCountParam.Direction = System.Data.ParameterDirection.Output
        Me.InsertCommand.Parameters.Add(RowCountParam)
        Me.DeleteCommand = New System.Data.SqlClient.SqlCommand
        Me.DeleteCommand.CommandText = "DELETE FROM dbo.Clientes WHERE ([IDCliente] = @IDCliente) AND (@sync_force_write"& _ 
            " = 1 OR ([LastEditDate] <= @sync_last_received_anchor)) SET @sync_row_count = @@"& _ 
            "rowcount"
        Me.DeleteCommand.CommandType = System.Data.CommandType.Text
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDCliente", System.Data.SqlDbType.Int))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        RowCountParam = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        RowCountParam.Direction = System.Data.ParameterDirection.Output
        Me.DeleteCommand.Parameters.Add(RowCountParam)
        Me.UpdateCommand = New System.Data.SqlClient.SqlCommand
        Me.UpdateCommand.CommandText = "UPDATE dbo.Clientes SET [RazonSocial] = @RazonSocial, [DVH] = @DVH, [IDEstado] = "& _ 
            "@IDEstado, [LastEditDate] = @LastEditDate, [CreationDate] = @CreationDate WHERE "& _ 
            "([IDCliente] = @IDCliente) AND (@sync_force_write = 1 OR ([LastEditDate] <= @syn"& _ 
            "c_last_received_anchor)) SET @sync_row_count = @@rowcount"
        Me.UpdateCommand.CommandType = System.Data.CommandType.Text
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RazonSocial", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DVH", System.Data.SqlDbType.NVarChar))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDEstado", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LastEditDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CreationDate", System.Data.SqlDbType.DateTime))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDCliente", System.Data.SqlDbType.Int))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_force_write", System.Data.SqlDbType.Bit))
        Me.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        RowCountParam = New System.Data.SqlClient.SqlParameter("@sync_row_count", System.Data.SqlDbType.Int)
        RowCountParam.Direction = System.Data.ParameterDirection.Output
        Me.UpdateCommand.Parameters.Add(RowCountParam)
        Me.SelectConflictDeletedRowsCommand = New System.Data.SqlClient.SqlCommand
        Me.SelectConflictDeletedRowsCommand.CommandText = "SELECT [IDCliente], [DeletionDate] FROM dbo.Clientes_Tombstone WHERE ([IDCliente]"& _ 
            " = @IDCliente)"
        Me.SelectConflictDeletedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictDeletedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDCliente", System.Data.SqlDbType.Int))
        Me.SelectConflictUpdatedRowsCommand = New System.Data.SqlClient.SqlCommand
        Me.SelectConflictUpdatedRowsCommand.CommandText = "SELECT [RazonSocial], [DVH], [IDEstado], [IDCliente], [LastEditDate], [CreationDa"& _ 
            "te] FROM dbo.Clientes WHERE ([IDCliente] = @IDCliente)"
        Me.SelectConflictUpdatedRowsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectConflictUpdatedRowsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IDCliente", System.Data.SqlDbType.Int))
        Me.SelectIncrementalInsertsCommand = New System.Data.SqlClient.SqlCommand
        Me.SelectIncrementalInsertsCommand.CommandText = "SELECT [RazonSocial], [DVH], [IDEstado], [IDCliente], [LastEditDate], [CreationDa"& _ 
            "te] FROM dbo.Clientes WHERE ([CreationDate] > @sync_last_received_anchor AND [Cr"& _ 
            "eationDate] <= @sync_new_received_anchor)"
        Me.SelectIncrementalInsertsCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalInsertsCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand = New System.Data.SqlClient.SqlCommand
        Me.SelectIncrementalDeletesCommand.CommandText = "SELECT [IDCliente], [DeletionDate] FROM dbo.Clientes_Tombstone WHERE (@sync_initi"& _ 
            "alized = 1 AND [DeletionDate] > @sync_last_received_anchor AND [DeletionDate] <="& _ 
            " @sync_new_received_anchor)"
        Me.SelectIncrementalDeletesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_initialized", System.Data.SqlDbType.Bit))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalDeletesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand = New System.Data.SqlClient.SqlCommand
        Me.SelectIncrementalUpdatesCommand.CommandText = "SELECT [RazonSocial], [DVH], [IDEstado], [IDCliente], [LastEditDate], [CreationDa"& _ 
            "te] FROM dbo.Clientes WHERE ([LastEditDate] > @sync_last_received_anchor AND [La"& _ 
            "stEditDate] <= @sync_new_received_anchor AND [CreationDate] <= @sync_last_receiv"& _ 
            "ed_anchor)"
        Me.SelectIncrementalUpdatesCommand.CommandType = System.Data.CommandType.Text
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_last_received_anchor", System.Data.SqlDbType.DateTime))
        Me.SelectIncrementalUpdatesCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@sync_new_received_anchor", System.Data.SqlDbType.DateTime))
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitializeAdapterProperties()
        Me.TableName = "Clientes"
    End Sub
End Class
