-- Schema of the database taltavel (and ecom) that modDataSet's TableAdapters query.
CREATE DATABASE IF NOT EXISTS taltavel CHARACTER SET utf8mb4;
CREATE DATABASE IF NOT EXISTS ecom CHARACTER SET utf8mb4;
USE taltavel;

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
