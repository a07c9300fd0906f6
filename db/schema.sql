-- The MariaDB schema of the database erp: the tables and columns that the given SQL of src/ and the
-- entity classes of src/modEntities read or write, and the rows the start needs.
SET NAMES utf8mb4;

-- ventas: sales and invoicing
CREATE TABLE factura (
  id INT AUTO_INCREMENT PRIMARY KEY,
  proceso_id INT NOT NULL DEFAULT 0,
  anulado INT NOT NULL DEFAULT 0,
  entidad_id INT NOT NULL DEFAULT 0,
  proveedor_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  pto_vta_id INT NOT NULL DEFAULT 0,
  cliente_sucursal_id INT NOT NULL DEFAULT 0,
  caja_id INT NOT NULL DEFAULT 0,
  lista_precio_id INT NOT NULL DEFAULT 0,
  notacredito_id INT NOT NULL DEFAULT 0,
  fecha DATETIME NOT NULL,
  vencimiento DATE NULL,
  tipo_factura VARCHAR(30) NOT NULL DEFAULT '',
  tipo VARCHAR(5) NOT NULL DEFAULT '',
  nro_factura VARCHAR(30) NOT NULL DEFAULT '',
  conciliado TINYINT(1) NOT NULL DEFAULT 0,
  `real` TINYINT(1) NOT NULL DEFAULT 1,
  ticket_proforma VARCHAR(50) NOT NULL DEFAULT '',
  observacion TEXT NULL,
  id_web VARCHAR(50) NOT NULL DEFAULT '',
  json TEXT NULL,
  entrega_local TINYINT(1) NOT NULL DEFAULT 0,
  KEY (proceso_id), KEY (anulado), KEY (fecha), KEY (entidad_id)
);

CREATE TABLE factura_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  factura_id INT NOT NULL,
  producto_stk_id INT NOT NULL DEFAULT 0,
  producto_id INT NOT NULL DEFAULT 0,
  servicio_id INT NOT NULL DEFAULT 0,
  gasto_tipo_id INT NOT NULL DEFAULT 0,
  trabajo_precio_id INT NOT NULL DEFAULT 0,
  promocion_linea_id INT NOT NULL DEFAULT 0,
  orden_id INT NOT NULL DEFAULT 0,
  contrato_id INT NOT NULL DEFAULT 0,
  deposito_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  entidad_id INT NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  cod_bar VARCHAR(50) NOT NULL DEFAULT '',
  cantidad DECIMAL(18,4) NOT NULL DEFAULT 0,
  precio DECIMAL(18,4) NOT NULL DEFAULT 0,
  bonificacion DECIMAL(18,4) NOT NULL DEFAULT 0,
  iva DECIMAL(8,2) NOT NULL DEFAULT 0,
  suntuario DECIMAL(8,2) NOT NULL DEFAULT 0,
  interes DECIMAL(18,4) NOT NULL DEFAULT 0,
  costo DECIMAL(18,4) NOT NULL DEFAULT 0,
  vencimiento DATE NULL,
  cambio TINYINT(1) NOT NULL DEFAULT 0,
  KEY (factura_id)
);

CREATE TABLE factura_linea_precio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  factura_linea_id INT NOT NULL,
  tipo VARCHAR(50) NOT NULL DEFAULT '',
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  KEY (factura_linea_id)
);

CREATE TABLE factura_impuesto (
  id INT AUTO_INCREMENT PRIMARY KEY,
  factura_id INT NOT NULL,
  impuesto_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  KEY (factura_id)
);

CREATE TABLE factura_extra (
  id INT AUTO_INCREMENT PRIMARY KEY,
  factura_id INT NOT NULL,
  moneda_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  cotizacion DECIMAL(18,6) NOT NULL DEFAULT 1,
  KEY (factura_id)
);

CREATE TABLE hoja_ruta_comprobante (
  id INT AUTO_INCREMENT PRIMARY KEY,
  hoja_ruta_id INT NOT NULL DEFAULT 0,
  factura_id INT NOT NULL DEFAULT 0,
  nota_credito_id INT NOT NULL DEFAULT 0,
  recibo_id INT NOT NULL DEFAULT 0,
  estado VARCHAR(30) NOT NULL DEFAULT '',
  KEY (factura_id)
);

CREATE TABLE presupuesto (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nro_presupuesto VARCHAR(30) NOT NULL DEFAULT '',
  entidad_id INT NOT NULL DEFAULT 0,
  cliente_sucursal_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  forma_pago_id INT NOT NULL DEFAULT 0,
  lista_precio_id INT NOT NULL DEFAULT 0,
  vehiculo_id INT NOT NULL DEFAULT 0,
  equipo_id INT NOT NULL DEFAULT 0,
  fechahora DATETIME NOT NULL,
  vencimiento VARCHAR(50) NOT NULL DEFAULT '',
  observaciones TEXT NULL
);

CREATE TABLE presupuesto_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  presupuesto_id INT NOT NULL,
  producto_id INT NOT NULL DEFAULT 0,
  codigo VARCHAR(50) NOT NULL DEFAULT '',
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  detalle TEXT NULL,
  cantidad DECIMAL(18,4) NOT NULL DEFAULT 0,
  precio DECIMAL(18,4) NOT NULL DEFAULT 0,
  descuento DECIMAL(8,2) NOT NULL DEFAULT 0,
  iva DECIMAL(8,2) NOT NULL DEFAULT 0,
  cant_bultos DECIMAL(18,4) NOT NULL DEFAULT 0,
  magnitud VARCHAR(30) NOT NULL DEFAULT '',
  KEY (presupuesto_id)
);

CREATE TABLE pto_vta (
  id INT AUTO_INCREMENT PRIMARY KEY,
  sucursal_id INT NOT NULL DEFAULT 0,
  nro INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  factura_electronica_tipo_id INT NOT NULL DEFAULT 0
);

CREATE TABLE lista_precio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  lista_precio_depende_id INT NOT NULL DEFAULT 0
);

CREATE TABLE pedido (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nro VARCHAR(30) NOT NULL DEFAULT '',
  cliente_sucursal_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  fechahora DATETIME NOT NULL,
  observaciones TEXT NULL
);

CREATE TABLE pedido_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  pedido_id INT NOT NULL,
  factura_linea_id INT NOT NULL DEFAULT 0,
  producto_stk_id INT NOT NULL DEFAULT 0,
  cantidad DECIMAL(18,4) NOT NULL DEFAULT 0,
  precio DECIMAL(18,4) NOT NULL DEFAULT 0,
  bonificacion DECIMAL(18,4) NOT NULL DEFAULT 0,
  KEY (pedido_id), KEY (factura_linea_id)
);

CREATE TABLE hoja_ruta (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nro VARCHAR(30) NOT NULL DEFAULT '',
  chofer_id INT NOT NULL DEFAULT 0,
  vehiculo_id INT NOT NULL DEFAULT 0,
  fecha_despachada DATETIME NULL,
  descarga_validada TINYINT(1) NOT NULL DEFAULT 0,
  liquidada TINYINT(1) NOT NULL DEFAULT 0
);
