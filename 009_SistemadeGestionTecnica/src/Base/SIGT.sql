-- Base de datos SIGT: tablas y datos de referencia que el programa supone.
-- Las fechas se guardan como texto 'dd/MM/yyyy' y los importes como texto con el formato de la
-- cultura (coma decimal), tal como los escribe el programa: por eso son nvarchar(50).
-- Los ids que el programa calcula (MAX + 1) e inserta son int; IDENTITY solo donde el INSERT
-- omite el id.

-- Usuarios, seguridad y bitacora

-- IDUsuario es la clave que asigna el programa actual y por la que une las tablas. Id_Usuario,
-- Estado, Cargo, Idioma, Familia y Patente son del esquema anterior, que ABMusuarios y
-- ABMFamiliaPatentes siguen usando; ABMusuarios.Guardar inserta sin ningun id, por eso
-- Id_Usuario es IDENTITY y lleva la PRIMARY KEY, e IDUsuario admite NULL.
-- Un usuario nuevo queda activo (IDEstado 3, ACTIVO, y Estado '1'), como lo piden las listas de
-- usuarios (StringSQLUsuarios, StringSQLUsuariosFamilia).
CREATE TABLE Usuarios (
    Id_Usuario int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    IDUsuario int NULL,
    Nombre nvarchar(50) NULL,
    Apellido nvarchar(50) NULL,
    Email nvarchar(50) NULL,
    Usuario nvarchar(50) NULL,
    Clave nvarchar(50) NULL,
    IDEstado int NULL DEFAULT 3,
    IDCargo int NULL,
    IDFamilia int NULL,
    DVH int NOT NULL DEFAULT 0,
    Estado nvarchar(10) NULL DEFAULT '1',
    Cargo nvarchar(50) NULL,
    Idioma nvarchar(50) NULL,
    Familia nvarchar(50) NULL,
    Patente nvarchar(50) NULL
);

CREATE TABLE DireccionUsuarios (
    IDDireccion int NOT NULL PRIMARY KEY,
    IDUsuario int NULL,
    Calle nvarchar(50) NULL,
    Nro nvarchar(50) NULL,
    Dpto nvarchar(50) NULL,
    Piso nvarchar(50) NULL,
    Localidad nvarchar(50) NULL,
    Provincia nvarchar(50) NULL
);

CREATE TABLE TelefonoUsuarios (
    IDTelefono int NOT NULL PRIMARY KEY,
    Nro nvarchar(50) NULL,
    Tipo nvarchar(50) NULL,
    IDUsuario int NULL
);

CREATE TABLE Cargo (
    IDCargo int NOT NULL PRIMARY KEY,
    Descripcion nvarchar(50) NULL
);

CREATE TABLE Familia (
    IDFamilia int NOT NULL PRIMARY KEY,
    TipoFamilia nvarchar(50) NULL,
    Estado nvarchar(1) NULL
);

-- ABMFamilias toma las filas 0 a 6 por posicion; IDPatente da ese orden y es el IDFamilia de
-- la familia de cada fila. Los permisos se leen con ToString = 1, por eso int y no bit.
CREATE TABLE Patente (
    IDPatente int NOT NULL PRIMARY KEY,
    Estado nvarchar(1) NULL,
    AdministrarClientes int NOT NULL DEFAULT 0,
    AdministrarReparaciones int NOT NULL DEFAULT 0,
    AdministrarEquipos int NOT NULL DEFAULT 0,
    AdministrarTareas int NOT NULL DEFAULT 0,
    AdministrarRepuestos int NOT NULL DEFAULT 0,
    IngresarReparaciones int NOT NULL DEFAULT 0,
    RealizarReparaciones int NOT NULL DEFAULT 0,
    InformeServicio int NOT NULL DEFAULT 0,
    InformePresupuesto int NOT NULL DEFAULT 0,
    InformeIngreso int NOT NULL DEFAULT 0,
    SeguridadBackup int NOT NULL DEFAULT 0,
    SeguridadUsuarios int NOT NULL DEFAULT 0,
    SeguridadPatentes int NOT NULL DEFAULT 0,
    SeguridadBitacora int NOT NULL DEFAULT 0
);

CREATE TABLE Claves (
    Usuario nvarchar(50) NULL,
    IDUsuario int NULL
);

-- Estado es una letra para las reparaciones ('D' deposito; 'S' y 'U' ocultan la reparacion de
-- la lista) y '1' para usuarios, familias y patentes, que se unen por Estados.Estado.
CREATE TABLE Estados (
    IDEstado int NOT NULL PRIMARY KEY,
    Estado nvarchar(1) NULL,
    Descripcion nvarchar(50) NULL
);

CREATE TABLE DigitosVerificadores (
    Tablas nvarchar(50) NULL,
    SDVH int NOT NULL DEFAULT 0
);

CREATE TABLE Bitacora (
    IDBitacora int NOT NULL PRIMARY KEY,
    Usuario nvarchar(50) NULL,
    Fecha nvarchar(50) NULL,
    Observacion nvarchar(max) NULL,
    IDEstado int NULL
);

-- Clientes

CREATE TABLE Clientes (
    IDCliente int NOT NULL PRIMARY KEY,
    RazonSocial nvarchar(50) NULL,
    IDEstado int NULL
);

CREATE TABLE DireccionClientes (
    IDDireccion int NOT NULL PRIMARY KEY,
    IDCliente int NULL,
    Calle nvarchar(50) NULL,
    Nro nvarchar(50) NULL,
    Dpto nvarchar(50) NULL,
    Piso nvarchar(50) NULL,
    Localidad nvarchar(50) NULL,
    Provincia nvarchar(50) NULL
);

CREATE TABLE ContactoClientes (
    IDContacto int NOT NULL PRIMARY KEY,
    IDCliente int NULL,
    Nombre nvarchar(50) NULL,
    Apellido nvarchar(50) NULL,
    Email nvarchar(50) NULL,
    Sector nvarchar(50) NULL
);

CREATE TABLE TelefonoClientes (
    IDTelefono int NOT NULL PRIMARY KEY,
    IDCliente int NULL,
    Tipo nvarchar(50) NULL,
    Numero nvarchar(50) NULL
);

CREATE TABLE DescuentoCliente (
    IDDescuentos int NOT NULL PRIMARY KEY,
    IDCliente int NULL,
    DescMO nvarchar(50) NULL,
    DescRep nvarchar(50) NULL
);

-- Equipos, repuestos y tareas

CREATE TABLE Equipos (
    IDEquipo int NOT NULL PRIMARY KEY,
    Modelo nvarchar(50) NULL,
    Descripcion nvarchar(max) NULL,
    IDEstado int NULL,
    BLOBData varbinary(max) NULL
);

CREATE TABLE EquiposCN (
    IDEquipoCN int NOT NULL PRIMARY KEY,
    IDEquipo int NULL,
    Codigo nvarchar(50) NULL
);

CREATE TABLE EquRep (
    IDRepuesto int NULL,
    IDEquipo int NULL
);

-- Stock y Compra no los escribe ningun INSERT y se leen sin control de NULL.
CREATE TABLE Repuestos (
    IDRepuesto int NOT NULL PRIMARY KEY,
    NroParte nvarchar(50) NULL,
    Descripcion nvarchar(max) NULL,
    IDEstado int NULL,
    IDEquipo int NULL,
    Stock int NOT NULL DEFAULT 0,
    Compra int NOT NULL DEFAULT 0,
    BLOBData varbinary(max) NULL
);

CREATE TABLE PrecioRepuesto (
    IDPrecio int NOT NULL PRIMARY KEY,
    IDRepuesto int NULL,
    IDEquipo int NULL,
    Costo nvarchar(50) NULL,
    Venta nvarchar(50) NULL,
    Fecha nvarchar(50) NULL,
    Multi nvarchar(50) NULL
);

CREATE TABLE RepuestosUtilizados (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Orden nvarchar(50) NULL,
    Serie nvarchar(50) NULL,
    NroParte nvarchar(50) NULL,
    Descripcion nvarchar(max) NULL,
    PrecioVenta nvarchar(50) NULL,
    Fecha nvarchar(50) NULL,
    IDEstado int NULL
);

CREATE TABLE SolicitudRepuestos (
    IDSolicitud int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NroParte nvarchar(50) NULL,
    Descripcion nvarchar(max) NULL,
    IDEquipo int NULL,
    Fecha nvarchar(50) NULL,
    Solicito nvarchar(50) NULL
);

CREATE TABLE TEMP_Repuestos (
    Orden nvarchar(50) NULL,
    Serie nvarchar(50) NULL,
    NroParte nvarchar(50) NULL,
    Descripcion nvarchar(max) NULL,
    PrecioVenta nvarchar(50) NULL
);

CREATE TABLE Tareas (
    IDTarea int NOT NULL PRIMARY KEY,
    IDEquipo int NULL,
    Descripcion nvarchar(max) NULL
);

-- Ordenes y reparaciones

CREATE TABLE OrdenServicio (
    IDOrden int NOT NULL PRIMARY KEY,
    Numero nvarchar(50) NULL,
    FechaIngreso nvarchar(50) NULL,
    Estado nvarchar(10) NULL,
    IDCliente int NULL
);

CREATE TABLE Reparaciones (
    IDReparacion int NOT NULL PRIMARY KEY,
    IDOrden int NULL,
    Serie nvarchar(50) NULL,
    IDEstado int NULL,
    IDEquipo int NULL,
    IDUsuario int NULL,
    Falla nvarchar(max) NULL,
    Observaciones nvarchar(max) NULL,
    Tarea nvarchar(max) NULL,
    ModeloCN nvarchar(50) NULL,
    Sector nvarchar(50) NULL,
    FechaReparacion nvarchar(50) NULL,
    Dolar nvarchar(50) NULL,
    ManoObra nvarchar(50) NULL,
    Repuestos nvarchar(50) NULL,
    TotalPesos nvarchar(50) NULL,
    TotalDolares nvarchar(50) NULL,
    Visto nvarchar(max) NULL,
    IDNPI int NULL,
    DVInforme int NOT NULL DEFAULT 0
);

CREATE TABLE NPI (
    IDNPI int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NPI nvarchar(50) NULL,
    Fecha nvarchar(50) NULL
);

CREATE TABLE Moneda (
    IDMoneda int NOT NULL PRIMARY KEY,
    Cotizacion nvarchar(50) NULL,
    Fecha nvarchar(50) NULL
);

CREATE TABLE ManoObra (
    IDManoObra int NOT NULL PRIMARY KEY,
    Dolares nvarchar(50) NULL,
    Fecha nvarchar(50) NULL
);

CREATE TABLE Movimientos (
    ID int NOT NULL PRIMARY KEY,
    Fecha nvarchar(50) NULL,
    PN nvarchar(50) NULL,
    Descripcion nvarchar(max) NULL,
    Cantidad int NULL,
    Estado nvarchar(50) NULL,
    Tipo nvarchar(50) NULL,
    Cliente nvarchar(50) NULL,
    Tecnico nvarchar(50) NULL,
    Serie nvarchar(50) NULL
);

CREATE TABLE IngresoMercaderia (
    ID int NOT NULL PRIMARY KEY
);

-- Tablas de ventas, leidas con la misma conexion

CREATE TABLE ClientesBAS (
    IDCliente int NOT NULL PRIMARY KEY,
    Nombre nvarchar(50) NULL,
    Fantasia nvarchar(50) NULL,
    Domicilio nvarchar(50) NULL,
    Localidad nvarchar(50) NULL,
    Telefono nvarchar(50) NULL,
    Email nvarchar(50) NULL,
    FechaAlta nvarchar(50) NULL,
    IDVendedor int NULL
);

CREATE TABLE Vendedor (
    Codigo int NOT NULL PRIMARY KEY,
    Nombre nvarchar(50) NULL
);

CREATE TABLE ContactosBAS (
    IDCliente int NULL,
    Nombre nvarchar(50) NULL,
    Email nvarchar(50) NULL,
    Observacion nvarchar(max) NULL,
    Telefono nvarchar(50) NULL
);

CREATE TABLE AEVentas (
    NUMERO int NULL
);

CREATE TABLE AEVentas_DESCRIPCION (
    ID int NOT NULL PRIMARY KEY,
    AE nvarchar(50) NULL,
    PN nvarchar(50) NULL,
    DESCRIPCION nvarchar(max) NULL,
    CANTIDAD int NULL,
    PRECIO nvarchar(50) NULL,
    IMPORTE nvarchar(50) NULL,
    FECHA nvarchar(50) NULL,
    ESTADO nvarchar(50) NULL
);

CREATE TABLE AE_Descripcion (
    AE nvarchar(50) NULL
);

-- Datos de referencia

-- Las descripciones son las que compara el codigo. 'S' (salida) queda para ENTREGADO: sale de
-- la lista de reparaciones y su serie puede volver a ingresar. 'U' queda para DESARME: sale de
-- la lista, pero su serie sigue en el taller (desarmado) y no puede ingresar de nuevo, porque
-- el control de series duplicadas solo excluye 'S'. El 3 es el estado '1' (activo) de
-- usuarios, familias y patentes.
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (1, 'A', 'APROBADO');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (2, 'D', 'DEPOSITO');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (3, '1', 'ACTIVO');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (5, 'P', 'PENDIENTE');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (6, 'R', 'REPARADO');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (7, 'S', 'ENTREGADO');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (8, 'Q', 'PRESUPUESTADO');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (9, 'N', 'DESAPROBADO');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (10, 'U', 'DESARME');
INSERT INTO Estados (IDEstado, Estado, Descripcion) VALUES (11, 'V', 'VISTO');

INSERT INTO Cargo (IDCargo, Descripcion) VALUES (1, 'Administrador');

INSERT INTO Familia (IDFamilia, TipoFamilia, Estado) VALUES (1, 'Tecnico', '1');
INSERT INTO Familia (IDFamilia, TipoFamilia, Estado) VALUES (2, 'Tecnico Supervisor', '1');
INSERT INTO Familia (IDFamilia, TipoFamilia, Estado) VALUES (3, 'Administrador', '1');
INSERT INTO Familia (IDFamilia, TipoFamilia, Estado) VALUES (4, 'Ventas', '1');
INSERT INTO Familia (IDFamilia, TipoFamilia, Estado) VALUES (5, 'Gerencia', '1');
INSERT INTO Familia (IDFamilia, TipoFamilia, Estado) VALUES (6, 'Asistente Comercial', '1');
INSERT INTO Familia (IDFamilia, TipoFamilia, Estado) VALUES (7, 'Soporte Tecnico', '1');

INSERT INTO Patente (IDPatente, Estado, AdministrarClientes, AdministrarReparaciones, AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora) VALUES (1, '1', 0, 0, 0, 1, 1, 1, 1, 1, 1, 1, 0, 0, 0, 0);
INSERT INTO Patente (IDPatente, Estado, AdministrarClientes, AdministrarReparaciones, AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora) VALUES (2, '1', 0, 1, 1, 1, 1, 1, 1, 1, 1, 1, 0, 0, 0, 0);
INSERT INTO Patente (IDPatente, Estado, AdministrarClientes, AdministrarReparaciones, AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora) VALUES (3, '1', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1);
INSERT INTO Patente (IDPatente, Estado, AdministrarClientes, AdministrarReparaciones, AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora) VALUES (4, '1', 1, 0, 0, 0, 0, 1, 0, 0, 1, 1, 0, 0, 0, 0);
INSERT INTO Patente (IDPatente, Estado, AdministrarClientes, AdministrarReparaciones, AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora) VALUES (5, '1', 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 0, 0, 0, 1);
INSERT INTO Patente (IDPatente, Estado, AdministrarClientes, AdministrarReparaciones, AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora) VALUES (6, '1', 1, 0, 0, 0, 0, 1, 0, 0, 1, 1, 0, 0, 0, 0);
INSERT INTO Patente (IDPatente, Estado, AdministrarClientes, AdministrarReparaciones, AdministrarEquipos, AdministrarTareas, AdministrarRepuestos, IngresarReparaciones, RealizarReparaciones, InformeServicio, InformePresupuesto, InformeIngreso, SeguridadBackup, SeguridadUsuarios, SeguridadPatentes, SeguridadBitacora) VALUES (7, '1', 0, 0, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 0, 1);

-- Usuario 1 (admin / admin): las reparaciones nuevas se graban con IDUsuario 1; IDEstado 3 y
-- su fila de DireccionUsuarios lo hacen aparecer en las listas de usuarios.
INSERT INTO Usuarios (IDUsuario, Nombre, Apellido, Email, Usuario, Clave, IDEstado, IDCargo, IDFamilia, DVH, Estado, Cargo, Idioma, Familia, Patente) VALUES (1, 'Administrador', 'SIGT', '', 'admin', 'admin', 3, 1, 3, 0, '1', 'Administrador', N'Español', 'Administrador', 'Administrador');
INSERT INTO DireccionUsuarios (IDDireccion, IDUsuario, Calle, Nro, Dpto, Piso, Localidad, Provincia) VALUES (1, 1, '', '', '', '', '', '');
INSERT INTO Claves (Usuario, IDUsuario) VALUES ('admin', 1);
INSERT INTO DigitosVerificadores (Tablas, SDVH) VALUES ('Usuarios', 0);

INSERT INTO Moneda (IDMoneda, Cotizacion, Fecha) VALUES (1, '18,00', '01/01/2014');
INSERT INTO ManoObra (IDManoObra, Dolares, Fecha) VALUES (1, '20,00', '01/01/2014');

-- FormRepuestos compara el Modelo en VB con "TODOS     " (10 caracteres), por eso va con blancos.
INSERT INTO Equipos (IDEquipo, Modelo, Descripcion, IDEstado) VALUES (1, 'TODOS     ', 'Todos los equipos', 1);

INSERT INTO Tareas (IDTarea, IDEquipo, Descripcion) VALUES (1, 1, 'Mano de Obra (1 hora)');
INSERT INTO Tareas (IDTarea, IDEquipo, Descripcion) VALUES (2, 1, 'Mano de Obra (2 horas)');
INSERT INTO Tareas (IDTarea, IDEquipo, Descripcion) VALUES (3, 1, 'Mano de Obra (3 horas)');

-- Con la tabla vacia MAX(CAST(Numero AS integer)+1) es NULL y la primera orden tendria Numero
-- ''; esta fila hace que la primera orden real sea la 1.
INSERT INTO OrdenServicio (IDOrden, Numero, FechaIngreso, Estado) VALUES (0, '0', '', 'A');
