-- The MariaDB schema of the database erp: the tables and columns that the given SQL of src/ and the
-- entity classes of src/modEntities read or write, and the rows the start needs.
SET NAMES utf8mb4;

-- personas: entities (people and organisations), clients, suppliers, places, phones, mails, the log.
CREATE TABLE pais (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT ''
);
CREATE TABLE provincia (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  pais_id INT NOT NULL DEFAULT 0
);
CREATE TABLE localidad (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  cp VARCHAR(20) NOT NULL DEFAULT '',
  provincia_id INT NOT NULL DEFAULT 0
);
CREATE TABLE entidad (
  id INT AUTO_INCREMENT PRIMARY KEY,
  apellido VARCHAR(150) NOT NULL DEFAULT '',
  nombre VARCHAR(150) NOT NULL DEFAULT '',
  domicilio VARCHAR(200) NOT NULL DEFAULT '',
  localidad_id INT NOT NULL DEFAULT 0,
  tipo_documento VARCHAR(20) NOT NULL DEFAULT '',
  nro_documento BIGINT NOT NULL DEFAULT 0,
  cuil VARCHAR(20) NOT NULL DEFAULT '',
  iva VARCHAR(50) NOT NULL DEFAULT '',
  sexo VARCHAR(20) NOT NULL DEFAULT '',
  estado_civil VARCHAR(30) NOT NULL DEFAULT '',
  fecha_nacimiento DATE NULL,
  mail VARCHAR(150) NOT NULL DEFAULT '',
  baja TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE caracteristica (
  id INT AUTO_INCREMENT PRIMARY KEY,
  tipo VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(200) NOT NULL DEFAULT ''
);
CREATE TABLE entidad_caracteristica (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id INT NOT NULL,
  caracteristica_id INT NOT NULL,
  KEY (entidad_id)
);
CREATE TABLE telefono (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id INT NOT NULL,
  tipo VARCHAR(30) NOT NULL DEFAULT '',
  cod_area VARCHAR(10) NOT NULL DEFAULT '',
  numero VARCHAR(30) NOT NULL DEFAULT '',
  horario_manana VARCHAR(50) NOT NULL DEFAULT '',
  horario_tarde VARCHAR(50) NOT NULL DEFAULT '',
  predeterminado TINYINT(1) NOT NULL DEFAULT 0,
  KEY (entidad_id)
);
CREATE TABLE mail (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id INT NOT NULL,
  email VARCHAR(150) NOT NULL DEFAULT '',
  KEY (entidad_id)
);
CREATE TABLE relacion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id_Origen INT NOT NULL,
  entidad_id_Destino INT NOT NULL,
  relacion VARCHAR(50) NOT NULL DEFAULT ''
);
CREATE TABLE cliente (
  entidad_id INT PRIMARY KEY,
  legajo VARCHAR(30) NOT NULL DEFAULT '',
  fecha_alta DATE NULL,
  cupo DECIMAL(15,2) NOT NULL DEFAULT 0,
  exdomicilio VARCHAR(200) NOT NULL DEFAULT '',
  domicilio_laboral VARCHAR(200) NOT NULL DEFAULT '',
  fecha_actualizacion DATE NULL,
  fecha_casamiento DATE NULL,
  valora VARCHAR(50) NOT NULL DEFAULT '',
  personalidad VARCHAR(100) NOT NULL DEFAULT '',
  sucursal_id INT NULL,
  profesion_id INT NULL,
  ocupacion_id INT NULL,
  estado_id INT NULL,
  usuario_id INT NULL,
  lista_precio_id INT NOT NULL DEFAULT 0,
  comision TINYINT(1) NOT NULL DEFAULT 0,
  trabajo_sector VARCHAR(100) NOT NULL DEFAULT '',
  trabajo_oficina VARCHAR(100) NOT NULL DEFAULT '',
  trabajo_localidad_id INT NOT NULL DEFAULT 0,
  fecha_ingreso_laboral DATE NULL
);
CREATE TABLE dato_crediticio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id INT NOT NULL,
  lugar_trabajo VARCHAR(150) NOT NULL DEFAULT '',
  ingresos DECIMAL(15,2) NOT NULL DEFAULT 0,
  observaciones TEXT NULL
);
CREATE TABLE cliente_categoria (
  id INT AUTO_INCREMENT PRIMARY KEY,
  categoria VARCHAR(100) NOT NULL DEFAULT '',
  padre_id INT NOT NULL DEFAULT 0,
  mayorista TINYINT(1) NOT NULL DEFAULT 0,
  moneda_impresion VARCHAR(20) NOT NULL DEFAULT '',
  importe_cuota DECIMAL(15,2) NOT NULL DEFAULT 0
);
CREATE TABLE cliente_cliente_cat (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id INT NOT NULL,
  cliente_categoria_id INT NOT NULL,
  KEY (entidad_id)
);
CREATE TABLE zona (
  id INT AUTO_INCREMENT PRIMARY KEY,
  codigo VARCHAR(20) NOT NULL DEFAULT '',
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  usuario_id INT NOT NULL DEFAULT 0,
  usuario_chofer_id INT NOT NULL DEFAULT 0
);
CREATE TABLE cliente_sucursal (
  id INT AUTO_INCREMENT PRIMARY KEY,
  cliente_id INT NOT NULL,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  direccion VARCHAR(200) NOT NULL DEFAULT '',
  localidad_id INT NOT NULL DEFAULT 0,
  zona_id INT NOT NULL DEFAULT 0,
  orden_preventa INT NOT NULL DEFAULT 0,
  orden_reparto INT NOT NULL DEFAULT 0,
  observaciones VARCHAR(250) NOT NULL DEFAULT '',
  baja TINYINT(1) NOT NULL DEFAULT 0,
  KEY (cliente_id)
);
CREATE TABLE cliente_usuario_sucursal (
  id INT AUTO_INCREMENT PRIMARY KEY,
  cliente_id INT NOT NULL,
  usuario_id INT NOT NULL,
  sucursal_id INT NOT NULL,
  empresa_id INT NOT NULL DEFAULT 0,
  adicionales TEXT NULL,
  KEY (cliente_id)
);
CREATE TABLE proveedor (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id INT NOT NULL,
  legajo VARCHAR(30) NOT NULL DEFAULT '',
  razon_social VARCHAR(200) NOT NULL DEFAULT '',
  fnombre VARCHAR(200) NOT NULL DEFAULT '',
  condicioniva VARCHAR(50) NOT NULL DEFAULT '',
  condimpgan VARCHAR(10) NOT NULL DEFAULT '',
  direccion_empresa VARCHAR(200) NOT NULL DEFAULT '',
  KEY (entidad_id)
);
CREATE TABLE proveedor_categoria (
  id INT AUTO_INCREMENT PRIMARY KEY,
  categoria VARCHAR(100) NOT NULL DEFAULT '',
  padre_id INT NOT NULL DEFAULT 0
);
CREATE TABLE proveedor_proveedor_categoria (
  id INT AUTO_INCREMENT PRIMARY KEY,
  proveedor_id INT NOT NULL,
  proveedor_categoria_id INT NOT NULL,
  KEY (proveedor_id)
);
CREATE TABLE proveedor_retencion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  proveedor_id INT NOT NULL,
  retencion_id INT NOT NULL
);
CREATE TABLE sector (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  tipo VARCHAR(30) NOT NULL DEFAULT '',
  sucursal_id INT NOT NULL DEFAULT 0
);
CREATE TABLE usuario_configuracion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  usuario_id INT NOT NULL,
  formulario VARCHAR(100) NOT NULL DEFAULT '',
  configuracion TEXT NULL
);
CREATE TABLE log_categoria (
  id INT AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(150) NOT NULL DEFAULT '',
  log_categoria_padre_id INT NOT NULL DEFAULT 0,
  orden INT NOT NULL DEFAULT 0,
  puntos DECIMAL(15,2) NOT NULL DEFAULT 0,
  baja TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE log (
  id INT AUTO_INCREMENT PRIMARY KEY,
  fechahora DATETIME NOT NULL,
  fechahora_supervisa DATETIME NULL,
  fechahora_audita DATETIME NULL,
  log TEXT NULL,
  log_categoria_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  usuario_supervisa_id INT NOT NULL DEFAULT 0,
  usuario_audita_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  tabla VARCHAR(64) NOT NULL DEFAULT '',
  registro_id INT NOT NULL DEFAULT 0
);
-- The value under a name in an adicionales column (a JSON object), as oLibroDiario's SQL reads it.
CREATE FUNCTION IF NOT EXISTS sfGetAdicional(adicionales TEXT, nombre VARCHAR(100)) RETURNS TEXT DETERMINISTIC
  RETURN JSON_UNQUOTE(JSON_EXTRACT(adicionales, CONCAT('$.', nombre)));
