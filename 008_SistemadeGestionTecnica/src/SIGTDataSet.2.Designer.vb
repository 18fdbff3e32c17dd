Partial Public Class SIGTDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Bitacora")) Is Nothing) Then
                MyBase.Tables.Add(New BitacoraDataTable(ds.Tables("Bitacora")))
            End If
            If (Not (ds.Tables("Cargo")) Is Nothing) Then
                MyBase.Tables.Add(New CargoDataTable(ds.Tables("Cargo")))
            End If
            If (Not (ds.Tables("Clientes")) Is Nothing) Then
                MyBase.Tables.Add(New ClientesDataTable(ds.Tables("Clientes")))
            End If
            If (Not (ds.Tables("ContactoClientes")) Is Nothing) Then
                MyBase.Tables.Add(New ContactoClientesDataTable(ds.Tables("ContactoClientes")))
            End If
            If (Not (ds.Tables("Contadores")) Is Nothing) Then
                MyBase.Tables.Add(New ContadoresDataTable(ds.Tables("Contadores")))
            End If
            If (Not (ds.Tables("DescuentoCliente")) Is Nothing) Then
                MyBase.Tables.Add(New DescuentoClienteDataTable(ds.Tables("DescuentoCliente")))
            End If
            If (Not (ds.Tables("DigitosVerificadores")) Is Nothing) Then
                MyBase.Tables.Add(New DigitosVerificadoresDataTable(ds.Tables("DigitosVerificadores")))
            End If
            If (Not (ds.Tables("DireccionClientes")) Is Nothing) Then
                MyBase.Tables.Add(New DireccionClientesDataTable(ds.Tables("DireccionClientes")))
            End If
            If (Not (ds.Tables("DireccionUsuarios")) Is Nothing) Then
                MyBase.Tables.Add(New DireccionUsuariosDataTable(ds.Tables("DireccionUsuarios")))
            End If
            If (Not (ds.Tables("Equipos")) Is Nothing) Then
                MyBase.Tables.Add(New EquiposDataTable(ds.Tables("Equipos")))
            End If
            If (Not (ds.Tables("EquiposXContrato")) Is Nothing) Then
                MyBase.Tables.Add(New EquiposXContratoDataTable(ds.Tables("EquiposXContrato")))
            End If
            If (Not (ds.Tables("EquRep")) Is Nothing) Then
                MyBase.Tables.Add(New EquRepDataTable(ds.Tables("EquRep")))
            End If
            If (Not (ds.Tables("Estados")) Is Nothing) Then
                MyBase.Tables.Add(New EstadosDataTable(ds.Tables("Estados")))
            End If
            If (Not (ds.Tables("Fallas")) Is Nothing) Then
                MyBase.Tables.Add(New FallasDataTable(ds.Tables("Fallas")))
            End If
            If (Not (ds.Tables("Familia")) Is Nothing) Then
                MyBase.Tables.Add(New FamiliaDataTable(ds.Tables("Familia")))
            End If
            If (Not (ds.Tables("Moneda")) Is Nothing) Then
                MyBase.Tables.Add(New MonedaDataTable(ds.Tables("Moneda")))
            End If
            If (Not (ds.Tables("OrdenServicio")) Is Nothing) Then
                MyBase.Tables.Add(New OrdenServicioDataTable(ds.Tables("OrdenServicio")))
            End If
            If (Not (ds.Tables("Patente")) Is Nothing) Then
                MyBase.Tables.Add(New PatenteDataTable(ds.Tables("Patente")))
            End If
            If (Not (ds.Tables("PrecioRepuesto")) Is Nothing) Then
                MyBase.Tables.Add(New PrecioRepuestoDataTable(ds.Tables("PrecioRepuesto")))
            End If
            If (Not (ds.Tables("Reparaciones")) Is Nothing) Then
                MyBase.Tables.Add(New ReparacionesDataTable(ds.Tables("Reparaciones")))
            End If
            If (Not (ds.Tables("Repuestos")) Is Nothing) Then
                MyBase.Tables.Add(New RepuestosDataTable(ds.Tables("Repuestos")))
            End If
            If (Not (ds.Tables("Sector")) Is Nothing) Then
                MyBase.Tables.Add(New SectorDataTable(ds.Tables("Sector")))
            End If
            If (Not (ds.Tables("SolicitudServicio")) Is Nothing) Then
                MyBase.Tables.Add(New SolicitudServicioDataTable(ds.Tables("SolicitudServicio")))
            End If
            If (Not (ds.Tables("Tareas")) Is Nothing) Then
                MyBase.Tables.Add(New TareasDataTable(ds.Tables("Tareas")))
            End If
            If (Not (ds.Tables("TelefonoClientes")) Is Nothing) Then
                MyBase.Tables.Add(New TelefonoClientesDataTable(ds.Tables("TelefonoClientes")))
            End If
            If (Not (ds.Tables("TelefonoUsuarios")) Is Nothing) Then
                MyBase.Tables.Add(New TelefonoUsuariosDataTable(ds.Tables("TelefonoUsuarios")))
            End If
            If (Not (ds.Tables("TipoContratos")) Is Nothing) Then
                MyBase.Tables.Add(New TipoContratosDataTable(ds.Tables("TipoContratos")))
            End If
            If (Not (ds.Tables("Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New UsuariosDataTable(ds.Tables("Usuarios")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBitacora = CType(MyBase.Tables("Bitacora"),BitacoraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBitacora) Is Nothing) Then
                Me.tableBitacora.InitVars
            End If
        End If
        Me.tableCargo = CType(MyBase.Tables("Cargo"),CargoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCargo) Is Nothing) Then
                Me.tableCargo.InitVars
            End If
        End If
        Me.tableClientes = CType(MyBase.Tables("Clientes"),ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes) Is Nothing) Then
                Me.tableClientes.InitVars
            End If
        End If
        Me.tableContactoClientes = CType(MyBase.Tables("ContactoClientes"),ContactoClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContactoClientes) Is Nothing) Then
                Me.tableContactoClientes.InitVars
            End If
        End If
        Me.tableContadores = CType(MyBase.Tables("Contadores"),ContadoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContadores) Is Nothing) Then
                Me.tableContadores.InitVars
            End If
        End If
        Me.tableDescuentoCliente = CType(MyBase.Tables("DescuentoCliente"),DescuentoClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDescuentoCliente) Is Nothing) Then
                Me.tableDescuentoCliente.InitVars
            End If
        End If
        Me.tableDigitosVerificadores = CType(MyBase.Tables("DigitosVerificadores"),DigitosVerificadoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDigitosVerificadores) Is Nothing) Then
                Me.tableDigitosVerificadores.InitVars
            End If
        End If
        Me.tableDireccionClientes = CType(MyBase.Tables("DireccionClientes"),DireccionClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDireccionClientes) Is Nothing) Then
                Me.tableDireccionClientes.InitVars
            End If
        End If
        Me.tableDireccionUsuarios = CType(MyBase.Tables("DireccionUsuarios"),DireccionUsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDireccionUsuarios) Is Nothing) Then
                Me.tableDireccionUsuarios.InitVars
            End If
        End If
        Me.tableEquipos = CType(MyBase.Tables("Equipos"),EquiposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquipos) Is Nothing) Then
                Me.tableEquipos.InitVars
            End If
        End If
        Me.tableEquiposXContrato = CType(MyBase.Tables("EquiposXContrato"),EquiposXContratoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquiposXContrato) Is Nothing) Then
                Me.tableEquiposXContrato.InitVars
            End If
        End If
        Me.tableEquRep = CType(MyBase.Tables("EquRep"),EquRepDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquRep) Is Nothing) Then
                Me.tableEquRep.InitVars
            End If
        End If
        Me.tableEstados = CType(MyBase.Tables("Estados"),EstadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstados) Is Nothing) Then
                Me.tableEstados.InitVars
            End If
        End If
        Me.tableFallas = CType(MyBase.Tables("Fallas"),FallasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFallas) Is Nothing) Then
                Me.tableFallas.InitVars
            End If
        End If
        Me.tableFamilia = CType(MyBase.Tables("Familia"),FamiliaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFamilia) Is Nothing) Then
                Me.tableFamilia.InitVars
            End If
        End If
        Me.tableMoneda = CType(MyBase.Tables("Moneda"),MonedaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMoneda) Is Nothing) Then
                Me.tableMoneda.InitVars
            End If
        End If
        Me.tableOrdenServicio = CType(MyBase.Tables("OrdenServicio"),OrdenServicioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdenServicio) Is Nothing) Then
                Me.tableOrdenServicio.InitVars
            End If
        End If
        Me.tablePatente = CType(MyBase.Tables("Patente"),PatenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePatente) Is Nothing) Then
                Me.tablePatente.InitVars
            End If
        End If
        Me.tablePrecioRepuesto = CType(MyBase.Tables("PrecioRepuesto"),PrecioRepuestoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrecioRepuesto) Is Nothing) Then
                Me.tablePrecioRepuesto.InitVars
            End If
        End If
        Me.tableReparaciones = CType(MyBase.Tables("Reparaciones"),ReparacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReparaciones) Is Nothing) Then
                Me.tableReparaciones.InitVars
            End If
        End If
        Me.tableRepuestos = CType(MyBase.Tables("Repuestos"),RepuestosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepuestos) Is Nothing) Then
                Me.tableRepuestos.InitVars
            End If
        End If
        Me.tableSector = CType(MyBase.Tables("Sector"),SectorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSector) Is Nothing) Then
                Me.tableSector.InitVars
            End If
        End If
        Me.tableSolicitudServicio = CType(MyBase.Tables("SolicitudServicio"),SolicitudServicioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSolicitudServicio) Is Nothing) Then
                Me.tableSolicitudServicio.InitVars
            End If
        End If
        Me.tableTareas = CType(MyBase.Tables("Tareas"),TareasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTareas) Is Nothing) Then
                Me.tableTareas.InitVars
            End If
        End If
        Me.tableTelefonoClientes = CType(MyBase.Tables("TelefonoClientes"),TelefonoClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelefonoClientes) Is Nothing) Then
                Me.tableTelefonoClientes.InitVars
            End If
        End If
        Me.tableTelefonoUsuarios = CType(MyBase.Tables("TelefonoUsuarios"),TelefonoUsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelefonoUsuarios) Is Nothing) Then
                Me.tableTelefonoUsuarios.InitVars
            End If
        End If
        Me.tableTipoContratos = CType(MyBase.Tables("TipoContratos"),TipoContratosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoContratos) Is Nothing) Then
                Me.tableTipoContratos.InitVars
            End If
        End If
        Me.tableUsuarios = CType(MyBase.Tables("Usuarios"),UsuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsuarios) Is Nothing) Then
                Me.tableUsuarios.InitVars
            End If
        End If
        Me.relationFK_ContactoClientes_Clientes = Me.Relations("FK_ContactoClientes_Clientes")
        Me.relationFK_Contadores_EquiposXContrato = Me.Relations("FK_Contadores_EquiposXContrato")
        Me.relationFK_DireccionClientes_Clientes = Me.Relations("FK_DireccionClientes_Clientes")
        Me.relationFK_DireccionUsuarios_Usuarios = Me.Relations("FK_DireccionUsuarios_Usuarios")
        Me.relationFK_EquiposXContrato_TipoContratos = Me.Relations("FK_EquiposXContrato_TipoContratos")
        Me.relationFK_EquRep_Equipos = Me.Relations("FK_EquRep_Equipos")
        Me.relationFK_EquRep_Repuestos = Me.Relations("FK_EquRep_Repuestos")
        Me.relationFK_Fallas_Equipos = Me.Relations("FK_Fallas_Equipos")
        Me.relationFK_OrdenServicio_Clientes1 = Me.Relations("FK_OrdenServicio_Clientes1")
        Me.relationFK_Reparaciones_OrdenServicio = Me.Relations("FK_Reparaciones_OrdenServicio")
        Me.relationFK_Repuestos_Equipos = Me.Relations("FK_Repuestos_Equipos")
        Me.relationFK_SolicitudServicio_Clientes = Me.Relations("FK_SolicitudServicio_Clientes")
        Me.relationFK_SolicitudServicio_ContactoClientes = Me.Relations("FK_SolicitudServicio_ContactoClientes")
        Me.relationFK_SolicitudServicio_Equipos = Me.Relations("FK_SolicitudServicio_Equipos")
        Me.relationFK_SolicitudServicio_EquiposXContrato = Me.Relations("FK_SolicitudServicio_EquiposXContrato")
        Me.relationFK_SolicitudServicio_Sector = Me.Relations("FK_SolicitudServicio_Sector")
        Me.relationFK_Tareas_Equipos = Me.Relations("FK_Tareas_Equipos")
        Me.relationFK_TelefonoClientes_Clientes = Me.Relations("FK_TelefonoClientes_Clientes")
        Me.relationFK_TelefonoUsuarios_Usuarios = Me.Relations("FK_TelefonoUsuarios_Usuarios")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SIGTDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SIGTDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBitacora = New BitacoraDataTable()
        MyBase.Tables.Add(Me.tableBitacora)
        Me.tableCargo = New CargoDataTable()
        MyBase.Tables.Add(Me.tableCargo)
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableContactoClientes = New ContactoClientesDataTable()
        MyBase.Tables.Add(Me.tableContactoClientes)
        Me.tableContadores = New ContadoresDataTable()
        MyBase.Tables.Add(Me.tableContadores)
        Me.tableDescuentoCliente = New DescuentoClienteDataTable()
        MyBase.Tables.Add(Me.tableDescuentoCliente)
        Me.tableDigitosVerificadores = New DigitosVerificadoresDataTable()
        MyBase.Tables.Add(Me.tableDigitosVerificadores)
        Me.tableDireccionClientes = New DireccionClientesDataTable()
        MyBase.Tables.Add(Me.tableDireccionClientes)
        Me.tableDireccionUsuarios = New DireccionUsuariosDataTable()
        MyBase.Tables.Add(Me.tableDireccionUsuarios)
        Me.tableEquipos = New EquiposDataTable()
        MyBase.Tables.Add(Me.tableEquipos)
        Me.tableEquiposXContrato = New EquiposXContratoDataTable()
        MyBase.Tables.Add(Me.tableEquiposXContrato)
        Me.tableEquRep = New EquRepDataTable()
        MyBase.Tables.Add(Me.tableEquRep)
        Me.tableEstados = New EstadosDataTable()
        MyBase.Tables.Add(Me.tableEstados)
        Me.tableFallas = New FallasDataTable()
        MyBase.Tables.Add(Me.tableFallas)
        Me.tableFamilia = New FamiliaDataTable()
        MyBase.Tables.Add(Me.tableFamilia)
        Me.tableMoneda = New MonedaDataTable()
        MyBase.Tables.Add(Me.tableMoneda)
        Me.tableOrdenServicio = New OrdenServicioDataTable()
        MyBase.Tables.Add(Me.tableOrdenServicio)
        Me.tablePatente = New PatenteDataTable()
        MyBase.Tables.Add(Me.tablePatente)
        Me.tablePrecioRepuesto = New PrecioRepuestoDataTable()
        MyBase.Tables.Add(Me.tablePrecioRepuesto)
        Me.tableReparaciones = New ReparacionesDataTable()
        MyBase.Tables.Add(Me.tableReparaciones)
        Me.tableRepuestos = New RepuestosDataTable()
        MyBase.Tables.Add(Me.tableRepuestos)
        Me.tableSector = New SectorDataTable()
        MyBase.Tables.Add(Me.tableSector)
        Me.tableSolicitudServicio = New SolicitudServicioDataTable()
        MyBase.Tables.Add(Me.tableSolicitudServicio)
        Me.tableTareas = New TareasDataTable()
        MyBase.Tables.Add(Me.tableTareas)
        Me.tableTelefonoClientes = New TelefonoClientesDataTable()
        MyBase.Tables.Add(Me.tableTelefonoClientes)
        Me.tableTelefonoUsuarios = New TelefonoUsuariosDataTable()
        MyBase.Tables.Add(Me.tableTelefonoUsuarios)
        Me.tableTipoContratos = New TipoContratosDataTable()
        MyBase.Tables.Add(Me.tableTipoContratos)
        Me.tableUsuarios = New UsuariosDataTable()
        MyBase.Tables.Add(Me.tableUsuarios)
        Me.relationFK_ContactoClientes_Clientes = New Global.System.Data.DataRelation("FK_ContactoClientes_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableContactoClientes.IDClienteColumn}, false)
        Me.Relations.Add(Me.relationFK_ContactoClientes_Clientes)
        Me.relationFK_Contadores_EquiposXContrato = New Global.System.Data.DataRelation("FK_Contadores_EquiposXContrato", New Global.System.Data.DataColumn() {Me.tableEquiposXContrato.IDContratoColumn}, New Global.System.Data.DataColumn() {Me.tableContadores.IDContratoColumn}, false)
        Me.Relations.Add(Me.relationFK_Contadores_EquiposXContrato)
        Me.relationFK_DireccionClientes_Clientes = New Global.System.Data.DataRelation("FK_DireccionClientes_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableDireccionClientes.IDClienteColumn}, false)
        Me.Relations.Add(Me.relationFK_DireccionClientes_Clientes)
        Me.relationFK_DireccionUsuarios_Usuarios = New Global.System.Data.DataRelation("FK_DireccionUsuarios_Usuarios", New Global.System.Data.DataColumn() {Me.tableUsuarios.IDUsuarioColumn}, New Global.System.Data.DataColumn() {Me.tableDireccionUsuarios.IDUsuarioColumn}, false)
        Me.Relations.Add(Me.relationFK_DireccionUsuarios_Usuarios)
        Me.relationFK_EquiposXContrato_TipoContratos = New Global.System.Data.DataRelation("FK_EquiposXContrato_TipoContratos", New Global.System.Data.DataColumn() {Me.tableTipoContratos.IDTipoContratoColumn}, New Global.System.Data.DataColumn() {Me.tableEquiposXContrato.IDTipoContratoColumn}, false)
        Me.Relations.Add(Me.relationFK_EquiposXContrato_TipoContratos)
        Me.relationFK_EquRep_Equipos = New Global.System.Data.DataRelation("FK_EquRep_Equipos", New Global.System.Data.DataColumn() {Me.tableEquipos.IDEquipoColumn}, New Global.System.Data.DataColumn() {Me.tableEquRep.IDEquipoColumn}, false)
        Me.Relations.Add(Me.relationFK_EquRep_Equipos)
        Me.relationFK_EquRep_Repuestos = New Global.System.Data.DataRelation("FK_EquRep_Repuestos", New Global.System.Data.DataColumn() {Me.tableRepuestos.IDRepuestoColumn}, New Global.System.Data.DataColumn() {Me.tableEquRep.IDRepuestoColumn}, false)
        Me.Relations.Add(Me.relationFK_EquRep_Repuestos)
        Me.relationFK_Fallas_Equipos = New Global.System.Data.DataRelation("FK_Fallas_Equipos", New Global.System.Data.DataColumn() {Me.tableEquipos.IDEquipoColumn}, New Global.System.Data.DataColumn() {Me.tableFallas.IDEquipoColumn}, false)
        Me.Relations.Add(Me.relationFK_Fallas_Equipos)
        Me.relationFK_OrdenServicio_Clientes1 = New Global.System.Data.DataRelation("FK_OrdenServicio_Clientes1", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableOrdenServicio.IDClienteColumn}, false)
        Me.Relations.Add(Me.relationFK_OrdenServicio_Clientes1)
        Me.relationFK_Reparaciones_OrdenServicio = New Global.System.Data.DataRelation("FK_Reparaciones_OrdenServicio", New Global.System.Data.DataColumn() {Me.tableOrdenServicio.IDOrdenColumn}, New Global.System.Data.DataColumn() {Me.tableReparaciones.IDOrdenColumn}, false)
        Me.Relations.Add(Me.relationFK_Reparaciones_OrdenServicio)
        Me.relationFK_Repuestos_Equipos = New Global.System.Data.DataRelation("FK_Repuestos_Equipos", New Global.System.Data.DataColumn() {Me.tableEquipos.IDEquipoColumn}, New Global.System.Data.DataColumn() {Me.tableRepuestos.IDEquipoColumn}, false)
        Me.Relations.Add(Me.relationFK_Repuestos_Equipos)
        Me.relationFK_SolicitudServicio_Clientes = New Global.System.Data.DataRelation("FK_SolicitudServicio_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableSolicitudServicio.IDClienteColumn}, false)
        Me.Relations.Add(Me.relationFK_SolicitudServicio_Clientes)
        Me.relationFK_SolicitudServicio_ContactoClientes = New Global.System.Data.DataRelation("FK_SolicitudServicio_ContactoClientes", New Global.System.Data.DataColumn() {Me.tableContactoClientes.IDClienteColumn, Me.tableContactoClientes.IDContactoColumn}, New Global.System.Data.DataColumn() {Me.tableSolicitudServicio.IDClienteColumn, Me.tableSolicitudServicio.IDContactoColumn}, false)
        Me.Relations.Add(Me.relationFK_SolicitudServicio_ContactoClientes)
        Me.relationFK_SolicitudServicio_Equipos = New Global.System.Data.DataRelation("FK_SolicitudServicio_Equipos", New Global.System.Data.DataColumn() {Me.tableEquipos.IDEquipoColumn}, New Global.System.Data.DataColumn() {Me.tableSolicitudServicio.IDEquipoColumn}, false)
        Me.Relations.Add(Me.relationFK_SolicitudServicio_Equipos)
        Me.relationFK_SolicitudServicio_EquiposXContrato = New Global.System.Data.DataRelation("FK_SolicitudServicio_EquiposXContrato", New Global.System.Data.DataColumn() {Me.tableEquiposXContrato.IDContratoColumn}, New Global.System.Data.DataColumn() {Me.tableSolicitudServicio.IDEquipoColumn}, false)
        Me.Relations.Add(Me.relationFK_SolicitudServicio_EquiposXContrato)
        Me.relationFK_SolicitudServicio_Sector = New Global.System.Data.DataRelation("FK_SolicitudServicio_Sector", New Global.System.Data.DataColumn() {Me.tableSector.IDSectorColumn}, New Global.System.Data.DataColumn() {Me.tableSolicitudServicio.IDSectorColumn}, false)
        Me.Relations.Add(Me.relationFK_SolicitudServicio_Sector)
        Me.relationFK_Tareas_Equipos = New Global.System.Data.DataRelation("FK_Tareas_Equipos", New Global.System.Data.DataColumn() {Me.tableEquipos.IDEquipoColumn}, New Global.System.Data.DataColumn() {Me.tableTareas.IDEquipoColumn}, false)
        Me.Relations.Add(Me.relationFK_Tareas_Equipos)
        Me.relationFK_TelefonoClientes_Clientes = New Global.System.Data.DataRelation("FK_TelefonoClientes_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tableTelefonoClientes.IDClienteColumn}, false)
        Me.Relations.Add(Me.relationFK_TelefonoClientes_Clientes)
        Me.relationFK_TelefonoUsuarios_Usuarios = New Global.System.Data.DataRelation("FK_TelefonoUsuarios_Usuarios", New Global.System.Data.DataColumn() {Me.tableUsuarios.IDUsuarioColumn}, New Global.System.Data.DataColumn() {Me.tableTelefonoUsuarios.IDUsuarioColumn}, false)
        Me.Relations.Add(Me.relationFK_TelefonoUsuarios_Usuarios)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBitacora() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCargo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeClientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContactoClientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContadores() As Boolean
        Return false
    End Function
    
End Class
