Option Strict On
Option Explicit On

Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
Public Class SIGTEntities
    Inherits ObjectContext

    #Region "Constructors"

    '''<summary>
    ''' Initializes a new SIGTEntities object using the connection string found in the 'SIGTEntities' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=SIGTEntities", "SIGTEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    '''<summary>
    ''' Initialize a new SIGTEntities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "SIGTEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    '''<summary>
    ''' Initialize a new SIGTEntities object.
    '''</summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "SIGTEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    #End Region

    #Region "ObjectSet Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    Public ReadOnly Property Clientes() As ObjectSet(Of Clientes)
        Get
            If (Me._Clientes Is Nothing) Then
                Me._Clientes = Me.CreateObjectSet(Of Clientes)("Clientes")
            End If
            Return Me._Clientes
        End Get
    End Property
    Private _Clientes As ObjectSet(Of Clientes)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    Public ReadOnly Property OrdenServicio() As ObjectSet(Of OrdenServicio)
        Get
            If (Me._OrdenServicio Is Nothing) Then
                Me._OrdenServicio = Me.CreateObjectSet(Of OrdenServicio)("OrdenServicio")
            End If
            Return Me._OrdenServicio
        End Get
    End Property
    Private _OrdenServicio As ObjectSet(Of OrdenServicio)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    Public ReadOnly Property Reparaciones() As ObjectSet(Of Reparaciones)
        Get
            If (Me._Reparaciones Is Nothing) Then
                Me._Reparaciones = Me.CreateObjectSet(Of Reparaciones)("Reparaciones")
            End If
            Return Me._Reparaciones
        End Get
    End Property
    Private _Reparaciones As ObjectSet(Of Reparaciones)

    #End Region
    #Region "AddTo Methods"

    '''<summary>
    ''' Deprecated Method for adding a new object to the Clientes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToClientes(ByVal clientes As Clientes)
        MyBase.AddObject("Clientes", clientes)
    End Sub

    '''<summary>
    ''' Deprecated Method for adding a new object to the OrdenServicio EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToOrdenServicio(ByVal ordenServicio As OrdenServicio)
        MyBase.AddObject("OrdenServicio", ordenServicio)
    End Sub

    '''<summary>
    ''' Deprecated Method for adding a new object to the Reparaciones EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    '''</summary>
    Public Sub AddToReparaciones(ByVal reparaciones As Reparaciones)
        MyBase.AddObject("Reparaciones", reparaciones)
    End Sub

    #End Region

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SIGTModel", Name:="Clientes")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class Clientes
    Inherits EntityObject
    #Region "Factory Method"

    '''<summary>
    ''' Create a new Clientes object.
    '''</summary>
    '''<param name="iDCliente">Initial value of the IDCliente property.</param>
    Public Shared Function CreateClientes(ByVal iDCliente As Global.System.Int32) As Clientes
        Dim clientes As New Clientes()
        clientes.IDCliente = iDCliente
        Return clientes
    End Function

    #End Region
    #Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RazonSocial() As String
        Get
            Return Me._RazonSocial
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RazonSocial")
            Me._RazonSocial = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RazonSocial")
        End Set
    End Property
    Private _RazonSocial As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DVH() As String
        Get
            Return Me._DVH
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DVH")
            Me._DVH = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DVH")
        End Set
    End Property
    Private _DVH As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDEstado() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDEstado
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDEstado")
            Me._IDEstado = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IDEstado")
        End Set
    End Property
    Private _IDEstado As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDCliente() As Integer
        Get
            Return Me._IDCliente
        End Get
        Set(ByVal value As Integer)
            If (Me._IDCliente <> value) Then
                Me.ReportPropertyChanging("IDCliente")
                Me._IDCliente = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IDCliente")
            End If
        End Set
    End Property
    Private _IDCliente As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastEditDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastEditDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("LastEditDate")
            Me._LastEditDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastEditDate")
        End Set
    End Property
    Private _LastEditDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CreationDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CreationDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("CreationDate")
            Me._CreationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreationDate")
        End Set
    End Property
    Private _CreationDate As Global.System.Nullable(Of Global.System.DateTime)

    #End Region
    #Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("SIGTModel", "FK_OrdenServicio_Clientes1", "OrdenServicio")>
    Public Property OrdenServicio() As EntityCollection(Of OrdenServicio)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrdenServicio)("SIGTModel.FK_OrdenServicio_Clientes1", "OrdenServicio")
        End Get
        Set(ByVal value As EntityCollection(Of OrdenServicio))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrdenServicio)("SIGTModel.FK_OrdenServicio_Clientes1", "OrdenServicio", value)
            End If
        End Set
    End Property

    #End Region

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SIGTModel", Name:="OrdenServicio")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class OrdenServicio
    Inherits EntityObject
    #Region "Factory Method"

    '''<summary>
    ''' Create a new OrdenServicio object.
    '''</summary>
    '''<param name="iDCliente">Initial value of the IDCliente property.</param>
    '''<param name="iDOrden">Initial value of the IDOrden property.</param>
    Public Shared Function CreateOrdenServicio(ByVal iDCliente As Global.System.Int32, ByVal iDOrden As Global.System.Int32) As OrdenServicio
        Dim ordenServicio As New OrdenServicio()
        ordenServicio.IDCliente = iDCliente
        ordenServicio.IDOrden = iDOrden
        Return ordenServicio
    End Function

    #End Region
    #Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDCliente() As Integer
        Get
            Return Me._IDCliente
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("IDCliente")
            Me._IDCliente = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IDCliente")
        End Set
    End Property
    Private _IDCliente As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FechaIngreso() As String
        Get
            Return Me._FechaIngreso
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("FechaIngreso")
            Me._FechaIngreso = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FechaIngreso")
        End Set
    End Property
    Private _FechaIngreso As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Numero() As String
        Get
            Return Me._Numero
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Numero")
            Me._Numero = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Numero")
        End Set
    End Property
    Private _Numero As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDOrden() As Integer
        Get
            Return Me._IDOrden
        End Get
        Set(ByVal value As Integer)
            If (Me._IDOrden <> value) Then
                Me.ReportPropertyChanging("IDOrden")
                Me._IDOrden = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IDOrden")
            End If
        End Set
    End Property
    Private _IDOrden As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastEditDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastEditDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("LastEditDate")
            Me._LastEditDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastEditDate")
        End Set
    End Property
    Private _LastEditDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CreationDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CreationDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("CreationDate")
            Me._CreationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreationDate")
        End Set
    End Property
    Private _CreationDate As Global.System.Nullable(Of Global.System.DateTime)

    #End Region
    #Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("SIGTModel", "FK_OrdenServicio_Clientes1", "Clientes")>
    Public Property Clientes() As Clientes
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Clientes)("SIGTModel.FK_OrdenServicio_Clientes1", "Clientes").Value
        End Get
        Set(ByVal value As Clientes)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Clientes)("SIGTModel.FK_OrdenServicio_Clientes1", "Clientes").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property ClientesReference() As EntityReference(Of Clientes)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Clientes)("SIGTModel.FK_OrdenServicio_Clientes1", "Clientes")
        End Get
        Set(ByVal value As EntityReference(Of Clientes))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Clientes)("SIGTModel.FK_OrdenServicio_Clientes1", "Clientes", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <SoapIgnoreAttribute()>
    <XmlIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("SIGTModel", "FK_Reparaciones_OrdenServicio", "Reparaciones")>
    Public Property Reparaciones() As EntityCollection(Of Reparaciones)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Reparaciones)("SIGTModel.FK_Reparaciones_OrdenServicio", "Reparaciones")
        End Get
        Set(ByVal value As EntityCollection(Of Reparaciones))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Reparaciones)("SIGTModel.FK_Reparaciones_OrdenServicio", "Reparaciones", value)
            End If
        End Set
    End Property

    #End Region

End Class

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="SIGTModel", Name:="Reparaciones")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class Reparaciones
    Inherits EntityObject
    #Region "Factory Method"

    '''<summary>
    ''' Create a new Reparaciones object.
    '''</summary>
    '''<param name="iDReparacion">Initial value of the IDReparacion property.</param>
    '''<param name="iDOrden">Initial value of the IDOrden property.</param>
    Public Shared Function CreateReparaciones(ByVal iDReparacion As Global.System.Int32, ByVal iDOrden As Global.System.Int32) As Reparaciones
        Dim reparaciones As New Reparaciones()
        reparaciones.IDReparacion = iDReparacion
        reparaciones.IDOrden = iDOrden
        Return reparaciones
    End Function

    #End Region
    #Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDReparacion() As Integer
        Get
            Return Me._IDReparacion
        End Get
        Set(ByVal value As Integer)
            If (Me._IDReparacion <> value) Then
                Me.ReportPropertyChanging("IDReparacion")
                Me._IDReparacion = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("IDReparacion")
            End If
        End Set
    End Property
    Private _IDReparacion As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDOrden() As Integer
        Get
            Return Me._IDOrden
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("IDOrden")
            Me._IDOrden = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IDOrden")
        End Set
    End Property
    Private _IDOrden As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Serie() As String
        Get
            Return Me._Serie
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Serie")
            Me._Serie = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Serie")
        End Set
    End Property
    Private _Serie As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDEstado() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDEstado
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDEstado")
            Me._IDEstado = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IDEstado")
        End Set
    End Property
    Private _IDEstado As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDEquipo() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDEquipo
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDEquipo")
            Me._IDEquipo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IDEquipo")
        End Set
    End Property
    Private _IDEquipo As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDUsuario() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDUsuario
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("IDUsuario")
            Me._IDUsuario = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IDUsuario")
        End Set
    End Property
    Private _IDUsuario As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DVH() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._DVH
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("DVH")
            Me._DVH = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DVH")
        End Set
    End Property
    Private _DVH As Global.System.Nullable(Of Global.System.Int32)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Falla() As String
        Get
            Return Me._Falla
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Falla")
            Me._Falla = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Falla")
        End Set
    End Property
    Private _Falla As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Tarea() As String
        Get
            Return Me._Tarea
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Tarea")
            Me._Tarea = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Tarea")
        End Set
    End Property
    Private _Tarea As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FechaReparacion() As String
        Get
            Return Me._FechaReparacion
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("FechaReparacion")
            Me._FechaReparacion = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FechaReparacion")
        End Set
    End Property
    Private _FechaReparacion As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Modelo() As String
        Get
            Return Me._Modelo
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Modelo")
            Me._Modelo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Modelo")
        End Set
    End Property
    Private _Modelo As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LastEditDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._LastEditDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("LastEditDate")
            Me._LastEditDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastEditDate")
        End Set
    End Property
    Private _LastEditDate As Global.System.Nullable(Of Global.System.DateTime)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CreationDate() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._CreationDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("CreationDate")
            Me._CreationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreationDate")
        End Set
    End Property
    Private _CreationDate As Global.System.Nullable(Of Global.System.DateTime)

    #End Region
    #Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <SoapIgnoreAttribute()>
    <XmlIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("SIGTModel", "FK_Reparaciones_OrdenServicio", "OrdenServicio")>
    Public Property OrdenServicio() As OrdenServicio
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdenServicio)("SIGTModel.FK_Reparaciones_OrdenServicio", "OrdenServicio").Value
        End Get
        Set(ByVal value As OrdenServicio)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdenServicio)("SIGTModel.FK_Reparaciones_OrdenServicio", "OrdenServicio").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property OrdenServicioReference() As EntityReference(Of OrdenServicio)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OrdenServicio)("SIGTModel.FK_Reparaciones_OrdenServicio", "OrdenServicio")
        End Get
        Set(ByVal value As EntityReference(Of OrdenServicio))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OrdenServicio)("SIGTModel.FK_Reparaciones_OrdenServicio", "OrdenServicio", value)
            End If
        End Set
    End Property

    #End Region

End Class
