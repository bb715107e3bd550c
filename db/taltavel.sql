-- Schema of the database taltavel (and ecom) that modDataSet's TableAdapters query.
CREATE DATABASE IF NOT EXISTS taltavel CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS ecom CHARACTER SET utf8mb4;
USE taltavel;

-- Part 1: people, members, aid, subsidies, services.

CREATE TABLE pais (
  id_pais SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  nom_pais VARCHAR(20) NOT NULL,
  PRIMARY KEY (id_pais)
);

CREATE TABLE provincias (
  id_provincia SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  nom_provincia VARCHAR(22) NOT NULL,
  id_pais SMALLINT UNSIGNED NOT NULL,
  PRIMARY KEY (id_provincia)
);

CREATE TABLE localidades (
  id_localidad SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  nombre VARCHAR(36) NOT NULL,
  cp SMALLINT UNSIGNED NOT NULL,
  id_provincia SMALLINT UNSIGNED NOT NULL,
  PRIMARY KEY (id_localidad)
);

CREATE TABLE iva (
  id_iva INT UNSIGNED NOT NULL AUTO_INCREMENT,
  descript VARCHAR(30),
  importe DECIMAL(12,2),
  PRIMARY KEY (id_iva)
);

CREATE TABLE entidad (
  id_entidad INT UNSIGNED NOT NULL AUTO_INCREMENT,
  cuil VARCHAR(13),
  nya VARCHAR(50) NOT NULL,
  estcivil VARCHAR(7),
  sexo VARCHAR(9),
  dom VARCHAR(57),
  telefono VARCHAR(150),
  fechnac DATE,
  dni INT UNSIGNED NOT NULL,
  tipo_doc VARCHAR(10),
  mail VARCHAR(50),
  grupsang VARCHAR(3),
  observ VARCHAR(30),
  iva VARCHAR(24),
  foto LONGBLOB,
  id_localidad SMALLINT UNSIGNED NOT NULL,
  -- ReportesDataSet ComprasTableAdapter groups by e.ciuil: the same value as cuil.
  ciuil VARCHAR(13) AS (cuil) VIRTUAL,
  PRIMARY KEY (id_entidad),
  UNIQUE KEY dni (dni)
);

CREATE TABLE cat_socio (
  id_cat_afiliados SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(40) NOT NULL,
  activo INT UNSIGNED NOT NULL DEFAULT 1,
  PRIMARY KEY (id_cat_afiliados)
);

CREATE TABLE socios (
  id_socio INT UNSIGNED NOT NULL AUTO_INCREMENT,
  legajo INT UNSIGNED NOT NULL,
  fecha_ing DATE,
  issb VARCHAR(100),
  sueldo DECIMAL(12,2),
  cargo VARCHAR(60),
  imp_gcias VARCHAR(1),
  caja_aho VARCHAR(100),
  bloqueado VARCHAR(1) NOT NULL,
  cupo DECIMAL(12,2),
  jurisdiccion SMALLINT,
  id_entidad INT UNSIGNED NOT NULL,
  id_cat_afiliados SMALLINT UNSIGNED NOT NULL,
  cesesupl DATE,
  PRIMARY KEY (id_socio),
  UNIQUE KEY legajo (legajo),
  UNIQUE KEY id_entidad (id_entidad)
);

CREATE TABLE familiar (
  id_entidad INT UNSIGNED NOT NULL,
  parentesco INT UNSIGNED NOT NULL,
  tip_parentesco VARCHAR(15) NOT NULL,
  PRIMARY KEY (id_entidad, parentesco)
);

CREATE TABLE personal (
  id_personal SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  fecha_ing DATE NOT NULL,
  fecha_egre DATE,
  id_entidad INT UNSIGNED NOT NULL,
  tipo VARCHAR(14),
  PRIMARY KEY (id_personal),
  UNIQUE KEY id_entidad (id_entidad)
);

CREATE TABLE particulares (
  id_particular INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_entidad INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_particular, id_entidad)
);

CREATE TABLE convenio (
  id_convenio SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_entidad INT UNSIGNED NOT NULL,
  bloqueado TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (id_convenio)
);

CREATE TABLE conveniados (
  id_conveniado INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_convenio SMALLINT UNSIGNED NOT NULL,
  id_entidad INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_conveniado)
);

CREATE TABLE obrasocial (
  id_obrasocial INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_entidad INT UNSIGNED,
  PRIMARY KEY (id_obrasocial)
);

CREATE TABLE usuario (
  id_usuario SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  usuario VARCHAR(16) NOT NULL,
  cpassword VARCHAR(50),
  ip VARCHAR(20),
  id_entidad INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_usuario)
);

CREATE TABLE proveedores (
  id_prov INT UNSIGNED NOT NULL AUTO_INCREMENT,
  fnombre VARCHAR(60),
  condimpgan VARCHAR(2),
  legajo_prov INT UNSIGNED NOT NULL,
  financiacion VARCHAR(6) NOT NULL,
  porcentaje DECIMAL(12,2) NOT NULL,
  dgr VARCHAR(30),
  bloqueado TINYINT(1) NOT NULL DEFAULT 0,
  id_entidad INT UNSIGNED NOT NULL,
  id_iva INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_prov),
  UNIQUE KEY legajo_prov (legajo_prov),
  UNIQUE KEY id_entidad (id_entidad)
);

CREATE TABLE provee_categorias_provee (
  id_categoria INT UNSIGNED NOT NULL,
  id_prov INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_categoria, id_prov)
);

CREATE TABLE autorizacion_desc (
  id_autorizacion INT UNSIGNED NOT NULL AUTO_INCREMENT,
  fecha DATE NOT NULL,
  monto DECIMAL(12,2) NOT NULL,
  detalle VARCHAR(40),
  ent_autorizante VARCHAR(100) NOT NULL,
  id_op_int INT UNSIGNED,
  id_suc SMALLINT UNSIGNED NOT NULL,
  id_entidad INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_autorizacion)
);

CREATE TABLE ca_aut (
  id_ca_aut INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_socio INT UNSIGNED NOT NULL,
  fechahora DATETIME NOT NULL,
  importe DECIMAL(12,2) NOT NULL,
  PRIMARY KEY (id_ca_aut)
);

CREATE TABLE adquiere_paquete (
  id_adquiere INT UNSIGNED NOT NULL AUTO_INCREMENT,
  fecha DATE NOT NULL,
  PRIMARY KEY (id_adquiere)
);

CREATE TABLE t_ayu_eco (
  id_t_ayu_eco SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  descr VARCHAR(35) NOT NULL,
  tip_interes VARCHAR(19),
  porc_seg_vida DECIMAL(12,2),
  porc_int_saldo DECIMAL(12,2),
  descuenta VARCHAR(7),
  cuenta_c INT UNSIGNED NOT NULL,
  cuenta_i INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_t_ayu_eco)
);

CREATE TABLE ayu_econo (
  id_ayu_eco INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_suc SMALLINT UNSIGNED NOT NULL,
  fecha_p DATE NOT NULL,
  nro_cuota TINYINT NOT NULL,
  id_t_ayu_eco SMALLINT UNSIGNED NOT NULL,
  importe DECIMAL(12,2) NOT NULL,
  nro_ayuda VARCHAR(20),
  anulado TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (id_ayu_eco, id_suc)
);

CREATE TABLE tipos_subsidios (
  id_tipo_sub INT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(60) NOT NULL,
  importe DECIMAL(12,2),
  id_cuentas INT,
  PRIMARY KEY (id_tipo_sub)
);

CREATE TABLE subsidios (
  id_subsidios INT UNSIGNED NOT NULL AUTO_INCREMENT,
  fecha_presentacion DATE NOT NULL,
  observaciones VARCHAR(150),
  id_tipo_sub SMALLINT UNSIGNED NOT NULL,
  id_entidad INT UNSIGNED NOT NULL,
  parentesco INT UNSIGNED NOT NULL,
  nro_subsidio VARCHAR(20),
  anulado TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (id_subsidios)
);

CREATE TABLE servicios (
  id_servicios INT UNSIGNED NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(60) NOT NULL,
  importe DECIMAL(12,2) NOT NULL,
  porcentaje DECIMAL(12,2),
  sueldo DECIMAL(12,2),
  tope VARCHAR(20),
  id_cuentas INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_servicios)
);

CREATE TABLE servicios_socios (
  id_socio INT UNSIGNED NOT NULL,
  id_servicios INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_socio, id_servicios)
);

CREATE TABLE servis (
  id_servis INT UNSIGNED NOT NULL AUTO_INCREMENT,
  nro_servis VARCHAR(20) NOT NULL,
  fecha DATE NOT NULL,
  problema VARCHAR(250),
  nro_serie VARCHAR(100),
  id_factura INT UNSIGNED NOT NULL,
  id_linea INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_servis)
);

CREATE TABLE ecom.ecomalta (
  concepto SMALLINT UNSIGNED NOT NULL,
  comprobante VARCHAR(40),
  nya VARCHAR(60),
  dni INT UNSIGNED,
  jurisdiccion TINYINT UNSIGNED,
  entero INT UNSIGNED,
  deci INT UNSIGNED,
  nro_cuotas INT UNSIGNED,
  descripcion VARCHAR(20),
  vencimiento DATE,
  respuesta VARCHAR(200)
);

-- Part 2: accounting, orders, branches.

CREATE TABLE sucursales (
  id_suc SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  sucursal VARCHAR(50),
  direccion VARCHAR(100),
  telefono VARCHAR(20),
  id_localidad SMALLINT UNSIGNED NOT NULL DEFAULT 0,
  idreplicacion TINYINT UNSIGNED,
  ip_servidor VARCHAR(20),
  sshport SMALLINT UNSIGNED,
  mysqlport SMALLINT UNSIGNED
);

CREATE TABLE comprobantes_situ (
  id_comprobante INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_talonario INT UNSIGNED NOT NULL,
  tipo VARCHAR(7) NOT NULL,
  nro_desde INT UNSIGNED NOT NULL,
  nro_hasta INT UNSIGNED NOT NULL,
  fecha_envio DATE NOT NULL,
  id_suc SMALLINT UNSIGNED NOT NULL
);

-- The chart of accounts; id_madre is the parent account (0 for a top one).
CREATE TABLE cuentas (
  id_cuentas INT UNSIGNED NOT NULL PRIMARY KEY,
  descripcion VARCHAR(40) NOT NULL,
  imputable VARCHAR(6),
  acobrar INT UNSIGNED,
  ingreso INT UNSIGNED,
  id_madre INT UNSIGNED NOT NULL DEFAULT 0
);

-- The cash accounts (ContableDS caja).
CREATE TABLE caja (
  id_caja SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(60),
  id_cuentas INT UNSIGNED NOT NULL
);

CREATE TABLE detalles (
  id_detalle SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(60)
);

-- The journal: one row a debit or credit line, numbered per branch.
CREATE TABLE libro_diario (
  id_diario INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_suc SMALLINT UNSIGNED NOT NULL,
  id_cuentas INT UNSIGNED NOT NULL,
  id_entidad INT UNSIGNED,
  fecha DATE NOT NULL,
  vencimiento DATE NOT NULL,
  debe DECIMAL(12,2) DEFAULT 0,
  haber DECIMAL(12,2) DEFAULT 0,
  comprobante VARCHAR(40),
  proveedor INT,
  cuota SMALLINT UNSIGNED NOT NULL DEFAULT 0,
  nro_cuotas SMALLINT DEFAULT 0,
  id_detalle SMALLINT UNSIGNED,
  anulado TINYINT(1) NOT NULL DEFAULT 0,
  id_ayu_eco INT UNSIGNED,
  id_recibo INT UNSIGNED,
  id_gasto INT UNSIGNED,
  id_factura INT UNSIGNED,
  id_op INT UNSIGNED,
  id_subsidios INT UNSIGNED,
  id_turnos INT UNSIGNED,
  id_usuario SMALLINT UNSIGNED,
  PRIMARY KEY (id_diario, id_suc)
);

-- Journal lines of a seat being prepared, before they go into libro_diario.
CREATE TABLE libro_diario_tmp (
  id_cuentas INT UNSIGNED NOT NULL,
  id_entidad INT UNSIGNED,
  debe DECIMAL(12,2) DEFAULT 0,
  haber DECIMAL(12,2) DEFAULT 0,
  vencimiento DATE NOT NULL
);

-- An internal operation: the journal lines (id_diario, id_suc) that make one seat.
CREATE TABLE op_int (
  id_op_int INT UNSIGNED NOT NULL,
  id_diario INT UNSIGNED NOT NULL,
  id_suc SMALLINT UNSIGNED NOT NULL,
  PRIMARY KEY (id_diario, id_suc)
);

CREATE TABLE recibos (
  id_recibo INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  num_recibo VARCHAR(75) NOT NULL UNIQUE,
  fecha DATE NOT NULL,
  importe DECIMAL(12,2),
  descripcion VARCHAR(120),
  id_entidad INT UNSIGNED NOT NULL,
  anulado BIGINT UNSIGNED NOT NULL DEFAULT 0
);

CREATE TABLE recibos_lineas (
  id_lnrecibos INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_recibo INT UNSIGNED NOT NULL,
  descripcion VARCHAR(60),
  importe DECIMAL(12,2),
  comprobante VARCHAR(30),
  vencimiento DATE,
  PRIMARY KEY (id_lnrecibos, id_recibo)
);

-- Money sent from one branch to another; nro_transferencia counts per origin branch.
CREATE TABLE transferencia (
  id_transferencia INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_transferencia INT UNSIGNED NOT NULL,
  fechahora DATETIME NOT NULL,
  importe DECIMAL(12,2) NOT NULL,
  aceptado BIGINT UNSIGNED NOT NULL DEFAULT 0,
  sucorigen SMALLINT UNSIGNED NOT NULL,
  sucdestino SMALLINT UNSIGNED NOT NULL
);

-- Records of the IGGDD payroll-deduction file (ContableDS IGGDD); the SQL writes the name in capitals.
CREATE TABLE IGGDD (
  jurisdicci TINYINT,
  clave_pres INT,
  nombre VARCHAR(40),
  tipo_docu TINYINT,
  documento INT,
  imp_cuota INT,
  signo VARCHAR(3),
  importe INT,
  asociacion TINYINT,
  relleno VARCHAR(33),
  situ_revis VARCHAR(3),
  relleno1 VARCHAR(3)
);

CREATE TABLE gastos_tipo (
  id_gastos_tipo SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(60)
);

CREATE TABLE gastos (
  id_gasto INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  id_gastos_tipo SMALLINT UNSIGNED,
  id_suc SMALLINT UNSIGNED NOT NULL,
  id_prov INT UNSIGNED,
  fecha DATE NOT NULL,
  nro_comprobante VARCHAR(30) NOT NULL,
  descripcion VARCHAR(200),
  importe DECIMAL(12,2),
  liquidar TINYINT(1) NOT NULL DEFAULT 0
);

CREATE TABLE depositos (
  identif_dep SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(100),
  id_suc SMALLINT UNSIGNED NOT NULL
);

-- Purchase orders; cuotas is the older name of nro_cuotas that some reports still read.
CREATE TABLE ordencompra (
  id_op INT UNSIGNED NOT NULL AUTO_INCREMENT,
  nro_orden INT UNSIGNED NOT NULL,
  fecha DATE NOT NULL,
  vencimiento DATE NOT NULL,
  cuota SMALLINT UNSIGNED NOT NULL,
  nro_cuotas SMALLINT,
  cuotas SMALLINT AS (nro_cuotas) VIRTUAL,
  total DECIMAL(12,2) NOT NULL,
  altaecom TINYINT(1) NOT NULL DEFAULT 0,
  anulado TINYINT(1) NOT NULL DEFAULT 0,
  id_suc SMALLINT UNSIGNED NOT NULL,
  id_prov INT UNSIGNED NOT NULL,
  id_entidad INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_op, id_suc)
);

-- Payment orders to suppliers; norden_pago is another name of nro_orden_pago that a report reads.
CREATE TABLE ordenpago (
  id_orden_pago INT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  nro_orden_pago INT,
  norden_pago INT AS (nro_orden_pago) VIRTUAL,
  fecha DATE NOT NULL,
  monto DECIMAL(12,2) NOT NULL DEFAULT 0,
  retencion DECIMAL(12,2) NOT NULL DEFAULT 0,
  adicional DECIMAL(12,2) NOT NULL DEFAULT 0,
  id_prov INT UNSIGNED
);

CREATE TABLE ordenpago_ordencompra (
  id_orden_pago INT UNSIGNED NOT NULL,
  id_op INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_orden_pago, id_op)
);

CREATE TABLE ordenpagolinea (
  id_oplinea INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_orden_pago INT UNSIGNED NOT NULL,
  descripcion VARCHAR(100) NOT NULL,
  fecha DATE NOT NULL,
  importe DECIMAL(12,2) NOT NULL,
  id_cuentas INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_oplinea, id_orden_pago)
);

CREATE TABLE cheque_tipo (
  id_cheque_tipo SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(60) NOT NULL,
  id_cuentas INT UNSIGNED NOT NULL
);

CREATE TABLE cheque (
  id_orden_pago INT UNSIGNED NOT NULL,
  id_cheque_tipo SMALLINT UNSIGNED NOT NULL,
  fecha DATE,
  nro_cheque VARCHAR(100),
  importe DECIMAL(12,2),
  vencimiento DATE,
  PRIMARY KEY (id_orden_pago, id_cheque_tipo)
);

-- Settings read by a fixed id: 1 the due day (ScalarQueryDiaVencimiento), 2 the perfumery
-- discount (ScalarQueryDescPerfu), 3 the president's name printed on member cards (Carnet).
CREATE TABLE opciones (
  id_opciones SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT PRIMARY KEY,
  descripcion VARCHAR(30) NOT NULL,
  valor VARCHAR(30)
);
INSERT INTO opciones (id_opciones, descripcion, valor) VALUES
  (1, 'DIA DE VENCIMIENTO', '10'),
  (2, 'DESCUENTO PERFUMERIA', '0'),
  (3, 'PRESIDENTE', '');

-- Part 3: stock, pharmacy, hotel, archive and fixed assets.

-- ---------------------------------------------------------------- stock
CREATE TABLE productos (
  id_prod INT UNSIGNED NOT NULL AUTO_INCREMENT,
  descrip VARCHAR(50) NOT NULL,
  marca VARCHAR(50) NOT NULL,
  cod_bar VARCHAR(200) NULL,
  codigo INT NOT NULL,
  aux VARCHAR(20) NULL,
  PRIMARY KEY (id_prod),
  KEY (cod_bar)
);

CREATE TABLE productos_stk (
  id INT UNSIGNED NOT NULL AUTO_INCREMENT,
  costo DECIMAL(12,2) NOT NULL,
  precio DECIMAL(12,2) NOT NULL,
  id_prod INT UNSIGNED NOT NULL,
  vendido TINYINT(1) NOT NULL DEFAULT 0,
  id_prov INT UNSIGNED NULL,
  id_factura INT UNSIGNED NULL,
  id_linea INT UNSIGNED NULL,
  PRIMARY KEY (id),
  KEY (id_prod)
);

CREATE TABLE movimientos (
  id_movimiento INT UNSIGNED NOT NULL AUTO_INCREMENT,
  fecha DATE NOT NULL,
  hora VARCHAR(10) NOT NULL,
  estado VARCHAR(10) NULL,
  id INT UNSIGNED NOT NULL,
  id_suc SMALLINT UNSIGNED NOT NULL,
  identif_dep SMALLINT NOT NULL,
  PRIMARY KEY (id_movimiento),
  KEY (id)
);

CREATE TABLE facturas (
  id_factura INT UNSIGNED NOT NULL AUTO_INCREMENT,
  nro_factura VARCHAR(18) NOT NULL,
  tipo VARCHAR(1) NOT NULL,
  fecha DATE NOT NULL,
  iva VARCHAR(30) NOT NULL,
  contado VARCHAR(11) NOT NULL,
  id_entidad INT UNSIGNED NOT NULL,
  cuotas TINYINT UNSIGNED NULL,
  tipofact VARCHAR(7) NULL DEFAULT 'VENTA',
  liquidar TINYINT UNSIGNED NOT NULL DEFAULT 0,
  PRIMARY KEY (id_factura),
  KEY (nro_factura)
);

CREATE TABLE ln_factura (
  id_factura INT UNSIGNED NOT NULL,
  id_linea INT UNSIGNED NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(100) NOT NULL,
  precio_u DECIMAL(12,2) NOT NULL,
  cant TINYINT UNSIGNED NOT NULL,
  PRIMARY KEY (id_linea),
  KEY (id_factura)
);

-- a stock unit (productos_stk.id) sold on a sale invoice line
CREATE TABLE vendidos (
  id_vendido INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_factura INT UNSIGNED NOT NULL,
  id_linea INT UNSIGNED NOT NULL,
  id INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_vendido),
  KEY (id)
);

CREATE TABLE remito (
  id_remito INT UNSIGNED NOT NULL AUTO_INCREMENT,
  num_remito VARCHAR(20) NOT NULL,
  fecha DATE NOT NULL,
  entregado BIT(1) NOT NULL DEFAULT b'0',
  identif_dep SMALLINT UNSIGNED NOT NULL,
  destino SMALLINT UNSIGNED NULL,
  id_suc SMALLINT UNSIGNED NULL,
  PRIMARY KEY (id_remito)
);

CREATE TABLE remito_linea (
  id_linea INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_remito INT UNSIGNED NOT NULL,
  descripcion VARCHAR(60) NULL,
  id INT UNSIGNED NULL,
  PRIMARY KEY (id_linea),
  KEY (id_remito)
);

-- ---------------------------------------------------------------- pharmacy
-- sizes of the vademecum's presentations
CREATE TABLE v_tamanos (
  id_tamano SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(32) NOT NULL,
  PRIMARY KEY (id_tamano)
);

CREATE TABLE vademecum (
  nro_registro INT UNSIGNED NOT NULL,
  troquel INT UNSIGNED NULL,
  nombre VARCHAR(50) NOT NULL,
  presentacion VARCHAR(48) NOT NULL,
  monto_ioma DECIMAL(12,2) NULL,
  marca_normatizado VARCHAR(1) NULL,
  c_Internacion VARCHAR(1) NULL,
  laboratorio VARCHAR(20) NOT NULL,
  precio DECIMAL(12,2) NOT NULL,
  fecha DATE NULL,
  producto_controlado VARCHAR(1) NULL,
  importado TINYINT(1) NULL,
  tipo_de_venta TINYINT UNSIGNED NULL,
  iva TINYINT(1) NULL,
  descuento_de_pami DECIMAL(5,2) NULL,
  codigo_de_lab INT UNSIGNED NULL,
  baja TINYINT(1) NOT NULL DEFAULT 0,
  cod_barra VARCHAR(20) NULL,
  unidades SMALLINT UNSIGNED NOT NULL DEFAULT 1,
  id_tamano SMALLINT UNSIGNED NULL,
  heladera TINYINT(1) NULL,
  sifar VARCHAR(1) NULL,
  PRIMARY KEY (nro_registro)
);

-- a medicine sold by fractions, under its own registration number
CREATE TABLE vadem_fraccionados (
  nro_registro_frac INT UNSIGNED NOT NULL,
  nro_registro INT UNSIGNED NOT NULL,
  nombre VARCHAR(50) NOT NULL,
  presentacion VARCHAR(48) NOT NULL,
  unidades SMALLINT UNSIGNED NOT NULL,
  PRIMARY KEY (nro_registro_frac),
  KEY (nro_registro)
);

CREATE TABLE precio_med (
  id_precio INT UNSIGNED NOT NULL AUTO_INCREMENT,
  nro_registro INT UNSIGNED NOT NULL,
  descuento DECIMAL(5,2) NOT NULL DEFAULT 0,
  bonificacion DECIMAL(5,2) NOT NULL DEFAULT 0,
  PRIMARY KEY (id_precio),
  KEY (nro_registro)
);

CREATE TABLE stockmedicamentos (
  id_stock_med INT UNSIGNED NOT NULL AUTO_INCREMENT,
  id_precio INT UNSIGNED NOT NULL,
  id_suc SMALLINT UNSIGNED NOT NULL,
  fecha_ingr DATE NOT NULL,
  vendido TINYINT(1) NOT NULL DEFAULT 0,
  PRIMARY KEY (id_stock_med),
  KEY (id_precio)
);

CREATE TABLE medicamentos_vendidos (
  id_stock_med INT UNSIGNED NOT NULL,
  id_factura INT UNSIGNED NOT NULL,
  id_linea INT UNSIGNED NOT NULL,
  PRIMARY KEY (id_stock_med),
  KEY (id_factura, id_linea)
);

-- ---------------------------------------------------------------- hotel (casa del docente)
CREATE TABLE casa_docente (
  id_casa SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  nombre VARCHAR(34) NOT NULL,
  tel VARCHAR(15) NULL,
  dom VARCHAR(57) NOT NULL,
  PRIMARY KEY (id_casa)
);

CREATE TABLE habitaciones (
  id_habitaciones SMALLINT UNSIGNED NOT NULL AUTO_INCREMENT,
  nro_hab VARCHAR(20) NOT NULL,
  piso TINYINT UNSIGNED NOT NULL,
  camas SMALLINT NOT NULL,
  id_casa SMALLINT UNSIGNED NOT NULL,
  PRIMARY KEY (id_habitaciones)
);

CREATE TABLE reserva (
  id_turnos INT UNSIGNED NOT NULL AUTO_INCREMENT,
  comprobante VARCHAR(20) NULL,
  id_entidad INT UNSIGNED NOT NULL,
  id_casa SMALLINT UNSIGNED NOT NULL,
  id_habitaciones SMALLINT UNSIGNED NULL,
  fecha_entrada DATE NOT NULL,
  fecha_salida DATE NULL,
  hora_entrada DATETIME NOT NULL,
  hora_salida DATETIME NOT NULL,
  cant_personas SMALLINT UNSIGNED NOT NULL,
  comentario TEXT NULL,
  prioridad TINYINT UNSIGNED NOT NULL DEFAULT 0,
  activa BIT(1) NOT NULL DEFAULT b'0',
  finalizada BIT(1) NOT NULL DEFAULT b'0',
  cancelado BIT(1) NOT NULL DEFAULT b'0',
  PRIMARY KEY (id_turnos),
  KEY (comprobante)
);

-- ---------------------------------------------------------------- archive
CREATE TABLE areas (
  id_area SMALLINT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(150) NULL,
  PRIMARY KEY (id_area)
);

CREATE TABLE lugar (
  id_lugar SMALLINT NOT NULL AUTO_INCREMENT,
  estanteria INT NOT NULL,
  columna INT NOT NULL,
  fila INT NULL,
  posicion VARCHAR(3) NULL,
  PRIMARY KEY (id_lugar)
);

CREATE TABLE seccion (
  id_seccion SMALLINT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(100) NULL,
  PRIMARY KEY (id_seccion)
);

CREATE TABLE tema (
  id_tema SMALLINT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(60) NOT NULL,
  PRIMARY KEY (id_tema)
);

CREATE TABLE subtema (
  id_subtema SMALLINT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(60) NOT NULL,
  PRIMARY KEY (id_subtema)
);

-- vencimiento: years that a box of this sub-subject is kept
CREATE TABLE ssub_tema (
  id_sstema SMALLINT NOT NULL AUTO_INCREMENT,
  descripcion VARCHAR(60) NOT NULL,
  vencimiento TINYINT NOT NULL,
  PRIMARY KEY (id_sstema)
);

CREATE TABLE caja_archivo (
  nro_caja INT NOT NULL,
  id_caja INT UNSIGNED NOT NULL AUTO_INCREMENT,
  fecha_desde DATETIME NOT NULL,
  fecha_hasta DATETIME NOT NULL,
  nro_desde INT NOT NULL,
  fecha_vencimiento DATE NULL,
  nro_hasta INT NOT NULL,
  id_lugar SMALLINT NOT NULL,
  id_area SMALLINT NOT NULL,
  id_seccion SMALLINT NOT NULL,
  id_tema SMALLINT NOT NULL,
  id_subtema SMALLINT NOT NULL,
  id_sstema SMALLINT NOT NULL,
  observ VARCHAR(200) NULL,
  baja TINYINT(1) NOT NULL DEFAULT 0,
  precinto_1 INT NULL,
  precinto_2 INT NULL,
  PRIMARY KEY (id_caja),
  UNIQUE KEY (nro_caja, id_caja)
);

-- ---------------------------------------------------------------- fixed assets
CREATE TABLE bienes_de_uso (
  id_bien INT UNSIGNED NOT NULL AUTO_INCREMENT,
  mejora INT UNSIGNED NOT NULL DEFAULT 0,
  fecha_alta DATE NOT NULL,
  numero_serie VARCHAR(40) NOT NULL,
  descripcion VARCHAR(100) NOT NULL,
  valor_nuevo DECIMAL(12,2) NOT NULL,
  vida_util INT UNSIGNED NOT NULL,
  amortizacion DECIMAL(12,2) NULL,
  id_rubro INT UNSIGNED NOT NULL,
  fecha_baja DATE NULL,
  id_suc SMALLINT UNSIGNED NOT NULL,
  id_factura INT UNSIGNED NULL,
  id_linea INT UNSIGNED NULL,
  PRIMARY KEY (id_bien)
);

-- Part 1: functions.

DELIMITER $$

-- A member's credit limit (cupo), looked up by the DNI of the member's entidad;
-- 0 when the DNI is not a member's or the member has no cupo set.
CREATE FUNCTION buscacupo(p_dni INT UNSIGNED) RETURNS DECIMAL(12,2)
    READS SQL DATA
BEGIN
  RETURN IFNULL((SELECT s.cupo FROM socios s
                 JOIN entidad e ON e.id_entidad = s.id_entidad
                 WHERE e.dni = p_dni LIMIT 1), 0);
END$$

DELIMITER ;

-- Part 2: functions.

DELIMITER $$

-- CerosAIzq(numero, ancho): numero with zeros on its left up to ancho characters, as in the
-- transfer receipt number 0001-00000023 (Reportes2DataSet ReciboDeTranferencia); a number
-- already as long as ancho, or longer, comes back whole.
CREATE FUNCTION CerosAIzq(numero BIGINT, ancho INT) RETURNS VARCHAR(64) CHARSET utf8mb4
    DETERMINISTIC NO SQL
BEGIN
  IF numero IS NULL THEN
    RETURN NULL;
  END IF;
  IF CHAR_LENGTH(numero) >= ancho THEN
    RETURN CAST(numero AS CHAR);
  END IF;
  RETURN LPAD(numero, ancho, '0');
END$$

-- SaldoAnte(id_suc, fecha): what the members of a branch owed before a date (Reportes2DataSet
-- Gestion, whose rows are the same members' debts in the period): debe less haber of the branch's
-- journal lines on the members' receivable accounts (children of 11320000) due before fecha.
CREATE FUNCTION SaldoAnte(p_id_suc SMALLINT UNSIGNED, p_fecha DATE) RETURNS DECIMAL(14,2)
    NOT DETERMINISTIC READS SQL DATA
BEGIN
  RETURN (SELECT IFNULL(SUM(IFNULL(l.debe, 0)) - SUM(IFNULL(l.haber, 0)), 0)
          FROM libro_diario l
          JOIN cuentas c ON c.id_cuentas = l.id_cuentas
          JOIN socios so ON so.id_entidad = l.id_entidad
          WHERE l.id_suc = p_id_suc AND l.vencimiento < p_fecha AND c.id_madre = 11320000);
END$$

DELIMITER ;

-- Part 3: functions.

-- convertc128(texto): the text that a Code 128 barcode font prints as the barcode of texto
-- (ReportesDataSet Carnet and Etiqueta). Code set B: Start B, the characters of texto
-- (ASCII 32-127, value = code - 32), the modulo-103 checksum of 104 + sum(position * value),
-- Stop. Character mapping of the common free "Code 128" TrueType font: value v < 95 is
-- chr(v + 32), value v >= 95 is chr(v + 100) (Latin-1), so Start B (104) is chr(204) and
-- Stop (106) is chr(206).
DELIMITER $$
CREATE FUNCTION convertc128(texto VARCHAR(255)) RETURNS VARCHAR(255) CHARSET utf8mb4
DETERMINISTIC
BEGIN
  DECLARE i INT DEFAULT 1;
  DECLARE suma INT DEFAULT 104;
  DECLARE v INT;
  IF texto IS NULL THEN
    RETURN NULL;
  END IF;
  WHILE i <= CHAR_LENGTH(texto) DO
    SET suma = suma + i * (ORD(SUBSTRING(texto, i, 1)) - 32);
    SET i = i + 1;
  END WHILE;
  SET v = suma MOD 103;
  RETURN CONCAT(CONVERT(CHAR(204 USING latin1) USING utf8mb4), texto,
                CONVERT(CHAR(IF(v < 95, v + 32, v + 100) USING latin1) USING utf8mb4),
                CONVERT(CHAR(206 USING latin1) USING utf8mb4));
END$$
DELIMITER ;
