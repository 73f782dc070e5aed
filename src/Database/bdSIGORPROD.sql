-- bdSIGORPROD: the database of MinoDor (SQL Server, T-SQL). Tables in the column order Conexion.vb relies on
-- (insert ... values without the identity column, select * read by position), then the rows the program cannot create.
-- The SQL Server stand-in (stubs/SqlServer) runs this file on its first start.
CREATE DATABASE bdSIGORPROD;
GO
USE bdSIGORPROD;
GO
CREATE TABLE perfil (
    idPerfil int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombrePerfil varchar(50) NOT NULL
);
CREATE TABLE formularios (
    idFormulario int NOT NULL PRIMARY KEY,
    nombreFormulario varchar(100) NOT NULL
);
CREATE TABLE permisos (
    idPermiso int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFormulario int NOT NULL,
    idPerfil int NOT NULL,
    permitir bit NOT NULL
);
CREATE TABLE usuario (
    idUsuario int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombreUsuario varchar(50) NOT NULL UNIQUE,
    nombreCompleto varchar(100) NULL,
    idPerfil int NOT NULL,
    telefono varchar(30) NULL,
    correo varchar(100) NULL,
    contrasena varchar(100) NULL,
    foto image NULL
);
CREATE TABLE mdepartamento (
    idDepartamento int NOT NULL PRIMARY KEY,
    nombreDepartamento varchar(60) NOT NULL
);
CREATE TABLE mciudad (
    idCiudad int NOT NULL PRIMARY KEY,
    idDepartamento int NOT NULL,
    nombreCiudad varchar(60) NOT NULL
);
CREATE TABLE empresa (
    idEmpresa int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nitRut varchar(30) NULL,
    nombreEmpresa varchar(100) NULL,
    direccion varchar(200) NULL,
    telefono varchar(30) NULL,
    otroTelefono varchar(30) NULL,
    fax varchar(30) NULL,
    movil varchar(30) NULL,
    idCiudad int NULL,
    idDepartamento int NULL,
    paginaWeb varchar(200) NULL,
    email varchar(100) NULL,
    slogan varchar(200) NULL,
    foto image NULL
);
CREATE TABLE tipo (
    idTipo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombreTipo varchar(100) NOT NULL UNIQUE
);
CREATE TABLE presentacion (
    idPresentacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombrePresentacion varchar(100) NOT NULL UNIQUE
);
CREATE TABLE ubicacion (
    idUbicacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    nombreUbicacion varchar(100) NOT NULL
);
CREATE TABLE producto (
    idProducto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    codProducto varchar(50) NULL,
    nombreProducto varchar(200) NULL,
    idTipo int NULL,
    cantidad int NULL,
    descripcion varchar(500) NULL,
    idPresentacion int NULL,
    foto image NULL,
    idUbicacion int NULL,
    idEmpresa int NULL
);
CREATE TABLE venta (
    idVenta int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fechaVenta datetime NULL,
    idProducto int NULL,
    cantidad int NULL,
    idEmpresa int NULL
);
CREATE TABLE compra (
    idCompra int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fechaCompra datetime NULL,
    idProducto int NULL,
    cantidad int NULL,
    idEmpresa int NULL
);
CREATE TABLE historial (
    idHistorial int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    fecha datetime NULL,
    nombreUsuario varchar(50) NULL,
    nombreCompleto varchar(100) NULL,
    nivel varchar(50) NULL,
    descripcion varchar(500) NULL
);
GO
-- Profile 1 gets every permission; the first user (frmNuevoUsuario) takes the first profile.
INSERT INTO perfil (nombrePerfil) VALUES ('Administrador');
-- idFormulario k is the k-th flag of Permisos.vb (editarServidor, the 43rd, has none).
INSERT INTO formularios (idFormulario, nombreFormulario) VALUES
 (1,'Crear Empresa'),(2,'Modificar Empresa'),(3,'Eliminar Empresa'),
 (4,'Crear Articulo'),(5,'Editar Articulo'),(6,'Eliminar Articulo'),(7,'Imprimir Articulos'),
 (8,'Crear Salida'),(9,'Imprimir Salidas'),(10,'Crear Entrada'),(11,'Imprimir Entradas'),
 (12,'Crear Tipo'),(13,'Editar Tipo'),(14,'Eliminar Tipo'),(15,'Imprimir Tipos'),
 (16,'Crear Presentacion'),(17,'Editar Presentacion'),(18,'Eliminar Presentacion'),(19,'Imprimir Presentaciones'),
 (20,'Crear Ubicacion'),(21,'Editar Ubicacion'),(22,'Eliminar Ubicacion'),(23,'Imprimir Ubicaciones'),
 (24,'Listado de Existencias'),(25,'Articulos por Tipo'),(26,'Articulos por Presentacion'),(27,'Articulos por Ubicacion'),
 (28,'Salidas por Periodo'),(29,'Salidas por Articulo'),(30,'Entradas por Periodo'),(31,'Entradas por Articulo'),
 (32,'Exportar a Excel'),(33,'Importar desde Excel'),(34,'Exportar Backup'),(35,'Importar Backup'),
 (36,'Crear Usuario'),(37,'Editar Usuario'),(38,'Eliminar Usuario'),
 (39,'Crear Perfil'),(40,'Editar Perfil'),(41,'Eliminar Perfil'),(42,'Editar Permisos');
INSERT INTO permisos (idFormulario, idPerfil, permitir)
 SELECT idFormulario, 1, 1 FROM formularios ORDER BY idFormulario;
-- Departments and cities with their DANE codes.
INSERT INTO mdepartamento (idDepartamento, nombreDepartamento) VALUES
 (5,'Antioquia'),(8,'Atlantico'),(11,'Bogota D.C.'),(68,'Santander'),(76,'Valle del Cauca');
INSERT INTO mciudad (idCiudad, idDepartamento, nombreCiudad) VALUES
 (5001,5,'Medellin'),(5088,5,'Bello'),(5266,5,'Envigado'),(8001,8,'Barranquilla'),
 (11001,11,'Bogota'),(68001,68,'Bucaramanga'),(76001,76,'Cali');
GO
