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
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  baja TINYINT(1) NOT NULL DEFAULT 0,
  adicional TEXT NULL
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
  observaciones VARCHAR(200) NOT NULL DEFAULT '',
  KEY (entidad_id)
);
CREATE TABLE mail (
  id INT AUTO_INCREMENT PRIMARY KEY,
  entidad_id INT NOT NULL,
  email VARCHAR(150) NOT NULL DEFAULT '',
  contacto VARCHAR(150) NOT NULL DEFAULT '',
  KEY (entidad_id)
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
  cliente_titulo VARCHAR(100) NOT NULL DEFAULT '',
  fecha_ingreso_laboral DATE NULL
);
-- A client's profession and the day it is celebrated.
CREATE TABLE profesion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  profesion VARCHAR(100) NOT NULL DEFAULT '',
  fecha_celebracion DATE NULL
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
  importe_cuota DECIMAL(15,2) NOT NULL DEFAULT 0,
  obligatorio_como_unida TINYINT(1) NOT NULL DEFAULT 0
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
  usuario_chofer_id INT NOT NULL DEFAULT 0,
  baja TINYINT(1) NOT NULL DEFAULT 0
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
  principal TINYINT(1) NOT NULL DEFAULT 0,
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
-- telui (modPermisos): named authorizations and the users they are granted to.
CREATE TABLE autorizacion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL,
  descripcion VARCHAR(255) NULL,
  UNIQUE KEY uk_autorizacion_nombre (nombre)
);

CREATE TABLE usuario_autorizado (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  autorizacion_id INT NOT NULL,
  usuario_id INT NOT NULL,
  KEY ix_usuario_autorizado (autorizacion_id, usuario_id)
);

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
  condicion_iva_id INT NOT NULL DEFAULT 0,
  tipo_comprobante_id INT NOT NULL DEFAULT 0,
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
  cant_bultos DECIMAL(18,4) NOT NULL DEFAULT 0,
  producto_unidad_mult DECIMAL(18,4) NOT NULL DEFAULT 1,
  adicional TEXT NULL,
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
  adicional TEXT NULL,
  KEY (presupuesto_id)
);
CREATE TABLE equipo_estado_presupuesto (id INT AUTO_INCREMENT PRIMARY KEY, equipo_estado_id INT NOT NULL DEFAULT 0, presupuesto_id INT NOT NULL DEFAULT 0, KEY (presupuesto_id));
CREATE TABLE vehiculo_estado_presupuesto (id INT AUTO_INCREMENT PRIMARY KEY, vehiculo_estado_id INT NOT NULL DEFAULT 0, presupuesto_id INT NOT NULL DEFAULT 0, KEY (presupuesto_id));

CREATE TABLE pto_vta (
  id INT AUTO_INCREMENT PRIMARY KEY,
  sucursal_id INT NOT NULL DEFAULT 0,
  nro INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  factura_electronica_tipo_id INT NOT NULL DEFAULT 0,
  producto_comision_id INT NOT NULL DEFAULT 0,
  conciliado TINYINT(1) NOT NULL DEFAULT 0,
  baja TINYINT(1) NOT NULL DEFAULT 0,
  adicional TEXT NULL
);

CREATE TABLE factura_electronica (
  id INT AUTO_INCREMENT PRIMARY KEY,
  factura_id INT NOT NULL,
  fe_CodigoTipoComprobante INT NOT NULL DEFAULT 0,
  fe_NumeroPuntoVenta INT NOT NULL DEFAULT 0,
  fe_NumeroComprobante BIGINT NOT NULL DEFAULT 0,
  DocTipoCodigo INT NOT NULL DEFAULT 0,
  fe_NumeroDocumento VARCHAR(20) NOT NULL DEFAULT '',
  fe_FechaCbte DATE NULL,
  fe_FechaServicioDesde DATE NULL,
  fe_FechaServicioHasta DATE NULL,
  fe_FchVtoPago DATE NULL,
  fe_Mon VARCHAR(3) NOT NULL DEFAULT 'PES',
  fe_MonCtz DECIMAL(18,6) NOT NULL DEFAULT 1,
  fe_CAE VARCHAR(20) NOT NULL DEFAULT '',
  fe_CAEVto DATE NULL,
  KEY (factura_id)
);

CREATE TABLE lista_precio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  lista_precio_depende_id INT NOT NULL DEFAULT 0,
  baja TINYINT(1) NOT NULL DEFAULT 0
);

CREATE TABLE tipo_comprobante (
  id INT AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(60) NOT NULL DEFAULT '',
  letra VARCHAR(5) NOT NULL DEFAULT ''
);

CREATE TABLE condicion_iva (
  id INT AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  afip_id INT NOT NULL DEFAULT 0
);

CREATE TABLE convenio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0
);

CREATE TABLE afip_tablas (
  id INT AUTO_INCREMENT PRIMARY KEY,
  codigo VARCHAR(20) NOT NULL DEFAULT '',
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  adicional TEXT NULL
);

CREATE TABLE servicio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  tipo VARCHAR(255) NOT NULL DEFAULT '',
  aplicable VARCHAR(100) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0,
  cuenta_items_id INT NOT NULL DEFAULT 0,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  es_mov_intermedio TINYINT(1) NOT NULL DEFAULT 0,
  suma_intereses_tarjeta TINYINT(1) NOT NULL DEFAULT 0
);

CREATE TABLE factura_servicio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  factura_id INT NOT NULL DEFAULT 0,
  servicio_id INT NOT NULL DEFAULT 0,
  condicion_iva_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  KEY (factura_id)
);

CREATE TABLE comision (
  id INT AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  porcentaje DECIMAL(8,2) NOT NULL DEFAULT 0,
  fijo DECIMAL(18,4) NOT NULL DEFAULT 0
);

CREATE TABLE comision_rubro (
  id INT AUTO_INCREMENT PRIMARY KEY,
  comision_id INT NOT NULL DEFAULT 0,
  rubro_id INT NOT NULL DEFAULT 0,
  KEY (comision_id)
);

CREATE TABLE comision_servicio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  comision_id INT NOT NULL DEFAULT 0,
  servicio_id INT NOT NULL DEFAULT 0,
  KEY (comision_id)
);

CREATE TABLE comision_lista_precio (
  id INT AUTO_INCREMENT PRIMARY KEY,
  comision_id INT NOT NULL DEFAULT 0,
  lista_precio_id INT NOT NULL DEFAULT 0,
  KEY (comision_id)
);

CREATE TABLE usuario_comision (
  id INT AUTO_INCREMENT PRIMARY KEY,
  usuario_id INT NOT NULL DEFAULT 0,
  comision_id INT NOT NULL DEFAULT 0,
  KEY (usuario_id)
);

CREATE TABLE comision_devengada (
  id INT AUTO_INCREMENT PRIMARY KEY,
  comision_id INT NOT NULL DEFAULT 0,
  factura_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  total_calculo DECIMAL(18,4) NOT NULL DEFAULT 0,
  KEY (factura_id)
);

CREATE TABLE prefactura (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nro_prefactura VARCHAR(30) NOT NULL DEFAULT '',
  tipo_factura VARCHAR(30) NOT NULL DEFAULT '',
  entidad_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  pto_vta_id INT NOT NULL DEFAULT 0,
  cliente_sucursal_id INT NOT NULL DEFAULT 0,
  lista_precio_id INT NOT NULL DEFAULT 0,
  comunicacion_linea_id INT NOT NULL DEFAULT 0,
  anulado INT NOT NULL DEFAULT 0,
  conciliado TINYINT(1) NOT NULL DEFAULT 0,
  `real` TINYINT(1) NOT NULL DEFAULT 1,
  fecha DATETIME NOT NULL,
  KEY (fecha)
);

CREATE TABLE prefactura_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  prefactura_id INT NOT NULL,
  producto_id INT NOT NULL DEFAULT 0,
  producto_stk_id INT NOT NULL DEFAULT 0,
  servicio_id INT NOT NULL DEFAULT 0,
  deposito_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  cod_bar VARCHAR(50) NOT NULL DEFAULT '',
  cantidad DECIMAL(18,4) NOT NULL DEFAULT 0,
  precio DECIMAL(18,4) NOT NULL DEFAULT 0,
  bonificacion DECIMAL(18,4) NOT NULL DEFAULT 0,
  iva DECIMAL(8,2) NOT NULL DEFAULT 0,
  promocion_linea_id INT NOT NULL DEFAULT 0,
  KEY (prefactura_id)
);

CREATE TABLE prefactura_pago (
  id INT AUTO_INCREMENT PRIMARY KEY,
  prefactura_id INT NOT NULL,
  forma_pago_id INT NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 1,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  recargo DECIMAL(18,4) NOT NULL DEFAULT 0,
  cuotas INT NOT NULL DEFAULT 0,
  KEY (prefactura_id)
);

CREATE TABLE regla_aplica (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  baja TINYINT(1) NOT NULL DEFAULT 0
);

CREATE TABLE regla (
  id INT AUTO_INCREMENT PRIMARY KEY,
  regla_aplica_id INT NOT NULL DEFAULT 0,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  color VARCHAR(30) NOT NULL DEFAULT ''
);

CREATE TABLE regla_campo (
  id INT AUTO_INCREMENT PRIMARY KEY,
  regla_aplica_id INT NOT NULL DEFAULT 0,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  tipo VARCHAR(20) NOT NULL DEFAULT '',
  descripcion VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE regla_condicion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  regla_id INT NOT NULL DEFAULT 0,
  regla_campo_id INT NOT NULL DEFAULT 0,
  operador VARCHAR(20) NOT NULL DEFAULT '',
  valor VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE formulario_configuracion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre_form VARCHAR(100) NOT NULL DEFAULT '',
  configuracion TEXT NULL
);

CREATE TABLE promocion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  empresa_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  aplicable VARCHAR(60) NOT NULL DEFAULT '',
  bonificacion TINYINT(1) NOT NULL DEFAULT 1,
  cuenta_id INT NOT NULL DEFAULT 0,
  cuenta_recargo_id INT NOT NULL DEFAULT 0,
  fecha_inicio DATE NULL,
  fecha_fin DATE NULL
);

CREATE TABLE promocion_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  promocion_id INT NOT NULL DEFAULT 0,
  producto_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  tipo VARCHAR(20) NOT NULL DEFAULT '',
  descuento DECIMAL(18,4) NOT NULL DEFAULT 0,
  KEY (producto_id)
);

CREATE TABLE salutacion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  tipo VARCHAR(30) NOT NULL DEFAULT '',
  texto TEXT NULL
);

CREATE TABLE salutacion_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  salutacion_id INT NOT NULL DEFAULT 0,
  cliente_id INT NOT NULL DEFAULT 0,
  numero INT NOT NULL DEFAULT 0,
  fecha_salutacion DATE NULL
);

-- contab: accounting, cash and payments.
CREATE TABLE cuenta (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  madre_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  moneda_id INT NOT NULL DEFAULT 1,
  tipo_cuenta INT NOT NULL DEFAULT 0,
  imputable TINYINT(1) NOT NULL DEFAULT 1,
  ingreso INT NOT NULL DEFAULT 0,
  acobrar INT NOT NULL DEFAULT 0,
  impuesto INT NOT NULL DEFAULT 0,
  bonificacion INT NOT NULL DEFAULT 0,
  recargo INT NOT NULL DEFAULT 0,
  pagoVale INT NOT NULL DEFAULT 0
);
CREATE TABLE moneda (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(60) NOT NULL DEFAULT '',
  simbolo VARCHAR(10) NOT NULL DEFAULT '$',
  cotizacion DECIMAL(18,6) NOT NULL DEFAULT 1,
  moneda_base_id INT NOT NULL DEFAULT 0,
  moneda_depende_id INT NOT NULL DEFAULT 0,
  orden INT NOT NULL DEFAULT 0
);
CREATE TABLE moneda_historico (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  moneda_id INT NOT NULL,
  cotizacion DECIMAL(18,6) NOT NULL DEFAULT 1,
  usuario_id INT NOT NULL DEFAULT 0,
  fechahora DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP
);
CREATE TABLE proceso_cat (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100) NOT NULL DEFAULT ''
);
CREATE TABLE proceso (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  proceso_id INT NOT NULL DEFAULT 0,
  proceso_cat_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  caja_operacion_id INT NOT NULL DEFAULT 0,
  fechahora DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  fecha_operacion DATETIME NULL,
  comprobante VARCHAR(60) NOT NULL DEFAULT '',
  observacion VARCHAR(500) NOT NULL DEFAULT ''
);
CREATE TABLE libro_diario (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  proceso_id INT NOT NULL,
  cuenta_id INT NOT NULL,
  entidad_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 1,
  debe DECIMAL(18,4) NOT NULL DEFAULT 0,
  haber DECIMAL(18,4) NOT NULL DEFAULT 0,
  vencimiento DATETIME NULL,
  comprobante VARCHAR(60) NOT NULL DEFAULT '',
  cuota INT NOT NULL DEFAULT 1,
  cuotas INT NOT NULL DEFAULT 1,
  conciliado TINYINT(1) NOT NULL DEFAULT 1,
  reg_real TINYINT(1) NOT NULL DEFAULT 1,
  referencia VARCHAR(100) NOT NULL DEFAULT '',
  adicionales TEXT NULL,
  KEY (proceso_id), KEY (cuenta_id), KEY (entidad_id)
);
CREATE TABLE banco_conciliacion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  libro_diario_id INT NOT NULL,
  banco_conciliado DATETIME NULL
);
CREATE TABLE libro_iva (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  periodo DATE NULL,
  tipo VARCHAR(20) NOT NULL DEFAULT '',
  sucursal_id INT NOT NULL DEFAULT 0
);
CREATE TABLE libro_iva_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  libro_iva_id INT NOT NULL,
  libro_diario_id INT NOT NULL
);
CREATE TABLE forma_pago (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  tipo VARCHAR(30) NOT NULL DEFAULT '',
  aplicable VARCHAR(100) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 1,
  orden INT NOT NULL DEFAULT 0,
  comprobante_caja_adic TINYINT(1) NOT NULL DEFAULT 0,
  activo TINYINT(1) NOT NULL DEFAULT 1
);
CREATE TABLE forma_pago_sucursal (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  forma_pago_id INT NOT NULL,
  sucursal_id INT NOT NULL
);
CREATE TABLE impuesto (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  tipo VARCHAR(20) NOT NULL DEFAULT '',
  grupo VARCHAR(20) NOT NULL DEFAULT '',
  valor DECIMAL(10,4) NOT NULL DEFAULT 0,
  cuenta_id INT NOT NULL DEFAULT 0,
  orden INT NOT NULL DEFAULT 0,
  es_retencion TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE retencion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0,
  empresa_id INT NULL,
  alicuota DECIMAL(10,4) NOT NULL DEFAULT 0,
  alicuota_no_inscripto DECIMAL(10,4) NOT NULL DEFAULT 0,
  minimo_no_imponible DECIMAL(18,2) NOT NULL DEFAULT 0
);
CREATE TABLE centro_costo (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  entidad_id INT NOT NULL DEFAULT 0
);
CREATE TABLE gasto_tipo (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  pertenece VARCHAR(60) NOT NULL DEFAULT '',
  tipo VARCHAR(60) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0,
  centro_costo_id INT NOT NULL DEFAULT 0
);
CREATE TABLE gasto (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  proceso_id INT NOT NULL DEFAULT 0,
  proveedor_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  tarjeta_percepcion_id INT NOT NULL DEFAULT 0,
  fecha DATETIME NULL,
  vencimiento DATETIME NULL,
  tipo VARCHAR(10) NOT NULL DEFAULT '',
  comprobante VARCHAR(60) NOT NULL DEFAULT '',
  descripcion VARCHAR(500) NOT NULL DEFAULT '',
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE gasto_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  gasto_id INT NOT NULL,
  gasto_tipo_id INT NOT NULL DEFAULT 0,
  impuesto_id INT NOT NULL DEFAULT 0,
  centro_costo_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  cantidad DECIMAL(18,4) NOT NULL DEFAULT 1,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  iva DECIMAL(10,4) NOT NULL DEFAULT 0
);
CREATE TABLE caja (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  sucursal_id INT NOT NULL DEFAULT 0,
  rubro_padre_id INT NOT NULL DEFAULT 0,
  fecha_baja DATETIME NULL
);
CREATE TABLE caja_operacion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  caja_id INT NOT NULL,
  nro_caja_operacion INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  usuario_cierre_id INT NOT NULL DEFAULT 0,
  apertura DATETIME NULL,
  cierre DATETIME NULL
);
CREATE TABLE caja_forma_pago (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  caja_operacion_id INT NOT NULL,
  forma_pago_id INT NOT NULL,
  transferencia_linea_id INT NOT NULL DEFAULT 0,
  tipo VARCHAR(20) NOT NULL DEFAULT '',
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  denominaciones TEXT NULL,
  adicional TEXT NULL
);
CREATE TABLE billete (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  moneda_id INT NOT NULL DEFAULT 1,
  denominacion DECIMAL(18,2) NOT NULL DEFAULT 0,
  nro_serie VARCHAR(60) NOT NULL DEFAULT ''
);
CREATE TABLE billete_movimiento (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  billete_id INT NOT NULL,
  proceso_id INT NOT NULL DEFAULT 0,
  tipo VARCHAR(20) NOT NULL DEFAULT ''
);
CREATE TABLE transferencia (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_transferencia INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  proceso_recibido_id INT NOT NULL DEFAULT 0,
  sucursal_origen_id INT NOT NULL DEFAULT 0,
  sucursal_destino_id INT NOT NULL DEFAULT 0,
  usuario_origen_id INT NOT NULL DEFAULT 0,
  observacion VARCHAR(500) NOT NULL DEFAULT '',
  KEY (proceso_id), KEY (proceso_recibido_id)
);
CREATE TABLE transferencia_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  transferencia_id INT NOT NULL,
  cuenta_id INT NOT NULL DEFAULT 0,
  pago_cuenta_id INT NOT NULL DEFAULT 0,
  cheque_id INT NOT NULL DEFAULT 0,
  pago_tarjeta_id INT NOT NULL DEFAULT 0,
  pago_vale_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  comprobante VARCHAR(60) NOT NULL DEFAULT ''
);
CREATE TABLE cheque (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_cheque VARCHAR(30) NOT NULL DEFAULT '',
  banco VARCHAR(100) NOT NULL DEFAULT '',
  pertenece VARCHAR(20) NOT NULL DEFAULT '',
  banco_sucursal_cuenta_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  vencimiento DATETIME NULL,
  fecha_cobro DATETIME NULL,
  entidad_id INT NOT NULL DEFAULT 0
);
CREATE TABLE cheque_movimiento (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  cheque_id INT NOT NULL,
  libro_diario_id INT NOT NULL DEFAULT 0,
  pago_id INT NOT NULL DEFAULT 0,
  pago_prov_id INT NOT NULL DEFAULT 0
);
CREATE TABLE banco_sucursal (
  id INT NOT NULL PRIMARY KEY,
  banco_id INT NOT NULL DEFAULT 0,
  nombre VARCHAR(100) NOT NULL DEFAULT ''
);
CREATE TABLE banco_sucursal_cuenta (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  banco_sucursal_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  nro_cuenta VARCHAR(60) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0,
  empresa_id INT NOT NULL DEFAULT 0,
  tipo VARCHAR(30) NOT NULL DEFAULT ''
);
CREATE TABLE banco_operacion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  proceso_id INT NOT NULL DEFAULT 0,
  banco_sucursal_cuenta_origen_id INT NOT NULL DEFAULT 0,
  banco_sucursal_cuenta_destino_id INT NOT NULL DEFAULT 0
);
CREATE TABLE banco_gasto (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  proceso_id INT NOT NULL DEFAULT 0,
  banco_sucursal_cuenta_id INT NOT NULL DEFAULT 0,
  fecha DATETIME NULL
);
CREATE TABLE banco_gasto_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  banco_gasto_id INT NOT NULL,
  proceso_id INT NOT NULL DEFAULT 0,
  gasto_tipo_id INT NOT NULL DEFAULT 0,
  impuesto_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE tarjeta (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  cuit VARCHAR(20) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0
);
CREATE TABLE tarjeta_cobro (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tarjeta_id INT NOT NULL,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  cuota INT NOT NULL DEFAULT 1
);
CREATE TABLE trabajo (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  rubro_id INT NOT NULL DEFAULT 0
);
CREATE TABLE trabajo_precio (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  trabajo_id INT NOT NULL DEFAULT 0,
  precio DECIMAL(18,4) NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 1,
  observacion VARCHAR(500) NOT NULL DEFAULT '',
  descripcion VARCHAR(200) NOT NULL DEFAULT ''
);
CREATE TABLE tarjeta_cuenta (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tarjeta_id INT NOT NULL DEFAULT 0,
  tarjeta_cobro_id INT NOT NULL DEFAULT 0,
  cuenta_id INT NOT NULL DEFAULT 0,
  plan_cuotas INT NOT NULL DEFAULT 1,
  coeficiente DECIMAL(10,6) NOT NULL DEFAULT 1
);
CREATE TABLE tarjeta_percepcion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  tipo VARCHAR(30) NOT NULL DEFAULT '',
  cuenta_id INT NOT NULL DEFAULT 0
);
CREATE TABLE tarjeta_liquidacion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tarjeta_id INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  nro_liquidacion VARCHAR(30) NOT NULL DEFAULT '',
  nro_establecimiento VARCHAR(30) NOT NULL DEFAULT '',
  fecha DATETIME NULL,
  fechapago DATETIME NULL
);
CREATE TABLE tarjeta_liquidacion_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tarjeta_liquidacion_id INT NOT NULL,
  pago_tarjeta_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE tarjeta_liquidacion_gasto (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tarjeta_liquidacion_id INT NOT NULL DEFAULT 0,
  pago_tarjeta_id INT NOT NULL DEFAULT 0,
  tarjeta_percepcion_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE tarjeta_liquidacion_gasto_extra (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tarjeta_liquidacion_id INT NOT NULL,
  gasto_tipo_id INT NOT NULL DEFAULT 0,
  impuesto_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE tarjeta_plastico (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tarjeta_id INT NOT NULL DEFAULT 0,
  nro VARCHAR(30) NOT NULL DEFAULT '',
  descripcion VARCHAR(100) NOT NULL DEFAULT ''
);
CREATE TABLE lote (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_lote INT NOT NULL DEFAULT 0,
  tarjeta_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  caja_id INT NOT NULL DEFAULT 0,
  fecha DATETIME NULL,
  estado VARCHAR(5) NOT NULL DEFAULT 'A',
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE operacion_moneda (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_operacion INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  proceso_anulado_id INT NOT NULL DEFAULT 0,
  entidad_id INT NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 1,
  fecha DATETIME NULL,
  iva DECIMAL(10,4) NOT NULL DEFAULT 0,
  suntuario DECIMAL(10,4) NOT NULL DEFAULT 0,
  observacion VARCHAR(500) NOT NULL DEFAULT ''
);
CREATE TABLE operacion_moneda_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  operacion_moneda_id INT NOT NULL,
  moneda_id INT NOT NULL DEFAULT 1,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  cotizacion DECIMAL(18,6) NOT NULL DEFAULT 1
);
CREATE TABLE cred_deb (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  factura_id INT NOT NULL DEFAULT 0,
  factura_linea_id INT NOT NULL DEFAULT 0,
  cred_deb_linea_id INT NOT NULL DEFAULT 0,
  cred_deb_origen_id INT NOT NULL DEFAULT 0,
  vendedor_id INT NOT NULL DEFAULT 0
);
CREATE TABLE cred_deb_origen (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tipo VARCHAR(30) NOT NULL DEFAULT '',
  factura_id INT NOT NULL DEFAULT 0
);
CREATE TABLE recibo (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_recibo INT NOT NULL DEFAULT 0,
  tipo VARCHAR(10) NOT NULL DEFAULT '',
  proceso_id INT NOT NULL DEFAULT 0,
  anulado INT NULL,
  cliente_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  pto_vta_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  fechahora DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  observaciones VARCHAR(500) NOT NULL DEFAULT '',
  conciliado TINYINT(1) NOT NULL DEFAULT 1,
  entregado TINYINT(1) NOT NULL DEFAULT 0,
  adicional TEXT NULL
);
CREATE TABLE recibo_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  recibo_id INT NOT NULL,
  factura_id INT NOT NULL DEFAULT 0,
  ayuda_economica_id INT NOT NULL DEFAULT 0,
  cuenta_id INT NOT NULL DEFAULT 0,
  comprobante VARCHAR(60) NOT NULL DEFAULT '',
  cuota INT NOT NULL DEFAULT 1,
  vencimiento DATETIME NULL,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  adicional TEXT NULL
);
CREATE TABLE pago (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  proceso_id INT NOT NULL DEFAULT 0,
  factura_id INT NOT NULL DEFAULT 0,
  recibo_id INT NOT NULL DEFAULT 0,
  forma_pago_id INT NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 1,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  recargo DECIMAL(18,4) NOT NULL DEFAULT 0,
  vuelto TINYINT(1) NOT NULL DEFAULT 0,
  deposito TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE pago_ctacte (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  pago_id INT NOT NULL,
  cuotas INT NOT NULL DEFAULT 1,
  primer_vencimiento DATETIME NULL,
  importe_cuota DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE pago_tarjeta (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  pago_id INT NOT NULL,
  pago_tarjeta_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  cupon VARCHAR(30) NOT NULL DEFAULT '',
  lote INT NOT NULL DEFAULT 0,
  cuotas INT NOT NULL DEFAULT 1,
  conciliado TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE pago_retencion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  pago_id INT NOT NULL,
  retencion_id INT NOT NULL DEFAULT 0,
  nro_retencion VARCHAR(30) NOT NULL DEFAULT '',
  fecha DATETIME NULL,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE orden_pago (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_orden INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  proceso_anula_id INT NOT NULL DEFAULT 0,
  anulado INT NOT NULL DEFAULT 0,
  entidad_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  fechahora DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
  total_orden DECIMAL(18,4) NOT NULL DEFAULT 0,
  estado VARCHAR(20) NOT NULL DEFAULT '',
  pago_prov_saldo_id INT NOT NULL DEFAULT 0,
  cbte_prov VARCHAR(60) NOT NULL DEFAULT '',
  observaciones VARCHAR(500) NOT NULL DEFAULT ''
);
CREATE TABLE orden_pago_linea (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  orden_pago_id INT NOT NULL,
  factura_id INT NOT NULL DEFAULT 0,
  gasto_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE orden_pago_retencion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  orden_pago_id INT NOT NULL,
  pago_prov_id INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  retencion_id INT NOT NULL DEFAULT 0,
  nro_retencion VARCHAR(30) NOT NULL DEFAULT '',
  importe_retenido DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE pago_prov (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  orden_pago_id INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  libro_diario_id INT NOT NULL DEFAULT 0,
  forma_pago_id INT NOT NULL DEFAULT 0,
  fecha DATETIME NULL,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0,
  detalle VARCHAR(200) NOT NULL DEFAULT ''
);
CREATE TABLE pago_prov_cuenta (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  pago_prov_id INT NOT NULL,
  banco VARCHAR(100) NOT NULL DEFAULT '',
  cbu VARCHAR(30) NOT NULL DEFAULT ''
);
CREATE TABLE pago_prov_tarjeta (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  pago_prov_id INT NOT NULL,
  tarjeta_plastico_id INT NOT NULL DEFAULT 0,
  cupon VARCHAR(30) NOT NULL DEFAULT '',
  cuotas INT NOT NULL DEFAULT 1
);
CREATE TABLE pago_prov_proceso (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  pago_prov_id INT NOT NULL DEFAULT 0,
  orden_pago_id INT NOT NULL DEFAULT 0,
  orden_pago_retencion_id INT NOT NULL DEFAULT 0,
  proc_id INT NOT NULL DEFAULT 0,
  moneda_id INT NOT NULL DEFAULT 1,
  apagar_moneda_id INT NOT NULL DEFAULT 1,
  apagar DECIMAL(18,4) NOT NULL DEFAULT 0,
  monto_pagado DECIMAL(18,4) NOT NULL DEFAULT 0,
  conciliado TINYINT(1) NOT NULL DEFAULT 1,
  reg_real TINYINT(1) NOT NULL DEFAULT 1
);
CREATE TABLE ayuda_economica (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_ayuda_economica INT NOT NULL DEFAULT 0,
  proceso_id INT NOT NULL DEFAULT 0,
  proceso_anula_id INT NOT NULL DEFAULT 0,
  cliente_id INT NOT NULL DEFAULT 0,
  entidad_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0,
  presupuesto TINYINT(1) NOT NULL DEFAULT 0,
  fecha DATETIME NULL,
  neto DECIMAL(18,4) NOT NULL DEFAULT 0,
  tasa_interes DECIMAL(10,4) NOT NULL DEFAULT 0,
  cuotas INT NOT NULL DEFAULT 1,
  gastos DECIMAL(18,4) NOT NULL DEFAULT 0,
  forma_pago_id INT NOT NULL DEFAULT 0
);
CREATE TABLE ayuda_cancela (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ayuda_economica_id INT NOT NULL,
  ayuda_cancelada_id INT NOT NULL DEFAULT 0,
  importe DECIMAL(18,4) NOT NULL DEFAULT 0
);
CREATE TABLE relacion (
  id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  entidad_id_Origen INT NOT NULL,
  entidad_id_Destino INT NOT NULL,
  relacion VARCHAR(30) NOT NULL DEFAULT ''
);
-- stock: products, stock units, deposits, movements
CREATE TABLE IF NOT EXISTS producto (
  id INT AUTO_INCREMENT PRIMARY KEY, cod_bar VARCHAR(60) NOT NULL DEFAULT '', descripcion VARCHAR(200) NOT NULL DEFAULT '',
  marca VARCHAR(100) NOT NULL DEFAULT '', marca_id INT NOT NULL DEFAULT 0, rubro_id INT NOT NULL DEFAULT 0,
  padre_producto_id INT NOT NULL DEFAULT 0, baja TINYINT(1) NOT NULL DEFAULT 0, es_producto_stk TINYINT(1) NOT NULL DEFAULT 0,
  control_lote TINYINT(1) NOT NULL DEFAULT 0, stock_minimo DECIMAL(14,2) NOT NULL DEFAULT 0, stock_maximo DECIMAL(14,2) NOT NULL DEFAULT 0,
  producto_servicio_id INT NOT NULL DEFAULT 0, modelo_id INT NOT NULL DEFAULT 0, precio DECIMAL(14,4) NOT NULL DEFAULT 0, cant_bulto_cerrado DECIMAL(14,3) NOT NULL DEFAULT 0,
  descripcion_proveedor VARCHAR(200) NOT NULL DEFAULT '', cod_barra VARCHAR(60) NOT NULL DEFAULT '', productos_tipos VARCHAR(60) NOT NULL DEFAULT '', moneda_pcompra INT NOT NULL DEFAULT 0,
  impuesto DECIMAL(14,4) NOT NULL DEFAULT 0, forzado TINYINT(1) NOT NULL DEFAULT 0, requerido TINYINT(1) NOT NULL DEFAULT 0, Prioridad INT NOT NULL DEFAULT 0,
  magnitud VARCHAR(30) NOT NULL DEFAULT ''
);
CREATE TABLE IF NOT EXISTS producto_rubro (id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0, rubro_id INT NOT NULL DEFAULT 0, KEY (producto_id));
CREATE TABLE IF NOT EXISTS producto_stk (
  id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0, proveedor_id INT NOT NULL DEFAULT 0, cod_bar VARCHAR(60) NOT NULL DEFAULT '',
  cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, vendido TINYINT(1) NOT NULL DEFAULT 0, lote VARCHAR(60) NOT NULL DEFAULT '',
  producto_unidad_t VARCHAR(30) NOT NULL DEFAULT '', detalle_id INT NOT NULL DEFAULT 0, utilidad DECIMAL(14,2) NOT NULL DEFAULT 0,
  porcentaje DECIMAL(14,2) NOT NULL DEFAULT 0, costo DECIMAL(14,4) NOT NULL DEFAULT 0, fecha_alta DATETIME NULL
);
CREATE TABLE IF NOT EXISTS tipo_producto_calculo (id INT AUTO_INCREMENT PRIMARY KEY, tipo VARCHAR(60) NOT NULL DEFAULT '', define_precio TINYINT(1) NOT NULL DEFAULT 0, formacalculo VARCHAR(30) NOT NULL DEFAULT '');
CREATE TABLE IF NOT EXISTS producto_calculo (
  id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0, tipo_producto_calculo_id INT NOT NULL DEFAULT 0, importe DECIMAL(14,4) NOT NULL DEFAULT 0,
  proveedor_id INT NOT NULL DEFAULT 0, empresa_id INT NOT NULL DEFAULT 0, moneda_id INT NOT NULL DEFAULT 0, lista_precio_id INT NOT NULL DEFAULT 0,
  cliente_categoria_id INT NOT NULL DEFAULT 0, cod_bar_proveedor VARCHAR(60) NOT NULL DEFAULT '', fecha DATETIME NULL
);
CREATE TABLE IF NOT EXISTS foto (id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0, nombre VARCHAR(200) NOT NULL DEFAULT '', fechahora DATETIME NULL, nro_orden INT NOT NULL DEFAULT 0, baja TINYINT(1) NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS receta (id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS receta_producto (id INT AUTO_INCREMENT PRIMARY KEY, receta_id INT NOT NULL DEFAULT 0, producto_id INT NOT NULL DEFAULT 0, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS lista_producto (id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS marca (id INT AUTO_INCREMENT PRIMARY KEY, descripcion VARCHAR(100) NOT NULL DEFAULT '', pertenece VARCHAR(100) NOT NULL DEFAULT '');
CREATE TABLE IF NOT EXISTS rubro (
  id INT AUTO_INCREMENT PRIMARY KEY, descripcion VARCHAR(100) NOT NULL DEFAULT '', rubro_padre_id INT NOT NULL DEFAULT 0, orden INT NOT NULL DEFAULT 0,
  cuenta_id INT NOT NULL DEFAULT 0, sucursal_id INT NOT NULL DEFAULT 0, baja TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS deposito (
  id INT AUTO_INCREMENT PRIMARY KEY, nombre VARCHAR(100) NOT NULL DEFAULT '', descripcion VARCHAR(200) NOT NULL DEFAULT '', nro_deposito INT NOT NULL DEFAULT 0,
  sector_id INT NOT NULL DEFAULT 0, tipo VARCHAR(30) NOT NULL DEFAULT '', usuario_id INT NOT NULL DEFAULT 0, adicional TEXT NULL
);
CREATE TABLE IF NOT EXISTS deposito_entidad (id INT AUTO_INCREMENT PRIMARY KEY, deposito_id INT NOT NULL DEFAULT 0, entidad_id INT NOT NULL DEFAULT 0, es_logico TINYINT(1) NOT NULL DEFAULT 0, es_propietario TINYINT(1) NOT NULL DEFAULT 0, KEY (entidad_id));
CREATE TABLE IF NOT EXISTS movimiento_estado (id INT AUTO_INCREMENT PRIMARY KEY, nombre VARCHAR(60) NOT NULL DEFAULT '', efecto VARCHAR(20) NOT NULL DEFAULT 'NEUTRO');
CREATE TABLE IF NOT EXISTS movimiento (
  id INT AUTO_INCREMENT PRIMARY KEY, fechahora DATETIME NOT NULL, estado VARCHAR(30) NOT NULL DEFAULT '', producto_stk_id INT NOT NULL DEFAULT 0,
  deposito_id INT NOT NULL DEFAULT 0, usuario_id INT NOT NULL DEFAULT 0, factura_id INT NOT NULL DEFAULT 0, orden_linea_id INT NOT NULL DEFAULT 0,
  remito_id INT NOT NULL DEFAULT 0, prefactura_id INT NOT NULL DEFAULT 0, orden_produccion_id INT NOT NULL DEFAULT 0, movimiento_estado_id INT NOT NULL DEFAULT 0,
  propio TINYINT(1) NOT NULL DEFAULT 1, cantidad DECIMAL(14,3) NOT NULL DEFAULT 1, KEY (producto_stk_id, fechahora)
);
CREATE TABLE IF NOT EXISTS movimiento_cantidad (
  id INT AUTO_INCREMENT PRIMARY KEY, fechahora DATETIME NOT NULL, producto_id INT NOT NULL DEFAULT 0, deposito_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, movimiento_estado_id INT NOT NULL DEFAULT 0, factura_id INT NOT NULL DEFAULT 0,
  orden_linea_id INT NOT NULL DEFAULT 0, remito_id INT NOT NULL DEFAULT 0, orden_produccion_id INT NOT NULL DEFAULT 0, KEY (producto_id, fechahora)
);
CREATE TABLE IF NOT EXISTS producto_sucursal (id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0, sucursal_id INT NOT NULL DEFAULT 0, stock_minimo DECIMAL(14,2) NOT NULL DEFAULT 0, stock_maximo DECIMAL(14,2) NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS producto_cantidad (id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0, deposito_id INT NOT NULL DEFAULT 0, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS producto_lote (
  id INT AUTO_INCREMENT PRIMARY KEY, producto_id INT NOT NULL DEFAULT 0, deposito_id INT NOT NULL DEFAULT 0, nro_lote VARCHAR(60) NOT NULL DEFAULT '',
  vencimiento DATE NOT NULL, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, KEY (producto_id)
);
CREATE TABLE IF NOT EXISTS producto_stk_conversion (id INT AUTO_INCREMENT PRIMARY KEY, producto_stk_alta_id INT NOT NULL DEFAULT 0, producto_stk_baja_id INT NOT NULL DEFAULT 0);
CREATE OR REPLACE VIEW yg_productos_en_stock AS SELECT producto_id, deposito_id, SUM(cantidad) AS cantidad FROM producto_cantidad GROUP BY producto_id, deposito_id;
CREATE TABLE IF NOT EXISTS material (id INT AUTO_INCREMENT PRIMARY KEY, descripcion VARCHAR(200) NOT NULL DEFAULT '', costo DECIMAL(14,4) NOT NULL DEFAULT 0, moneda_id INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS costo_material (id INT AUTO_INCREMENT PRIMARY KEY, producto_stk_id INT NOT NULL DEFAULT 0, material_id INT NOT NULL DEFAULT 0, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS grupo_dep (id INT AUTO_INCREMENT PRIMARY KEY, descripcion VARCHAR(100) NOT NULL DEFAULT '', sucursal_id INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS grupo_dep_deposito (id INT AUTO_INCREMENT PRIMARY KEY, grupo_dep_id INT NOT NULL DEFAULT 0, deposito_id INT NOT NULL DEFAULT 0, orden INT NOT NULL DEFAULT 0, activo TINYINT(1) NOT NULL DEFAULT 1, tiempo_referencia INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS error_stock (id INT AUTO_INCREMENT PRIMARY KEY, descripcion VARCHAR(100) NOT NULL DEFAULT '', tipo VARCHAR(60) NOT NULL DEFAULT '');
CREATE TABLE IF NOT EXISTS control_deposito (
  id INT AUTO_INCREMENT PRIMARY KEY, fecha DATETIME NOT NULL, confirmado DATETIME NULL, deposito_id INT NOT NULL DEFAULT 0, grupo_dep_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0, responsable_id INT NOT NULL DEFAULT 0, sistema DECIMAL(14,3) NOT NULL DEFAULT 0, fisico DECIMAL(14,3) NOT NULL DEFAULT 0,
  registrado DECIMAL(14,3) NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS control_deposito_diferencia (
  id INT AUTO_INCREMENT PRIMARY KEY, control_deposito_id INT NOT NULL DEFAULT 0, error_stock_id INT NOT NULL DEFAULT 0, producto_stk_id INT NOT NULL DEFAULT 0,
  usuario_diferencia_id INT NOT NULL DEFAULT 0, fecha_correccion DATETIME NULL, notificacion_diferencia DATETIME NOT NULL DEFAULT '1900-01-01 00:00:00'
);
CREATE TABLE IF NOT EXISTS inventario_diferencia (
  id INT AUTO_INCREMENT PRIMARY KEY, fechahora DATETIME NOT NULL, tipo VARCHAR(30) NOT NULL DEFAULT '', error_stock_id INT NOT NULL DEFAULT 0, producto_id INT NOT NULL DEFAULT 0,
  usuario_diferencia_id INT NOT NULL DEFAULT 0, notificacion_diferencia DATETIME NOT NULL DEFAULT '1900-01-01 00:00:00'
);
CREATE TABLE IF NOT EXISTS equipo (id INT AUTO_INCREMENT PRIMARY KEY, codigo VARCHAR(60) NOT NULL DEFAULT '', marca VARCHAR(100) NOT NULL DEFAULT '', modelo VARCHAR(100) NOT NULL DEFAULT '', capacidad VARCHAR(60) NOT NULL DEFAULT '');
CREATE TABLE IF NOT EXISTS equipo_estado (
  id INT AUTO_INCREMENT PRIMARY KEY, equipo_id INT NOT NULL DEFAULT 0, orden_id INT NOT NULL DEFAULT 0, presupuesto_id INT NOT NULL DEFAULT 0, fechahora DATETIME NOT NULL, json TEXT NULL
);
CREATE TABLE IF NOT EXISTS vehiculo (
  id INT AUTO_INCREMENT PRIMARY KEY, chapa VARCHAR(20) NOT NULL DEFAULT '', anio INT NOT NULL DEFAULT 0, marca VARCHAR(100) NOT NULL DEFAULT '', modelo VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(200) NOT NULL DEFAULT ''
);
CREATE TABLE IF NOT EXISTS vehiculo_estado (
  id INT AUTO_INCREMENT PRIMARY KEY, vehiculo_id INT NOT NULL DEFAULT 0, orden_id INT NOT NULL DEFAULT 0, fechahora DATETIME NOT NULL, km_actual DECIMAL(14,1) NOT NULL DEFAULT 0,
  km_promedio DECIMAL(14,1) NOT NULL DEFAULT 0, adicional TEXT NULL
);
CREATE TABLE IF NOT EXISTS chofer_zona (id INT AUTO_INCREMENT PRIMARY KEY, chofer_id INT NOT NULL DEFAULT 0, zona_id INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS comunicacion (id INT AUTO_INCREMENT PRIMARY KEY, orden_id INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS comunicacion_linea (id INT AUTO_INCREMENT PRIMARY KEY, comunicacion_id INT NOT NULL DEFAULT 0, fechahora DATETIME NOT NULL, texto TEXT NULL);
CREATE TABLE IF NOT EXISTS tarea (
  id INT AUTO_INCREMENT PRIMARY KEY, fechahora DATETIME NOT NULL, estado VARCHAR(30) NOT NULL DEFAULT '', descripcion TEXT NULL, usuario_id_registro INT NOT NULL DEFAULT 0,
  usuario_id_responsable INT NOT NULL DEFAULT 0, comunicacion_linea_id INT NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS orden (
  id INT AUTO_INCREMENT PRIMARY KEY, nro_orden VARCHAR(30) NOT NULL DEFAULT '', numero VARCHAR(30) NOT NULL DEFAULT '', fecha_hora DATETIME NOT NULL,
  fecha_compromiso DATETIME NULL, fecha_trabajo DATETIME NULL, cliente_id INT NOT NULL DEFAULT 0, cliente_sucursal_id INT NOT NULL DEFAULT 0,
  sucursal_id INT NOT NULL DEFAULT 0, usuario_id INT NOT NULL DEFAULT 0, equipo_id INT NOT NULL DEFAULT 0, vehiculo_id INT NOT NULL DEFAULT 0,
  estado VARCHAR(30) NOT NULL DEFAULT '', garantia TINYINT(1) NOT NULL DEFAULT 0, anticipo DECIMAL(14,2) NOT NULL DEFAULT 0, observaciones TEXT NULL,
  observacion_proveedor TEXT NULL
);
CREATE TABLE IF NOT EXISTS orden_linea (
  id INT AUTO_INCREMENT PRIMARY KEY, orden_id INT NOT NULL DEFAULT 0, fechahora DATETIME NOT NULL, estado VARCHAR(30) NOT NULL DEFAULT '',
  nro_comprobante VARCHAR(30) NOT NULL DEFAULT '', sucursal_id INT NOT NULL DEFAULT 0, proveedor_id INT NOT NULL DEFAULT 0, usuario_id INT NOT NULL DEFAULT 0, KEY (orden_id)
);
CREATE TABLE IF NOT EXISTS orden_producto_stk (
  id INT AUTO_INCREMENT PRIMARY KEY, orden_id INT NOT NULL DEFAULT 0, producto_stk_id INT NOT NULL DEFAULT 0, producto_stk_origen_id INT NOT NULL DEFAULT 0,
  tipo VARCHAR(30) NOT NULL DEFAULT '', precio_pactado DECIMAL(14,2) NOT NULL DEFAULT 0, promocion_linea_id INT NOT NULL DEFAULT 0, q_enviada DECIMAL(14,3) NOT NULL DEFAULT 0, KEY (orden_id)
);
CREATE TABLE IF NOT EXISTS orden_trabajo (
  id INT AUTO_INCREMENT PRIMARY KEY, orden_id INT NOT NULL DEFAULT 0, trabajo_id INT NOT NULL DEFAULT 0, trabajo_precio_id INT NOT NULL DEFAULT 0,
  promocion_linea_cliente_id INT NOT NULL DEFAULT 0, trabajo VARCHAR(200) NOT NULL DEFAULT '', variacion VARCHAR(100) NOT NULL DEFAULT '',
  precio DECIMAL(14,2) NOT NULL DEFAULT 0, costo DECIMAL(14,2) NOT NULL DEFAULT 0, KEY (orden_id)
);
CREATE TABLE IF NOT EXISTS orden_material (
  id INT AUTO_INCREMENT PRIMARY KEY, orden_id INT NOT NULL DEFAULT 0, material_id INT NOT NULL DEFAULT 0, promocion_linea_id INT NOT NULL DEFAULT 0,
  pertenece VARCHAR(30) NOT NULL DEFAULT '', cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, precio DECIMAL(14,2) NOT NULL DEFAULT 0, costo DECIMAL(14,2) NOT NULL DEFAULT 0, KEY (orden_id)
);
CREATE TABLE IF NOT EXISTS orden_fornitura (
  id INT AUTO_INCREMENT PRIMARY KEY, orden_id INT NOT NULL DEFAULT 0, fornitura_id INT NOT NULL DEFAULT 0, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, precio DECIMAL(14,2) NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS orden_extraordinaria (id INT AUTO_INCREMENT PRIMARY KEY, orden_linea_id INT NOT NULL DEFAULT 0, orden_trabajo_id INT NOT NULL DEFAULT 0, orden_material_id INT NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS orden_produccion (id INT AUTO_INCREMENT PRIMARY KEY, nro_orden VARCHAR(30) NOT NULL DEFAULT '', fechahora DATETIME NULL);
CREATE TABLE IF NOT EXISTS remito (
  id INT AUTO_INCREMENT PRIMARY KEY, num_remito VARCHAR(30) NOT NULL DEFAULT '', fechahora DATETIME NOT NULL, entregado DATETIME NULL,
  sucursal_origen_id INT NOT NULL DEFAULT 0, sucursal_destino_id INT NOT NULL DEFAULT 0, entidad_origen_id INT NOT NULL DEFAULT 0, entidad_destino_id INT NOT NULL DEFAULT 0,
  cliente_sucursal_id INT NOT NULL DEFAULT 0, transporte_id INT NOT NULL DEFAULT 0, usuario_id INT NOT NULL DEFAULT 0, factura_id INT NOT NULL DEFAULT 0,
  ordencompra_id INT NOT NULL DEFAULT 0, orden_entrega_id INT NOT NULL DEFAULT 0, pto_vta_id INT NOT NULL DEFAULT 0, pertenece VARCHAR(30) NOT NULL DEFAULT '',
  observaciones TEXT NULL, nro_acta VARCHAR(30) NOT NULL DEFAULT '', anulado TINYINT(1) NOT NULL DEFAULT 0, adicional TEXT NULL
);
CREATE TABLE IF NOT EXISTS remito_linea (
  id INT AUTO_INCREMENT PRIMARY KEY, remito_id INT NOT NULL DEFAULT 0, producto_id INT NOT NULL DEFAULT 0, producto_stk_id INT NOT NULL DEFAULT 0, servicio_id INT NOT NULL DEFAULT 0,
  deposito_origen_id INT NOT NULL DEFAULT 0, deposito_destino_id INT NOT NULL DEFAULT 0, orden_entrega_retiro_linea_id INT NOT NULL DEFAULT 0, factura_linea_id INT NOT NULL DEFAULT 0, gasto_tipo_id INT NOT NULL DEFAULT 0,
  cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, costo DECIMAL(14,4) NOT NULL DEFAULT 0, precio DECIMAL(14,4) NOT NULL DEFAULT 0, descripcion VARCHAR(200) NOT NULL DEFAULT '',
  tipo_bolsa VARCHAR(30) NOT NULL DEFAULT '', nro_bolsa INT NOT NULL DEFAULT 0, adicional TEXT NULL, KEY (remito_id)
);
CREATE TABLE IF NOT EXISTS tramite (
  id INT AUTO_INCREMENT PRIMARY KEY, numero VARCHAR(30) NOT NULL DEFAULT '', sucursal_id INT NOT NULL DEFAULT 0, cliente_id INT NOT NULL DEFAULT 0,
  cliente_beneficiario_id INT NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS orden_entrega (
  id INT AUTO_INCREMENT PRIMARY KEY, nro_orden VARCHAR(30) NOT NULL DEFAULT '', fechahora DATETIME NOT NULL, fecha_entrega DATETIME NULL, entidad_id INT NOT NULL DEFAULT 0,
  cliente_sucursal_id INT NOT NULL DEFAULT 0, sucursal_id INT NOT NULL DEFAULT 0, presupuesto_id INT NOT NULL DEFAULT 0, usuario_id INT NOT NULL DEFAULT 0,
  observacion TEXT NULL, horario VARCHAR(100) NOT NULL DEFAULT '', nro_factura VARCHAR(30) NOT NULL DEFAULT '', adicional TEXT NULL
);
CREATE TABLE IF NOT EXISTS orden_entrega_linea (
  id INT AUTO_INCREMENT PRIMARY KEY, orden_entrega_id INT NOT NULL DEFAULT 0, factura_linea_id INT NOT NULL DEFAULT 0, producto_id INT NOT NULL DEFAULT 0,
  deposito_id INT NOT NULL DEFAULT 0, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, cantidad_pickear DECIMAL(14,3) NOT NULL DEFAULT 0,
  descripcion_extra VARCHAR(200) NOT NULL DEFAULT '', tipo_entrega VARCHAR(30) NOT NULL DEFAULT '', fecha_entrega DATETIME NULL, KEY (orden_entrega_id)
);
CREATE TABLE IF NOT EXISTS orden_pickeo (id INT AUTO_INCREMENT PRIMARY KEY, nro_orden VARCHAR(30) NOT NULL DEFAULT '', fechahora DATETIME NOT NULL);
CREATE TABLE IF NOT EXISTS orden_pickeo_entrega (id INT AUTO_INCREMENT PRIMARY KEY, orden_pickeo_id INT NOT NULL DEFAULT 0, orden_entrega_id INT NOT NULL DEFAULT 0, KEY (orden_pickeo_id));
CREATE TABLE IF NOT EXISTS orden_pickeo_linea (
  id INT AUTO_INCREMENT PRIMARY KEY, orden_pickeo_id INT NOT NULL DEFAULT 0, producto_id INT NOT NULL DEFAULT 0, cantidad_pickear DECIMAL(14,3) NOT NULL DEFAULT 0, KEY (orden_pickeo_id)
);
CREATE TABLE IF NOT EXISTS orden_entrega_retiro_linea (id INT AUTO_INCREMENT PRIMARY KEY, orden_entrega_linea_id INT NOT NULL DEFAULT 0, cantidad DECIMAL(14,3) NOT NULL DEFAULT 0);
CREATE TABLE IF NOT EXISTS ordencompra (
  id INT AUTO_INCREMENT PRIMARY KEY, nro_orden VARCHAR(30) NOT NULL DEFAULT '', fecha DATETIME NOT NULL, proveedor_id INT NOT NULL DEFAULT 0, sucursal_id INT NOT NULL DEFAULT 0,
  factura_id INT NOT NULL DEFAULT 0, estado VARCHAR(30) NOT NULL DEFAULT '', usuario_id INT NOT NULL DEFAULT 0, usuario_auth_id INT NOT NULL DEFAULT 0,
  usuario_compra_id INT NOT NULL DEFAULT 0, usuario_recibe_id INT NOT NULL DEFAULT 0, fechahora_auth DATETIME NULL, fechahora_recepcion DATETIME NULL,
  observaciones TEXT NULL, adicional TEXT NULL
);
CREATE TABLE IF NOT EXISTS ordencompra_linea (
  id INT AUTO_INCREMENT PRIMARY KEY, ordencompra_id INT NOT NULL DEFAULT 0, entidad_id INT NOT NULL DEFAULT 0, impuesto_id INT NOT NULL DEFAULT 0, sucursal_id INT NOT NULL DEFAULT 0,
  producto_id INT NOT NULL DEFAULT 0, gasto_tipo_id INT NOT NULL DEFAULT 0, servicio_id INT NOT NULL DEFAULT 0, descripcion VARCHAR(200) NOT NULL DEFAULT '',
  cantidad DECIMAL(14,3) NOT NULL DEFAULT 0, importe DECIMAL(14,4) NOT NULL DEFAULT 0, vencimiento DATETIME NULL, KEY (ordencompra_id)
);
CREATE TABLE IF NOT EXISTS ordencompra_linea_comprobante_linea (
  id INT AUTO_INCREMENT PRIMARY KEY, ordencompra_linea_id INT NOT NULL DEFAULT 0, remito_linea_id INT NOT NULL DEFAULT 0, factura_linea_id INT NOT NULL DEFAULT 0
);
CREATE TABLE IF NOT EXISTS pago_cuenta (id INT AUTO_INCREMENT PRIMARY KEY, banco_sucursal_cuenta_id INT NOT NULL DEFAULT 0, importe DECIMAL(14,2) NOT NULL DEFAULT 0);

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
  producto_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(255) NOT NULL DEFAULT '',
  KEY (pedido_id), KEY (factura_linea_id)
);

CREATE TABLE contrato (
  id INT AUTO_INCREMENT PRIMARY KEY,
  numero VARCHAR(30) NOT NULL DEFAULT '',
  entidad_id INT NOT NULL DEFAULT 0,
  fecha_inicio DATE NULL,
  contrato_id INT NOT NULL DEFAULT 0,
  descripcion VARCHAR(200) NOT NULL DEFAULT ''
);

CREATE TABLE contrato_entidad (
  id INT AUTO_INCREMENT PRIMARY KEY,
  contrato_id INT NOT NULL,
  entidad_id INT NOT NULL,
  KEY (contrato_id)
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
-- The properties of products (ClsPropiedadProducto), their values and a product's value of each.
CREATE TABLE propiedad (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  titulo VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  pertenece VARCHAR(30) NOT NULL DEFAULT '',
  tipo VARCHAR(30) NOT NULL DEFAULT '',
  visibilidad VARCHAR(30) NOT NULL DEFAULT '',
  rubro_id INT NOT NULL DEFAULT 0,
  orden INT NOT NULL DEFAULT 0,
  muestra_masivo TINYINT(1) NOT NULL DEFAULT 0,
  baja TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE propiedad_valor (
  id INT AUTO_INCREMENT PRIMARY KEY,
  propiedad_id INT NOT NULL DEFAULT 0,
  valor VARCHAR(200) NOT NULL DEFAULT '',
  codigo VARCHAR(30) NOT NULL DEFAULT '',
  KEY (propiedad_id)
);
CREATE TABLE propiedad_producto (
  id INT AUTO_INCREMENT PRIMARY KEY,
  producto_id INT NOT NULL DEFAULT 0,
  propiedad_id INT NOT NULL DEFAULT 0,
  propiedad_valor_id INT NOT NULL DEFAULT 0,
  producto_stk_propiedad_id INT NOT NULL DEFAULT 0,
  valor VARCHAR(200) NOT NULL DEFAULT '',
  responsable VARCHAR(100) NOT NULL DEFAULT '',
  dep1 DECIMAL(14,3) NOT NULL DEFAULT 0, dep2 DECIMAL(14,3) NOT NULL DEFAULT 0, dep3 DECIMAL(14,3) NOT NULL DEFAULT 0, dep4 DECIMAL(14,3) NOT NULL DEFAULT 0, dep5 DECIMAL(14,3) NOT NULL DEFAULT 0, dep6 DECIMAL(14,3) NOT NULL DEFAULT 0, dep7 DECIMAL(14,3) NOT NULL DEFAULT 0, dep8 DECIMAL(14,3) NOT NULL DEFAULT 0, dep9 DECIMAL(14,3) NOT NULL DEFAULT 0, dep10 DECIMAL(14,3) NOT NULL DEFAULT 0, dep11 DECIMAL(14,3) NOT NULL DEFAULT 0, dep12 DECIMAL(14,3) NOT NULL DEFAULT 0, 
  filtro1cant DECIMAL(14,3) NOT NULL DEFAULT 0, filtro2cant DECIMAL(14,3) NOT NULL DEFAULT 0,
  KEY (producto_id)
);
CREATE TABLE propiedad_producto_stk (
  id INT AUTO_INCREMENT PRIMARY KEY,
  producto_stk_id INT NOT NULL DEFAULT 0,
  propiedad_id INT NOT NULL DEFAULT 0,
  valor VARCHAR(200) NOT NULL DEFAULT '',
  observaciones VARCHAR(200) NOT NULL DEFAULT '',
  responsable VARCHAR(100) NOT NULL DEFAULT '',
  fecha_hora DATETIME NULL,
  KEY (producto_stk_id, propiedad_id)
);
-- An amount of a currency in pesos, as the ledger queries sum amounts of several currencies.
CREATE FUNCTION spCotizar(p_moneda_id INT, p_importe DECIMAL(18,4)) RETURNS DECIMAL(18,4) READS SQL DATA
  RETURN p_importe * COALESCE((SELECT cotizacion FROM moneda WHERE id = p_moneda_id), 1);

-- session: the session's user, branch and company, the users' roles and permission groups, and the
-- settings (parametro); with the rows the start needs: company 1, branch 1, user 1 (App.config).
CREATE TABLE empresa (
  id INT AUTO_INCREMENT PRIMARY KEY,
  razonsocial VARCHAR(200) NOT NULL DEFAULT '',
  marca VARCHAR(100) NOT NULL DEFAULT '',
  cuit VARCHAR(20) NOT NULL DEFAULT '',
  ingreso_bruto VARCHAR(30) NOT NULL DEFAULT '',
  condicion_iva VARCHAR(50) NOT NULL DEFAULT '',
  inicio_actividades DATE NULL,
  adicional TEXT NULL
);
CREATE TABLE sucursal (
  id INT AUTO_INCREMENT PRIMARY KEY,
  empresa_id INT NOT NULL DEFAULT 0,
  entidad_id INT NOT NULL DEFAULT 0,
  localidad_id INT NOT NULL DEFAULT 0,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  descripcion VARCHAR(200) NOT NULL DEFAULT '',
  nro INT NOT NULL DEFAULT 0,
  direccion VARCHAR(200) NOT NULL DEFAULT '',
  telefono VARCHAR(50) NOT NULL DEFAULT '',
  celular VARCHAR(50) NOT NULL DEFAULT '',
  activa TINYINT(1) NOT NULL DEFAULT 1,
  conciliada TINYINT(1) NOT NULL DEFAULT 1,
  marca VARCHAR(100) NOT NULL DEFAULT '',
  sucursal_sub_id INT NOT NULL DEFAULT 0,
  prod_serv_trab TINYINT(1) NOT NULL DEFAULT 0,
  pic_header_reporte MEDIUMBLOB NULL,
  pic_header_report_full MEDIUMBLOB NULL,
  pic_icon MEDIUMBLOB NULL,
  adicional TEXT NULL
);
-- A user is a row of entidad: usuario.id is that row's id, and entidad_id holds it too.
CREATE TABLE usuario (
  id INT PRIMARY KEY,
  entidad_id INT NOT NULL,
  usuario VARCHAR(50) NOT NULL DEFAULT '',
  activo TINYINT(1) NOT NULL DEFAULT 1,
  superusuario TINYINT(1) NOT NULL DEFAULT 0,
  acceso INT NOT NULL DEFAULT 0,
  punto_venta_id INT NOT NULL DEFAULT 0,
  adicional TEXT NULL,
  KEY ix_usuario_entidad (entidad_id)
);
CREATE TABLE usuario_sucursal (
  id INT AUTO_INCREMENT PRIMARY KEY,
  usuario_id INT NOT NULL,
  sucursal_id INT NOT NULL,
  KEY ix_usuario_sucursal (sucursal_id, usuario_id)
);
CREATE TABLE rol (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT ''
);
-- What a role may not see: reports starting more than dias_consulta days back (0: no limit), and supplier categories.
CREATE TABLE rol_restriccion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  rol_id INT NOT NULL DEFAULT 0,
  dias_consulta INT NOT NULL DEFAULT 0
);
CREATE TABLE rol_restriccion_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  rol_restriccion_id INT NOT NULL,
  proveedor_categoria_id INT NOT NULL DEFAULT 0
);
CREATE TABLE usuario_rol (
  id INT AUTO_INCREMENT PRIMARY KEY,
  usuario_id INT NOT NULL,
  rol_id INT NOT NULL,
  KEY ix_usuario_rol (usuario_id)
);
CREATE TABLE usr_grupo (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  puede_ser_revendedor TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE usr_grupo_xusuario (
  id INT AUTO_INCREMENT PRIMARY KEY,
  usuario_id INT NOT NULL,
  usr_grupo_id INT NOT NULL,
  bl_baja TINYINT(1) NOT NULL DEFAULT 0,
  KEY ix_usr_grupo_xusuario (usuario_id)
);
CREATE TABLE usr_permiso (
  id INT AUTO_INCREMENT PRIMARY KEY,
  valor VARCHAR(200) NOT NULL DEFAULT ''
);
CREATE TABLE usr_permiso_xgrupo (
  id INT AUTO_INCREMENT PRIMARY KEY,
  usr_grupo_id INT NOT NULL,
  usr_permiso_id INT NOT NULL,
  KEY ix_usr_permiso_xgrupo (usr_grupo_id)
);
-- One named setting for every branch (sucursal_id 0) or for one branch.
CREATE TABLE parametro (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL,
  valor TEXT NULL,
  descripcion TEXT NULL,
  acceso INT NOT NULL DEFAULT 0,
  categoria VARCHAR(100) NOT NULL DEFAULT '',
  sucursal_id INT NOT NULL DEFAULT 0,
  UNIQUE KEY ux_parametro (nombre, sucursal_id)
);
-- lookup lists of ClsEnumerados
CREATE TABLE ayuda_economica_tipo (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  cuenta_interes_id INT NOT NULL DEFAULT 0,
  cuenta_iva_id INT NOT NULL DEFAULT 0,
  cuenta_gasto_cuota_fijo_id INT NOT NULL DEFAULT 0,
  cuenta_gasto_cuota_porc_id INT NOT NULL DEFAULT 0,
  cuenta_iva_gastos_cuota_id INT NOT NULL DEFAULT 0
);
CREATE TABLE plan_financiacion (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT '',
  forma_pago_id INT NOT NULL DEFAULT 0,
  cuenta_interes_id INT NOT NULL DEFAULT 0
);
CREATE TABLE fornitura (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nombre VARCHAR(100) NOT NULL DEFAULT ''
);
CREATE TABLE trabajo_categoria (
  id INT AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100) NOT NULL DEFAULT '',
  baja TINYINT(1) NOT NULL DEFAULT 0
);
CREATE TABLE fiscal_lote (
  id INT AUTO_INCREMENT PRIMARY KEY,
  nro_lote INT NOT NULL DEFAULT 0,
  caja_id INT NOT NULL DEFAULT 0,
  fecha_apertura DATETIME NULL,
  fecha_cierre DATETIME NULL,
  fiscal_id INT NOT NULL DEFAULT 0,
  usuario_id INT NOT NULL DEFAULT 0
);
CREATE TABLE fiscal (
  id INT AUTO_INCREMENT PRIMARY KEY,
  numero INT NOT NULL DEFAULT 0
);
CREATE TABLE fiscal_lote_linea (
  id INT AUTO_INCREMENT PRIMARY KEY,
  fiscal_lote_id INT NOT NULL DEFAULT 0,
  factura_id INT NOT NULL DEFAULT 0
);
-- The marks of the time clock (ANVIZ), which the clock's own software writes: one row a mark of a user.
CREATE TABLE asistencia (id INT AUTO_INCREMENT PRIMARY KEY, usuario_id INT NOT NULL DEFAULT 0, fechahora DATETIME NOT NULL, KEY (usuario_id, fechahora));
INSERT INTO empresa (id, razonsocial, marca) VALUES (1, 'EMPRESA', 'EMPRESA');
INSERT INTO sucursal (id, empresa_id, entidad_id, nombre, nro, sucursal_sub_id) VALUES (1, 1, 900000, 'CASA CENTRAL', 1, 1);
INSERT INTO entidad (id, apellido, nombre) VALUES (1, 'ADMINISTRADOR', '');
INSERT INTO entidad (id, apellido, nombre) VALUES (900000, 'CASA CENTRAL', '');
INSERT INTO usuario (id, entidad_id, usuario, superusuario) VALUES (1, 1, 'admin', 1);
INSERT INTO usuario_sucursal (usuario_id, sucursal_id) VALUES (1, 1);
