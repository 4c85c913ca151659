CREATE TABLE [Empresas] (Nombre_Emp TEXT, Clave TEXT, Domicilio TEXT, Telefono TEXT, Descripcion TEXT);
CREATE TABLE [Empleados] (Id_Empleado INTEGER PRIMARY KEY AUTOINCREMENT, Nombre TEXT, Pass TEXT, Empresa TEXT);
CREATE TABLE [Clientes] (Id INTEGER PRIMARY KEY AUTOINCREMENT, Nombre TEXT, Domicilio TEXT, Telefono TEXT, Empresa TEXT);
CREATE TABLE [Productos] (Id INTEGER PRIMARY KEY AUTOINCREMENT, Producto TEXT, Precio REAL, Empresa TEXT);
CREATE TABLE [Ventas] (Id INTEGER PRIMARY KEY AUTOINCREMENT, Cliente TEXT, Empleado TEXT, Producto TEXT, Precio REAL, Empresa TEXT);
